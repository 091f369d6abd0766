' Builds a one-sheet .xlsx package with the Open XML SDK from an XML layout read through an
' XPathNavigator, turning positioned, sized cells into columns, rows, merged ranges, cell formats
' and page setup. SaveWorkbook clears the shared string list and passes the new package to
' WriteDocument, which writes the workbook, then styles, then the worksheet, then shared strings.
' That order matters: the worksheet looks up the styles that WriteStyles loads into cellStyles,
' and it fills the shared string list that is written last. Module fields carry state between the
' readers, the FindIndex predicates and the worksheet writer, and Option Compare Text makes = and
' Select Case on strings case-insensitive.
Option Compare Text

Imports System.Xml.XPath
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet
Imports App.Strings


Module SpreadsheetWriter

    ''' <summary>
    ''' Filled by ReadStyles in document order; entry i becomes cell format i + 1 in the stylesheet,
    ''' because format 0 is the default, and cells refer to it as styleIndex + 1.
    ''' </summary>
    Private cellStyles() As CellStyle
    ''' <summary>
    ''' Set by ReadPageSettings and turned into a numeric paper code by GetPaperSizeCode when the
    ''' page setup is written.
    ''' </summary>
    Private paperSizeName As String
    ''' <summary>
    ''' A cell's stored value is the array position of its text, and WriteSharedStrings writes the
    ''' items in this same order, so positions must never be reordered or removed.
    ''' </summary>
    Private sharedStrings() As String = {} 'It will expand automatically!
    ''' <summary>
    ''' currentPosition and currentSpan are the inputs of IsAtCurrentPosition and IsAtCurrentEnd,
    ''' since a FindIndex predicate only receives the entry; callers set them before each search.
    ''' nextRowNumber keeps counting across row groups.
    ''' </summary>
    Private pageHeight, pageWidth, currentPosition, currentSpan, nextRowNumber As UInt32
    ''' <summary>
    ''' Decides whether pageWidth or pageHeight is treated as the horizontal extent when margins are
    ''' computed.
    ''' </summary>
    Private pageOrientation As OrientationValues


    ''' <summary>
    ''' One style record from the source; WriteStyles compares these fields to reuse fonts and
    ''' borders that are already in the stylesheet.
    ''' </summary>
    Public Class CellStyle

        ''' <summary>
        ''' AlignmentCode needs at least two characters: the first picks the vertical alignment (b,
        ''' m, t), the second the horizontal one (c, l, r). DataType picks the cell value type in
        ''' WriteWorksheet.
        ''' </summary>
        Friend StyleKey, DataType, AlignmentCode, NumberFormatCode, FontName As String
        ''' <summary>
        ''' Filled with CByte, so only values from 0 to 255 are accepted; anything outside that
        ''' range raises an overflow.
        ''' </summary>
        Friend FontSize As Byte
        Friend IsBold, IsItalic As Boolean
        Friend UnderlineStyle As UnderlineValues
        Friend FontColor As String = StringTable.CachedString935()
        Friend FillColor As String = StringTable.GetString1540()
        Friend BorderColor As String = StringTable.CachedString935()
        ''' <summary>
        ''' Stays None unless ReadStyles sees a border code from -1 to 4; any other code leaves the
        ''' default.
        ''' </summary>
        Friend TopBorderStyle As BorderStyleValues = BorderStyleValues.None
        Friend BottomBorderStyle As BorderStyleValues = BorderStyleValues.None
        Friend LeftBorderStyle As BorderStyleValues = BorderStyleValues.None
        Friend RightBorderStyle As BorderStyleValues = BorderStyleValues.None
    End Class

    ''' <summary>
    ''' A vertical boundary inside one row group: a cell top, a cell bottom (top plus span), or a
    ''' position taken from another element. RowNumber is given out later by ReadRowEntries.
    ''' </summary>
    Public Class RowEntry
        Friend Position As UInt32
        Friend HasExplicitIndex As Boolean
        Friend RowNumber As UInt32

        ''' <summary>
        ''' Any nonzero explicitIndex sets the flag; callers pass -1 for a cell top and 0 for a
        ''' boundary that only ends a span.
        ''' </summary>
        Sub New(ByVal startPosition As UInt32, ByVal explicitIndex As Integer, ByVal number As UInt32)
            Position = startPosition
            HasExplicitIndex = (explicitIndex <> 0)
            RowNumber = number
            Return
        End Sub
    End Class


    ''' <summary>
    ''' The Using block disposes the package, which finishes writing it to filePath even when
    ''' WriteDocument throws.
    ''' </summary>
    Public Sub SaveWorkbook(ByVal filePath As String, ByVal source As XPathNavigator)
        ' Each workbook starts its own shared string table.
        sharedStrings = {}
        Using document As SpreadsheetDocument = SpreadsheetDocument.Create(filePath, DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
            WriteDocument(document, source)
        End Using
        Return
    End Sub

    ''' <summary>
    ''' The relationship id given to the worksheet part is the same string WriteWorkbook puts in the
    ''' sheet's Id, which links the sheet entry to that part.
    ''' </summary>
    Private Sub WriteDocument(ByVal document As SpreadsheetDocument, ByVal source As XPathNavigator)
        Dim bookPart As WorkbookPart = document.AddWorkbookPart
        WriteWorkbook(bookPart)
        WriteStyles(bookPart.AddNewPart(Of WorkbookStylesPart)(StringTable.CachedString929()), source)
        WriteWorksheet(bookPart.AddNewPart(Of WorksheetPart)(StringTable.CachedString930()), source)
        WriteSharedStrings(bookPart.AddNewPart(Of SharedStringTablePart)(StringTable.CachedString931()))
        Return
    End Sub

    ''' <summary>
    ''' Only one sheet, with SheetId 1, is ever written; the namespace declaration on the sheet
    ''' matches the one added to the worksheet root.
    ''' </summary>
    Private Sub WriteWorkbook(ByVal bookPart As WorkbookPart)
        Dim book As New Workbook
        Dim sheetList As New Sheets
        Dim firstSheet As New Sheet With {.Name = StringTable.CachedString932(), .SheetId = 1, .Id = StringTable.CachedString930()}
        firstSheet.AddNamespaceDeclaration(StringTable.GetString662(), StringTable.CachedString933())
        sheetList.Append(firstSheet)
        book.Append(sheetList)
        bookPart.Workbook = book
        Return
    End Sub

    ''' <summary>
    ''' Builds a stylesheet whose index 0 entries are defaults, then adds one CellFormat per
    ''' cellStyles entry, so each style's format index is its array position plus one. Fonts and
    ''' borders are found again by linear search and shared; custom number formats get ids from 164
    ''' up.
    ''' </summary>
    Private Sub WriteStyles(ByVal stylesPart As WorkbookStylesPart, ByVal source As XPathNavigator)
        'Read cell styles to 'cellStyles'
        ReadStyles(source)

        'Create Styles
        Dim sheetStyles As New Stylesheet
        ' Children are appended at the end, in the schema order of number formats, fonts, fills,
        ' borders, then cell formats.
        stylesPart.Stylesheet = sheetStyles

        'NumberingFormats Style
        Dim numberFormatId As Byte
        Dim fontId As Byte
        Dim fillId As Byte
        Dim borderId As Byte
        Dim numberFormats As New NumberingFormats With {.Count = 1}
        Dim numberFormat As NumberingFormat

        'Fonts Style
        Dim fontList As New Fonts With {.Count = 1}
        ' Font 0, the default; the search loop below also compares against it, so a style with the
        ' same look reuses id 0.
        Dim fontItem As New Font
        fontItem.FontName = New FontName With {.Val = StringTable.CachedString934()}
        fontItem.FontSize = New FontSize With {.Val = 10}
        fontItem.Bold = New Bold With {.Val = False}
        fontItem.Italic = New Italic With {.Val = False}
        fontItem.Underline = New Underline With {.Val = UnderlineValues.None}
        fontItem.Color = New Color With {.Rgb = StringTable.CachedString935()}
        fontList.Append(fontItem)

        'Fills
        Dim fillList As New Fills With {.Count = 1}
        ' The only fill written, so fill id 0 is the only valid fill reference.
        Dim fillItem As New Fill
        fillItem.PatternFill = New PatternFill With {.PatternType = PatternValues.None}
        fillList.Append(fillItem)

        'Borders
        Dim borderList As New Borders
        Dim borderItem As New Border
        borderItem.LeftBorder = New LeftBorder With {.Style = BorderStyleValues.None}
        borderItem.LeftBorder.Color = New Color With {.Rgb = StringTable.CachedString935()}
        borderItem.RightBorder = New RightBorder With {.Style = BorderStyleValues.None}
        borderItem.RightBorder.Color = New Color With {.Rgb = StringTable.CachedString935()}
        borderItem.TopBorder = New TopBorder With {.Style = BorderStyleValues.None}
        borderItem.TopBorder.Color = New Color With {.Rgb = StringTable.CachedString935()}
        borderItem.BottomBorder = New BottomBorder With {.Style = BorderStyleValues.None}
        borderItem.BottomBorder.Color = New Color With {.Rgb = StringTable.CachedString935()}
        borderItem.DiagonalBorder = New DiagonalBorder With {.Style = BorderStyleValues.None}
        borderItem.DiagonalBorder.Color = New Color With {.Rgb = StringTable.CachedString935()}
        borderList.Append(borderItem)

        'CellFormats
        Dim styleFormats As New CellStyleFormats
        styleFormats.Count = 1
        Dim cellFormatList As New CellFormats
        ' First entry of the cell style formats, which every cell format refers to through
        ' FormatId = 0.
        Dim cellFormatItem As New CellFormat With {.NumberFormatId = 0, .FontId = 0, .FillId = 0, .BorderId = 0}
        styleFormats.Append(cellFormatItem)
        ' Cell format 0, the default that no written cell refers to, because cells use styleIndex
        ' + 1.
        cellFormatItem = New CellFormat With {.NumberFormatId = 0, .FontId = 0, .FillId = 0, .BorderId = 0, .FormatId = 0}
        cellFormatList.Append(cellFormatItem)

        Dim styleIndex As Integer
        ' Ids below 164 are the built-in SpreadsheetML formats. Distinct codes take 164, 165 and
        ' so on in order of first use; styles with "0.00", "0.00", "#,##0" give 164, 164, 165. The
        ' CByte conversions allow ids only up to 255, which is 92 distinct codes.
        Dim nextFormatId As Integer = 164
        For styleIndex = 0 To cellStyles.Length - 1
            Dim found As Boolean
            numberFormatId = 0
            ' A code equal to the GetString102 value keeps id 0, the built-in general format.
            If cellStyles(styleIndex).NumberFormatCode <> StringTable.GetString102() Then
                found = False
                ' Reuses the id of a custom format already added with the same code.
                For Each numberFormat In numberFormats.Elements(Of NumberingFormat)()
                    If numberFormat.FormatCode.Value = cellStyles(styleIndex).NumberFormatCode Then
                        numberFormatId = CByte(numberFormat.NumberFormatId.Value)
                        found = True
                        Exit For
                    End If
                Next
                If Not found Then
                    numberFormat = New NumberingFormat With {.NumberFormatId = nextFormatId, .FormatCode = cellStyles(styleIndex).NumberFormatCode}
                    numberFormats.Append(numberFormat)
                    numberFormatId = CByte(nextFormatId)
                    nextFormatId += 1
                End If
            End If

            'Fonts Style
            found = False
            ' fontId counts the fonts passed over, so on a match it is that font's index; with no
            ' match it ends equal to the font count, which is the index the new font gets when
            ' appended. With two fonts and no match, fontId is 2.
            fontId = 0
            For Each fontItem In fontList.Elements(Of Font)()
                ' Names, and the color string, compare case-insensitively under Option Compare
                ' Text.
                If CStr(fontItem.FontName.Val) = cellStyles(styleIndex).FontName And fontItem.FontSize.Val.Value = cellStyles(styleIndex).FontSize And fontItem.Bold.Val.Value = cellStyles(styleIndex).IsBold And fontItem.Italic.Val.Value = cellStyles(styleIndex).IsItalic And fontItem.Underline.Val.Value = cellStyles(styleIndex).UnderlineStyle And fontItem.Color.Rgb.Value = cellStyles(styleIndex).FontColor Then
                    found = True
                    Exit For
                End If
                fontId = CByte(fontId + 1)
            Next
            If Not found Then
                fontItem = New Font
                fontItem.FontName = New FontName With {.Val = cellStyles(styleIndex).FontName}
                fontItem.FontSize = New FontSize With {.Val = CDbl(cellStyles(styleIndex).FontSize)}
                fontItem.Bold = New Bold With {.Val = cellStyles(styleIndex).IsBold}
                fontItem.Italic = New Italic With {.Val = cellStyles(styleIndex).IsItalic}
                fontItem.Underline = New Underline With {.Val = cellStyles(styleIndex).UnderlineStyle}
                fontItem.Color = New Color With {.Rgb = cellStyles(styleIndex).FontColor}
                fontList.Append(fontItem)
            End If

            'Fills
            fillId = 0

            'Borders
            found = False
            borderId = 0
            ' Only the left color is compared, because a new border gives all four sides and the
            ' diagonal the same color; the diagonal style is always None.
            For Each borderItem In borderList.Elements(Of Border)()
                If borderItem.LeftBorder.Style.Value = cellStyles(styleIndex).LeftBorderStyle And borderItem.RightBorder.Style.Value = cellStyles(styleIndex).RightBorderStyle And borderItem.TopBorder.Style.Value = cellStyles(styleIndex).TopBorderStyle And borderItem.BottomBorder.Style.Value = cellStyles(styleIndex).BottomBorderStyle And borderItem.LeftBorder.Color.Rgb.Value = cellStyles(styleIndex).BorderColor Then
                    found = True
                    Exit For
                End If
                borderId = CByte(borderId + 1)
            Next
            If Not found Then
                borderItem = New Border
                borderItem.LeftBorder = New LeftBorder With {.Style = cellStyles(styleIndex).LeftBorderStyle}
                borderItem.LeftBorder.Color = New Color With {.Rgb = cellStyles(styleIndex).BorderColor}
                borderItem.RightBorder = New RightBorder With {.Style = cellStyles(styleIndex).RightBorderStyle}
                borderItem.RightBorder.Color = New Color With {.Rgb = cellStyles(styleIndex).BorderColor}
                borderItem.TopBorder = New TopBorder With {.Style = cellStyles(styleIndex).TopBorderStyle}
                borderItem.TopBorder.Color = New Color With {.Rgb = cellStyles(styleIndex).BorderColor}
                borderItem.BottomBorder = New BottomBorder With {.Style = cellStyles(styleIndex).BottomBorderStyle}
                borderItem.BottomBorder.Color = New Color With {.Rgb = cellStyles(styleIndex).BorderColor}
                borderItem.DiagonalBorder = New DiagonalBorder With {.Style = BorderStyleValues.None}
                borderItem.DiagonalBorder.Color = New Color With {.Rgb = cellStyles(styleIndex).BorderColor}
                borderList.Append(borderItem)
            End If

            'CellFormats
            cellFormatItem = New CellFormat With {.NumberFormatId = numberFormatId, .FontId = fontId, .FillId = fillId, .BorderId = borderId, .FormatId = 0, .ApplyNumberFormat = True, .ApplyFont = True, .ApplyAlignment = True}
            cellFormatItem.Alignment = New Alignment With {.WrapText = True}
            ' A character other than b, m or t leaves Vertical unset, and the same holds for the
            ' horizontal letters below.
            Select Case cellStyles(styleIndex).AlignmentCode(0)
                Case "b"c : cellFormatItem.Alignment.Vertical = VerticalAlignmentValues.Bottom
                Case "m"c : cellFormatItem.Alignment.Vertical = VerticalAlignmentValues.Center
                Case "t"c : cellFormatItem.Alignment.Vertical = VerticalAlignmentValues.Top
            End Select
            Select Case cellStyles(styleIndex).AlignmentCode(1)
                Case "c"c : cellFormatItem.Alignment.Horizontal = HorizontalAlignmentValues.Center
                Case "l"c : cellFormatItem.Alignment.Horizontal = HorizontalAlignmentValues.Left
                Case "r"c : cellFormatItem.Alignment.Horizontal = HorizontalAlignmentValues.Right
            End Select
            cellFormatList.Append(cellFormatItem)

        Next

        'Append all Styles
        sheetStyles.Append(numberFormats)
        sheetStyles.Append(fontList)
        sheetStyles.Append(fillList)
        sheetStyles.Append(borderList)
        sheetStyles.Append(cellFormatList)

        Return
    End Sub

    ''' <summary>
    ''' Reads the page settings and the sorted column edges, then walks each row group: it reads its
    ''' boundaries, appends one Row per gap, and for each cell element adds the cell, filler cells
    ''' and a merge range. Margins and page setup come last.
    ''' </summary>
    Private Sub WriteWorksheet(ByVal sheetPart As WorksheetPart, ByVal source As XPathNavigator)
        Dim sheetItem As New Worksheet
        sheetItem.AddNamespaceDeclaration(StringTable.GetString662(), StringTable.CachedString933())
        Dim index, rowIndex, startColumn, endColumn, firstRow, lastRow, styleIndex As UInt32
        Dim dataType As CellValues
        Dim cellText, columnName, endColumnName As String
        Dim size As Decimal
        Dim columnEdges() As UInt32
        Dim rows As List(Of RowEntry)
        Dim cellLeft, cellWidth As UInt32

        'Columns
        Dim columnList As New Columns
        Dim columnItem As Column

        'SheetData
        Dim sheetRows As New SheetData

        'MergeCells
        Dim mergeList As New MergeCells With {.Count = 0}
        Dim mergeItem As MergeCell

        'Var for Rows and Cells
        Dim rowItem As Row
        Dim cellItem As Cell
        Dim valueItem As CellValue

        'Read and Create Columns
        ReadPageSettings(source)
        columnEdges = ReadColumnEdges(source)
        For index = 0 To columnEdges.Length - 2
            ' Width is the edge gap divided by 7.22 minus 0.04, rounded to four places: edges 100
            ' and 822 give 722 / 7.22 - 0.04 = 99.96. Edges are sorted, so the unsigned
            ' subtraction never goes negative.
            size = Decimal.Round(CDec((columnEdges(index + 1) - columnEdges(index)) / 7.22 - 0.04), 4)
            ' Column n runs from edge n - 1 to edge n, so k edges give k - 1 columns.
            columnItem = New Column With {.Min = index + 1, .Max = index + 1, .Width = Convert.ToDouble(size), .CustomWidth = True}
            columnList.Append(columnItem)
        Next

        'Read and Create Rows and Cells
        nextRowNumber = 1
        ' Moves to the first row group; the outer loop then steps through its siblings with
        ' MoveToNext.
        source.MoveToChild(StringTable.GetString485(), StringTable.GetString102())
        Do
            'Read to "RowEntry" list
            rows = ReadRowEntries(source)

            'Create Rows
            'Set Row Height
            For index = 0 To rows.Count - 2
                size = CDec((rows(index + 1).Position - rows(index).Position) * 0.69)
                rowItem = New Row With {.RowIndex = rows(index).RowNumber, .Height = Convert.ToDouble(size), .CustomHeight = True}
                sheetRows.Append(rowItem)
            Next

            'Read Cells in Row
            source.MoveToFirstChild()
            Do
                Dim nodeName As String = source.Name
                Select Case nodeName
                    Case StringTable.GetString486()
                        'Read Cell Info
                        cellText = StringTable.GetString102()
                        source.MoveToFirstAttribute()
                        Dim typeName As String
                        Do
                            Dim attributeName As String = source.Name
                            Select Case attributeName
                                Case StringTable.GetString660()
                                    ' The style key is compared case-insensitively. styleIndex and
                                    ' dataType live outside the cell loop, so a cell whose key
                                    ' matches no style, or whose type matches none of the four
                                    ' cases, keeps the values of the cell before it.
                                    For index = 0 To cellStyles.Length - 1
                                        If source.Value = cellStyles(index).StyleKey Then
                                            styleIndex = index
                                            typeName = cellStyles(index).DataType
                                            Select Case typeName
                                                Case StringTable.GetString645()
                                                    dataType = CellValues.SharedString
                                                Case StringTable.GetString551()
                                                    dataType = CellValues.Number
                                                Case StringTable.GetString554()
                                                    dataType = CellValues.Date
                                                Case StringTable.GetString644()
                                                    dataType = CellValues.[Boolean]
                                            End Select
                                            Exit For
                                        End If
                                    Next
                                Case StringTable.GetString670() : cellText = source.Value
                                Case StringTable.GetString658() : cellLeft = CUInt(source.ValueAsInt)
                                Case StringTable.GetString664() : cellWidth = CUInt(source.ValueAsInt)
                                ' These two fields feed IsAtCurrentPosition and IsAtCurrentEnd
                                ' below, which locate the cell's first row and the boundary just
                                ' below its last row.
                                Case StringTable.GetString486() : currentPosition = CUInt(source.ValueAsInt)
                                Case StringTable.GetString665() : currentSpan = CUInt(source.ValueAsInt)
                            End Select
                        Loop While source.MoveToNextAttribute
                        source.MoveToParent()

                        'Create Cell
                        Dim stringIndex As Integer
                        ' The value written is the text's index: the first "Total" gets index 0
                        ' and cellText "0"; a later "Total" finds 0 again through IndexOf.
                        ' Contains and IndexOf compare with the default ordinal equality, so "a"
                        ' and "A" get separate entries despite Option Compare Text.
                        If dataType = CellValues.SharedString Then
                            If Not sharedStrings.Contains(cellText) Then
                                ' Grows the array by one slot, which the new text then fills.
                                ReDim Preserve sharedStrings(sharedStrings.Length)
                                sharedStrings(sharedStrings.Length - 1) = cellText
                                stringIndex = sharedStrings.Length - 1
                                cellText = stringIndex.ToString
                            Else
                                stringIndex = Array.IndexOf(sharedStrings, cellText)
                                cellText = stringIndex.ToString
                            End If
                        End If
                        ' The left edge's position in the sorted edges gives the 1-based first
                        ' column; the right edge's position plus one is one past the last column
                        ' covered. With edges {50, 150, 300, 420}, left 150 and width 270 give
                        ' startColumn 2 ("B") and endColumn 4, so the cell covers B and C.
                        startColumn = Array.IndexOf(columnEdges, cellLeft) + 1
                        columnName = GetColumnName(startColumn)
                        endColumn = Array.IndexOf(columnEdges, cellLeft + cellWidth) + 1
                        ' lastRow likewise is the number of the boundary below the cell, one past
                        ' its last row.
                        index = rows.FindIndex(AddressOf IsAtCurrentPosition)
                        firstRow = rows(index).RowNumber
                        index = rows.FindIndex(AddressOf IsAtCurrentEnd)
                        lastRow = rows(index).RowNumber
                        ' Works because rows are appended with consecutive numbers starting at 1,
                        ' so element n - 1 of sheetRows always has RowIndex n.
                        rowItem = sheetRows.ElementAt(firstRow - 1)
                        cellItem = New Cell With {.CellReference = columnName & rowItem.RowIndex.Value.ToString}
                        ' Date cells get no DataType, so the value is stored as a plain number and
                        ' its display comes from the style's number format.
                        If dataType <> CellValues.Date Then cellItem.DataType = dataType
                        cellItem.StyleIndex = styleIndex + 1
                        valueItem = New CellValue With {.Text = cellText}
                        cellItem.Append(valueItem)
                        rowItem.Append(cellItem)

                        'Merge Cells
                        If startColumn <> endColumn - 1 Or firstRow <> lastRow - 1 Then
                            endColumnName = StringTable.GetString102()
                            ' Adds an empty cell with the same style index at every covered
                            ' position except the top-left one, which already holds the value;
                            ' endColumnName ends as the last covered column.
                            For rowIndex = firstRow To lastRow - 1
                                rowItem = sheetRows.ElementAt(rowIndex - 1)
                                For index = startColumn To endColumn - 1
                                    If Not (rowIndex = firstRow And index = startColumn) Then
                                        endColumnName = GetColumnName(index)
                                        cellItem = New Cell With {.CellReference = endColumnName & rowItem.RowIndex.Value.ToString}
                                        cellItem.StyleIndex = styleIndex + 1
                                        rowItem.Append(cellItem)
                                    End If
                                Next
                            Next
                            ' The reference joins the top-left name with the bottom-right one
                            ' through CachedString936, for example B5 with C7 for a cell over
                            ' columns 2 to 3 and rows 5 to 7.
                            mergeItem = New MergeCell With {.Reference = columnName & firstRow.ToString & StringTable.CachedString936() & endColumnName & (lastRow - 1).ToString}
                            mergeList.Append(mergeItem)
                            ' Counted by hand because the count decides below whether MergeCells
                            ' is written at all.
                            mergeList.Count.Value += 1
                        End If
                    ' Other child elements add no cells; their positions only count as row
                    ' boundaries in ReadRowEntries.
                    Case StringTable.CachedString937()
                    Case StringTable.GetString667()
                End Select
            Loop While source.MoveToNext
            ' Steps back from the last cell to the group, so MoveToNext can reach the next group;
            ' the final MoveToParent returns to the starting node.
            source.MoveToParent()
        Loop While source.MoveToNext
        source.MoveToParent()

        'PageSetup
        Dim leftMargin, rightMargin, topMargin, bottomMargin As Double
        Dim pageMargin As PageMargins
        Dim paperSizeCode As Byte
        Dim setup As PageSetup
        'LEFT
        If columnEdges.Length = 0 Then
            leftMargin = 0.5
            rightMargin = 0.5
        Else
            leftMargin = columnEdges(0) / 100
            'RIGHT
            If pageOrientation = OrientationValues.Portrait Then
                rightMargin = (pageWidth - columnEdges(columnEdges.Length - 1)) / 100
            Else
                rightMargin = (pageHeight - columnEdges(columnEdges.Length - 1)) / 100
            End If
        End If
        ' rows still holds the entries of the last group read, so the top and bottom margins come
        ' from that group's first and last boundaries.
        If rows.Count = 0 Then
            topMargin = 0.5
            bottomMargin = 0.5
        Else
            'TOP
            topMargin = rows(0).Position / 100
            'BOTTOM
            If pageOrientation = OrientationValues.Portrait Then
                bottomMargin = (pageHeight - rows(rows.Count - 1).Position) / 100
            Else
                bottomMargin = (pageWidth - rows(rows.Count - 1).Position) / 100
            End If
        End If

        pageMargin = New PageMargins With {.Left = leftMargin, .Right = rightMargin, .Top = topMargin, .Bottom = bottomMargin, .Header = 0, .Footer = 0}
        ' A paper name with no known code maps to 0.
        paperSizeCode = CByte(GetPaperSizeCode(paperSizeName))
        setup = New PageSetup With {.PaperSize = paperSizeCode, .Orientation = pageOrientation, .HorizontalDpi = 180, .VerticalDpi = 180, .Id = StringTable.CachedString930()}
        'Import all
        sheetItem.Append(columnList)
        sheetItem.Append(sheetRows)
        If mergeList.Count.Value > 0 Then sheetItem.Append(mergeList)
        sheetItem.Append(pageMargin)
        sheetItem.Append(setup)

        sheetPart.Worksheet = sheetItem
        Return
    End Sub

    ''' <summary>
    ''' Writes one item per array slot in index order, so each item's position matches the index
    ''' stored in cells; Preserve keeps leading and trailing spaces in the text.
    ''' </summary>
    Private Sub WriteSharedStrings(ByVal stringsPart As SharedStringTablePart)
        Dim stringTableItem As New SharedStringTable With {.Count = 1, .UniqueCount = 1}
        Dim stringItem As SharedStringItem
        Dim textItem As Text
        For stringIndex As Integer = 0 To sharedStrings.Length - 1
            stringItem = New SharedStringItem
            textItem = New Text With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve}
            textItem.Text = sharedStrings(stringIndex)
            stringItem.Append(textItem)
            stringTableItem.Append(stringItem)
        Next
        stringsPart.SharedStringTable = stringTableItem
        Return
    End Sub

    ''' <summary>
    ''' Collects every distinct horizontal coordinate used by a cell, its left edge and its left
    ''' edge plus its width, across all row groups, and returns them sorted. Left 100 and width 200
    ''' add edges 100 and 300.
    ''' </summary>
    Private Function ReadColumnEdges(ByVal source As XPathNavigator) As UInt32()
        Dim edges() As UInt32 = {}
        Dim lastIndex, edge As Integer
        lastIndex = -1
        ' The same group and child walk as in WriteWorksheet; every move into a child is matched
        ' by MoveToParent, so the navigator ends on the node it started from.
        source.MoveToChild(StringTable.GetString485(), StringTable.GetString102())
        Do
            source.MoveToFirstChild()
            Do
                Dim nodeName As String = source.Name
                Select Case nodeName
                    Case StringTable.GetString486()
                        source.MoveToFirstAttribute()
                        Do
                            Dim attributeName As String = source.Name
                            Select Case attributeName
                                Case StringTable.GetString658()
                                    ' edge keeps this left value so the width case can add to it;
                                    ' this relies on the left attribute coming before the width
                                    ' attribute on each cell.
                                    edge = source.ValueAsInt
                                    If Not edges.Contains(CUInt(edge)) Then
                                        lastIndex += 1
                                        ReDim Preserve edges(lastIndex)
                                        edges(lastIndex) = CUInt(edge)
                                    End If
                                Case StringTable.GetString664()
                                    edge += source.ValueAsInt
                                    If Not edges.Contains(CUInt(edge)) Then
                                        lastIndex += 1
                                        ReDim Preserve edges(lastIndex)
                                        edges(lastIndex) = CUInt(edge)
                                    End If
                            End Select
                        Loop While source.MoveToNextAttribute
                        source.MoveToParent()
                    Case StringTable.GetString658()
                    Case StringTable.GetString667()

                End Select
            Loop While source.MoveToNext
            source.MoveToParent()
        Loop While source.MoveToNext
        source.MoveToParent()
        Array.Sort(edges)
        Return edges
    End Function

    ''' <summary>
    ''' Gathers one group's vertical boundaries: cell tops and other elements' positions, marked
    ''' explicit, and cell bottoms, not marked. It then sorts them and numbers them, splitting long
    ''' gaps below unmarked boundaries into rows 20 units apart.
    ''' </summary>
    Private Function ReadRowEntries(ByVal source As XPathNavigator) As List(Of RowEntry)
        Dim entries As New List(Of RowEntry)
        Dim entryIndex As Integer
        source.MoveToFirstChild()
        Dim entry As RowEntry
        Do
            Dim nodeName As String = source.Name
            Select Case nodeName
                Case StringTable.GetString486()
                    source.MoveToFirstAttribute()
                    Do
                        Dim attributeName As String = source.Name
                        Select Case attributeName
                            Case StringTable.GetString486()
                                ' A top that matches an existing unmarked bottom marks that entry,
                                ' so each position appears only once in the list.
                                currentPosition = CUInt(source.ValueAsInt)
                                entryIndex = entries.FindIndex(AddressOf IsAtCurrentPosition)
                                If entryIndex = -1 Then
                                    entry = New RowEntry(currentPosition, -1, 0)
                                    entries.Add(entry)
                                Else
                                    If Not entries.Item(entryIndex).HasExplicitIndex Then
                                        entries.Item(entryIndex).HasExplicitIndex = True
                                    End If
                                End If
                            Case StringTable.GetString665()
                                ' Adds the span to the top read just before, so this relies on the
                                ' top attribute coming before the span attribute.
                                currentPosition += source.ValueAsInt
                                entryIndex = entries.FindIndex(AddressOf IsAtCurrentPosition)
                                If entryIndex = -1 Then
                                    entry = New RowEntry(currentPosition, 0, 0)
                                    entries.Add(entry)
                                End If
                        End Select
                    Loop While source.MoveToNextAttribute
                    source.MoveToParent()
                Case StringTable.CachedString937()
                    source.MoveToFirstAttribute()
                    Do
                        If source.Name = StringTable.GetString661() Then
                            ' The position is the first part of the value when it is split on the
                            ' GetString306 separator.
                            currentPosition = CInt(Split(source.Value, StringTable.GetString306(), , CompareMethod.Text)(0))
                            entryIndex = entries.FindIndex(AddressOf IsAtCurrentPosition)
                            If entryIndex = -1 Then
                                entry = New RowEntry(currentPosition, -1, 0)
                                entries.Add(entry)
                            Else
                                If Not entries.Item(entryIndex).HasExplicitIndex Then
                                    entries.Item(entryIndex).HasExplicitIndex = True
                                End If
                            End If
                        End If
                    Loop While source.MoveToNextAttribute
                    source.MoveToParent()
                Case StringTable.GetString667()

            End Select
        Loop While source.MoveToNext
        source.MoveToParent()
        ' Sorting by position puts the boundaries in top-to-bottom order, which the numbering loop
        ' and the row heights depend on.
        entries.Sort(AddressOf ComparePositions)

        entryIndex = 0
        ' Stops before the last entry, which only closes the final row.
        Do While entryIndex < entries.Count - 1
            If entries.Item(entryIndex).HasExplicitIndex Then
                entries.Item(entryIndex).RowNumber = nextRowNumber
                nextRowNumber += 1
            Else
                ' For an unmarked boundary more than 40 units above the next one, new entries
                ' every 20 units are inserted before it, and it is moved to the last step. From
                ' 100 with the next at 190, entries go in at 100, 120, 140 and 160, and this entry
                ' moves to 180, giving heights 20, 20, 20, 20 and 10.
                Dim gap As Integer = entries.Item(entryIndex + 1).Position - entries.Item(entryIndex).Position
                currentPosition = entries.Item(entryIndex).Position
                If gap > 40 Then
                    Do While currentPosition < entries.Item(entryIndex + 1).Position - 20
                        entry = New RowEntry(currentPosition, 0, nextRowNumber)
                        nextRowNumber += 1
                        ' Inserting at entryIndex and then advancing keeps the list sorted and
                        ' keeps the current entry at entryIndex.
                        entries.Insert(entryIndex, entry)
                        entryIndex += 1
                        currentPosition += 20
                    Loop
                    entries.Item(entryIndex).Position = currentPosition
                    entries.Item(entryIndex).RowNumber = nextRowNumber
                    nextRowNumber += 1
                Else
                    entries.Item(entryIndex).RowNumber = nextRowNumber
                    nextRowNumber += 1
                End If
            End If
            entryIndex += 1
        Loop
        ' The closing boundary gets a number without advancing the counter, so the next group's
        ' first row reuses it. No Row is made for it, which keeps sheet row numbers consecutive.
        entries.Item(entryIndex).RowNumber = nextRowNumber
        Return entries
    End Function

    ''' <summary>
    ''' True when the entry's position equals currentPosition, which the caller sets before
    ''' FindIndex.
    ''' </summary>
    Private Function IsAtCurrentPosition(ByVal entry As RowEntry) As Boolean
        If entry.Position = currentPosition Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Matches the boundary at currentPosition + currentSpan, the line just below a cell's last
    ''' row.
    ''' </summary>
    Private Function IsAtCurrentEnd(ByVal entry As RowEntry) As Boolean
        If entry.Position = currentPosition + currentSpan Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Ascending order by position for List.Sort.
    ''' </summary>
    Private Function ComparePositions(ByVal first As RowEntry, ByVal second As RowEntry) As Integer
        Return first.Position.CompareTo(second.Position)
    End Function

    ''' <summary>
    ''' Bijective base-26 naming: 1 is A, 26 is Z, 27 is AA. For 28, the remainder 1 gives B, then
    ''' (28 - 1) / 26 = 1.04 rounds to 1, which gives A, so the result is AB. The floating division
    ''' always leaves k + 1/26, which CUInt rounds down to k.
    ''' </summary>
    Private Function GetColumnName(ByVal columnNumber As UInteger) As String
        Dim remainder As UInt32
        Dim name As String = StringTable.GetString102()
        Do While columnNumber > 0
            remainder = CUInt((columnNumber - 1) Mod 26)
            name = Convert.ToChar(65 + remainder).ToString & name
            columnNumber = CUInt(((columnNumber - remainder) / 26))
        Loop
        Return name
    End Function

    ''' <summary>
    ''' Reads one child element's attributes. Any orientation value other than 0 means landscape.
    ''' The two MoveToParent calls go from the last attribute to the element and then back to the
    ''' starting node.
    ''' </summary>
    Private Sub ReadPageSettings(ByVal source As XPathNavigator)
        'Get PaperSize 'paperSizeName'
        'Get page size 'pageWidth','pageHeight'
        'Get Orientation 'pageOrientation'
        source.MoveToChild(StringTable.GetString29(), StringTable.GetString102())
        source.MoveToFirstAttribute()
        Dim attributeName As String
        Do
            attributeName = source.Name
            Select Case attributeName
                Case StringTable.CachedString938()
                    paperSizeName = source.Value
                Case StringTable.GetString525()
                    pageWidth = CUInt(source.ValueAsInt)
                Case StringTable.GetString527()
                    pageHeight = CUInt(source.ValueAsInt)
                Case StringTable.GetString445()
                    If source.ValueAsInt = 0 Then
                        pageOrientation = OrientationValues.Portrait
                    Else
                        pageOrientation = OrientationValues.Landscape
                    End If
            End Select
        Loop While source.MoveToNextAttribute
        source.MoveToParent()
        source.MoveToParent()
        Return
    End Sub

    ''' <summary>
    ''' Makes one CellStyle per child of the styles element, in document order. That order sets each
    ''' style's cell format index, and unset fields keep their defaults.
    ''' </summary>
    Private Sub ReadStyles(ByVal source As XPathNavigator)
        Dim styleIndex As Integer = -1
        source.MoveToChild(StringTable.GetString464(), StringTable.GetString102())
        source.MoveToFirstChild()
        Dim parts As String()
        Do
            styleIndex += 1
            ' ReDim Preserve grows the array one slot at a time; elements left over from an
            ' earlier workbook are overwritten, so the length ends at this source's style count.
            ReDim Preserve cellStyles(styleIndex)
            cellStyles(styleIndex) = New CellStyle
            source.MoveToFirstAttribute()
            Do
                Dim attributeName As String = source.Name
                Select Case attributeName
                    Case StringTable.GetString626() : cellStyles(styleIndex).StyleKey = source.Value
                    Case StringTable.GetString627() : cellStyles(styleIndex).DataType = source.Value
                    Case StringTable.GetString593() : cellStyles(styleIndex).AlignmentCode = source.Value
                    Case StringTable.GetString628() : cellStyles(styleIndex).NumberFormatCode = source.Value
                    Case StringTable.GetString583() : cellStyles(styleIndex).FontName = source.Value
                    Case StringTable.GetString585() : cellStyles(styleIndex).FontSize = CByte(source.Value)
                    Case StringTable.GetString587() : cellStyles(styleIndex).IsBold = source.ValueAsBoolean
                    Case StringTable.GetString589() : cellStyles(styleIndex).IsItalic = source.ValueAsBoolean
                    Case StringTable.GetString591()
                        Dim underlineCode As Integer = source.ValueAsInt
                        ' Only the two codes from the string table are recognised; any other
                        ' underline code leaves the field at its default.
                        If underlineCode = CInt(StringTable.GetString50()) Then
                            cellStyles(styleIndex).UnderlineStyle = UnderlineValues.None
                        ElseIf underlineCode = CInt(StringTable.GetString307()) Then
                            cellStyles(styleIndex).UnderlineStyle = UnderlineValues.Single
                        End If
                    Case StringTable.GetString629()
                        parts = Split(source.Value, StringTable.GetString306(), , CompareMethod.Text)
                        ' Each color is four parts split on the GetString306 separator, each of
                        ' which must fit in a byte; they are formatted through the CachedString939
                        ' pattern and upper-cased, the same form the font and border comparisons
                        ' in WriteStyles match against.
                        cellStyles(styleIndex).FontColor = String.Format(StringTable.CachedString939(), CByte(parts(0)), CByte(parts(1)), CByte(parts(2)), CByte(parts(3))).ToUpper
                    Case StringTable.GetString630()
                        parts = Split(source.Value, StringTable.GetString306(), , CompareMethod.Text)
                        cellStyles(styleIndex).FillColor = String.Format(StringTable.CachedString939(), CByte(parts(0)), CByte(parts(1)), CByte(parts(2)), CByte(parts(3))).ToUpper
                    Case StringTable.GetString606()
                        parts = Split(source.Value, StringTable.GetString306(), , CompareMethod.Text)
                        cellStyles(styleIndex).BorderColor = String.Format(StringTable.CachedString939(), CByte(parts(0)), CByte(parts(1)), CByte(parts(2)), CByte(parts(3))).ToUpper
                    Case StringTable.GetString612()
                        Dim topCode As Integer = source.ValueAsInt
                        Select Case topCode
                            Case -1 : cellStyles(styleIndex).TopBorderStyle = BorderStyleValues.None
                            Case 0 : cellStyles(styleIndex).TopBorderStyle = BorderStyleValues.Thin
                            Case 1 : cellStyles(styleIndex).TopBorderStyle = BorderStyleValues.Dashed
                            Case 2 : cellStyles(styleIndex).TopBorderStyle = BorderStyleValues.Hair
                            Case 3 : cellStyles(styleIndex).TopBorderStyle = BorderStyleValues.DashDot
                            Case 4 : cellStyles(styleIndex).TopBorderStyle = BorderStyleValues.DashDotDot
                        End Select
                    Case StringTable.GetString614()
                        Dim bottomCode As Integer = source.ValueAsInt
                        Select Case bottomCode
                            Case -1 : cellStyles(styleIndex).BottomBorderStyle = BorderStyleValues.None
                            Case 0 : cellStyles(styleIndex).BottomBorderStyle = BorderStyleValues.Thin
                            Case 1 : cellStyles(styleIndex).BottomBorderStyle = BorderStyleValues.Dashed
                            Case 2 : cellStyles(styleIndex).BottomBorderStyle = BorderStyleValues.Hair
                            Case 3 : cellStyles(styleIndex).BottomBorderStyle = BorderStyleValues.DashDot
                            Case 4 : cellStyles(styleIndex).BottomBorderStyle = BorderStyleValues.DashDotDot
                        End Select
                    Case StringTable.GetString608()
                        Dim leftCode As Integer = source.ValueAsInt
                        Select Case leftCode
                            Case -1 : cellStyles(styleIndex).LeftBorderStyle = BorderStyleValues.None
                            Case 0 : cellStyles(styleIndex).LeftBorderStyle = BorderStyleValues.Thin
                            Case 1 : cellStyles(styleIndex).LeftBorderStyle = BorderStyleValues.Dashed
                            Case 2 : cellStyles(styleIndex).LeftBorderStyle = BorderStyleValues.Hair
                            Case 3 : cellStyles(styleIndex).LeftBorderStyle = BorderStyleValues.DashDot
                            Case 4 : cellStyles(styleIndex).LeftBorderStyle = BorderStyleValues.DashDotDot
                        End Select
                    Case StringTable.GetString610()
                        Select Case source.ValueAsInt
                            Case -1 : cellStyles(styleIndex).RightBorderStyle = BorderStyleValues.None
                            Case 0 : cellStyles(styleIndex).RightBorderStyle = BorderStyleValues.Thin
                            Case 1 : cellStyles(styleIndex).RightBorderStyle = BorderStyleValues.Dashed
                            Case 2 : cellStyles(styleIndex).RightBorderStyle = BorderStyleValues.Hair
                            Case 3 : cellStyles(styleIndex).RightBorderStyle = BorderStyleValues.DashDot
                            Case 4 : cellStyles(styleIndex).RightBorderStyle = BorderStyleValues.DashDotDot
                        End Select
                End Select
            Loop While source.MoveToNextAttribute
            source.MoveToParent()
        Loop While source.MoveToNext
        source.MoveToParent()
        source.MoveToParent()
        Return
    End Sub

    ''' <summary>
    ''' The match is case-insensitive under Option Compare Text; the caller converts the result with
    ''' CByte.
    ''' </summary>
    Private Function GetPaperSizeCode(ByVal paperName As String) As UInteger
        'Convert the paper size name to its OOXML paper size code
        Select Case paperName
            Case StringTable.CachedString940() : Return 1UI
            Case StringTable.CachedString941() : Return 3UI
            Case StringTable.CachedString942() : Return 4UI
            Case StringTable.CachedString943() : Return 5UI
            Case StringTable.CachedString944() : Return 6UI
            Case StringTable.CachedString945() : Return 7UI
            Case StringTable.CachedString946() : Return 14UI
            Case StringTable.CachedString947() : Return 16UI
            Case StringTable.CachedString948() : Return 19UI
            Case StringTable.CachedString949() : Return 20UI
            Case StringTable.CachedString950() : Return 21UI
            Case StringTable.CachedString951() : Return 22UI
            Case StringTable.CachedString952() : Return 23UI
            Case StringTable.CachedString871() : Return 24UI
            Case StringTable.CachedString870() : Return 25UI
            Case StringTable.CachedString953() : Return 26UI
            Case StringTable.CachedString954() : Return 37UI
            Case StringTable.CachedString955() : Return 38UI
            Case StringTable.CachedString956() : Return 39UI
            Case StringTable.CachedString957() : Return 40UI
            Case StringTable.CachedString958() : Return 41UI
            Case StringTable.CachedString959() : Return 50UI
            Case StringTable.CachedString960() : Return 51UI
            Case StringTable.CachedString961() : Return 52UI
            Case StringTable.CachedString962() : Return 54UI
            Case StringTable.CachedString963() : Return 56UI
            Case StringTable.CachedString964() : Return 59UI
            Case Else : Return 0UI
        End Select
    End Function

End Module
