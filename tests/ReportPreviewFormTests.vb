Imports System.Reflection
Imports System.Xml.Linq

Public Class ReportPreviewFormTests
    <Fact>
    Public Sub AReportWithNoRowsLoadsWithAVariableReadFromAColumn()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".xml")
        Call New XElement(StringTable.GetString24(), New XElement(StringTable.GetString576(), New XElement("Variable",
            New XAttribute(StringTable.GetString626(), "Total"), New XAttribute(StringTable.GetString627(), StringTable.GetString551()),
            New XAttribute(StringTable.GetString640(), StringTable.GetString520() & "|Amount")))).Save(path)
        Dim data As New DataTable
        data.Columns.Add("Amount", GetType(Decimal))
        Dim form As New ReportPreviewForm With {._templatePath = path, ._reportData = data}
        GetType(System.Windows.Forms.Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {EventArgs.Empty})
        Assert.Equal(StringTable.GetString551(), form.FindVariableValue("Total"))
    End Sub
End Class
