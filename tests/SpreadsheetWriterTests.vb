Imports System.Xml.Linq
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

Public Class SpreadsheetWriterTests
    Private Shared Function Color(ParamArray parts As Byte()) As String
        Return String.Format(StringTable.CachedString939(), parts(0), parts(1), parts(2), parts(3)).ToUpper
    End Function

    ''' <summary>Saves a one-cell report holding the text to a new file and returns its path.</summary>
    Private Shared Function SaveReport(text As String) As String
        Dim colors As String() = {"255,1,2,3", "255,4,5,6", "255,7,8,9"}
        ' The writer looks its elements up in the namespace GetString102.
        Dim ns As XNamespace = StringTable.GetString102()
        Dim report As New XElement(ns + "Report",
            New XElement(ns + StringTable.GetString29(), New XAttribute(StringTable.GetString525(), 850), New XAttribute(StringTable.GetString527(), 1100), New XAttribute(StringTable.GetString445(), 0)),
            New XElement(ns + StringTable.GetString464(), New XElement(ns + "Style",
                New XAttribute(StringTable.GetString626(), "S1"), New XAttribute(StringTable.GetString627(), StringTable.GetString645()),
                New XAttribute(StringTable.GetString593(), "tl"), New XAttribute(StringTable.GetString628(), "0"), New XAttribute(StringTable.GetString583(), "Arial"), New XAttribute(StringTable.GetString585(), 10),
                New XAttribute(StringTable.GetString629(), Join(colors(0).Split(","c), StringTable.GetString306())),
                New XAttribute(StringTable.GetString630(), Join(colors(1).Split(","c), StringTable.GetString306())),
                New XAttribute(StringTable.GetString606(), Join(colors(2).Split(","c), StringTable.GetString306())))),
            New XElement(ns + StringTable.GetString485(), New XElement(ns + StringTable.GetString486(),
                New XAttribute(StringTable.GetString660(), "S1"), New XAttribute(StringTable.GetString670(), text),
                New XAttribute(StringTable.GetString658(), 50), New XAttribute(StringTable.GetString664(), 100),
                New XAttribute(StringTable.GetString486(), 100), New XAttribute(StringTable.GetString665(), 20))))
        Dim source = New Xml.XPath.XPathDocument(report.CreateReader()).CreateNavigator()
        source.MoveToFirstChild()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".xlsx")

        SpreadsheetWriter.SaveWorkbook(path, source)
        Return path
    End Function

    <Fact>
    Public Sub SaveWorkbookWritesTheCellTextWithItsFontAndBorderColors()
        Using document = SpreadsheetDocument.Open(SaveReport("Hello"), False)
            Dim part = document.WorkbookPart
            Dim cell = part.WorksheetParts.First().Worksheet.Descendants(Of Cell)().Single()
            Dim text = part.SharedStringTablePart.SharedStringTable.Elements(Of SharedStringItem)().ElementAt(CInt(cell.CellValue.Text))
            Assert.Equal("Hello", text.InnerText)
            Dim format = part.WorkbookStylesPart.Stylesheet.CellFormats.Elements(Of CellFormat)().ElementAt(CInt(cell.StyleIndex.Value))
            Dim font = part.WorkbookStylesPart.Stylesheet.Fonts.Elements(Of Font)().ElementAt(CInt(format.FontId.Value))
            Dim border = part.WorkbookStylesPart.Stylesheet.Borders.Elements(Of Border)().ElementAt(CInt(format.BorderId.Value))
            Assert.Equal(Color(255, 1, 2, 3), font.Color.Rgb.Value)
            Assert.Equal(Color(255, 7, 8, 9), border.LeftBorder.Color.Rgb.Value)
        End Using
        ' A second workbook holds only its own strings.
        Using document = SpreadsheetDocument.Open(SaveReport("World"), False)
            Assert.Equal({"World"}, document.WorkbookPart.SharedStringTablePart.SharedStringTable.Elements(Of SharedStringItem)().Select(Function(item) item.InnerText))
        End Using
    End Sub
End Class
