' Builds a paginated report from an XML template and a DataTable, previews it, and prints or
' exports it. Load reads the template's page settings, item styles, variables and row groups.
' Shown then runs ProsesXML, which walks the data rows and writes title, group, detail and summary
' sections into a result XML document, one element per page. It moves to a new column strip or
' page whenever the running top passes the page bottom. Preview and printing both replay that
' result document through the PrintDocument events. Two shared XPath navigators carry their
' position between calls, so each method relies on where the previous call left them.
Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports App.Strings

''' <summary>
''' Callers set the Friend fields, including _templatePath, _reportData and _reportName, before the
''' form loads. Load reads the template once, and ProsesXML rebuilds the whole layout from these
''' fields each time it runs.
''' </summary>
Public Class ReportPreviewForm
    'API SCROLL PREVIEW CONTROL
    Private Const WM_VSCROLL As Integer = 277
    ''' <summary>
    ''' Scroll-bar command codes that PPC_MouseScroll sends as the wParam of WM_VSCROLL: one line
    ''' step up or down, followed by an end-of-scroll notice.
    ''' </summary>
    Private Const SB_LINEUP As Integer = 2
    Private Const SB_LINEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' Win32 SendMessage, called only by PPC_MouseScroll to send scroll commands straight to the
    ''' preview control's window handle.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) _
        As IntPtr

    Friend _reportTitle As String
    ''' <summary>
    ''' Each row gets one detail pass, in table order. The table must be assigned before Load, which
    ''' reads its row count for the progress bar and, through ProsesGetDef, its first row for
    ''' column-sourced variables.
    ''' </summary>
    Friend _reportData As DataTable 'untuk Data Sumber Laporan
    ''' <summary>
    ''' Load checks that this path exists before parsing it, and page setup saves the edited page
    ''' size back to the same file.
    ''' </summary>
    Friend _templatePath As String ' Nama File XML
    ''' <summary>
    ''' Height and width go unchanged into PaperSize, which takes hundredths of an inch. They come
    ''' from the template's PageSize element or from the page setup dialog. When _landscape is set,
    ''' ProsesXML uses the width as the vertical extent.
    ''' </summary>
    Friend _paperHeight As Integer
    Friend _paperWidth As Integer
    Friend _paperName As String
    Friend _landscape As Boolean = False ' Status Page Landscape / Portrait
    ''' <summary>
    ''' Set only after Print returns without an exception, just before the form closes, so the
    ''' caller can tell a printed report from a plain close.
    ''' </summary>
    Friend _isPrinted As Boolean ' Status Cetak
    Friend _isPreviewing As Boolean
    Friend _reportName As String ' Nama Report

    ''' <summary>
    ''' WithEvents routes BeginPrint, PrintPage and EndPrint to the handlers below. Each ProsesXML
    ''' creates a new instance, and both the preview and a real print raise the same events.
    ''' </summary>
    Private WithEvents oDoc As PrintDocument
    ''' <summary>
    ''' Created in code by ProsesXML and docked into Preview_Panel; WithEvents attaches the mouse
    ''' handlers as soon as it is assigned.
    ''' </summary>
    Private WithEvents PPC As PrintPreviewControl

    ''' <summary>
    ''' Offsets subtracted from every x and y drawn in CreateArea and Draw_Text_to_Graphic. They
    ''' stay 0 for the preview and are set from the chosen printer's hard margins after the print
    ''' dialog returns OK.
    ''' </summary>
    Private MarginX As Integer = 0
    Private MarginY As Integer = 0
    ''' <summary>
    ''' Template document; page setup edits its PageSize attributes in place before saving it back
    ''' to _templatePath.
    ''' </summary>
    Private oXML_Def As XmlDocument  'Object XML Definisi Report
    ''' <summary>
    ''' Result document built by ProsesXML: a root element carrying the paper settings, a copy of
    ''' the item definitions, then one child element per page holding that page's drawable elements.
    ''' </summary>
    Private oXML_Result As XmlDocument ' Object XML Hasil Proses Report
    ''' <summary>
    ''' Shared cursor over the template. FindElement jumps it to a named section and CreateSection
    ''' walks that section's children. A page break inside CheckPageBreak moves it to other
    ''' sections, so callers look their section up again after a break.
    ''' </summary>
    Private oXML_DefNav As XPathNavigator 'Object XPathNavigator Untuk Object XML Definisi Report
    ''' <summary>
    ''' Shared cursor over the result. During the build it sits inside the current page element
    ''' between NewPage and EndPage. While printing, BeginPrint puts it on the first page to print
    ''' and PrintPage steps it to the next sibling page.
    ''' </summary>
    Private oXML_ResultNav As XPathNavigator 'Object XPathNavigator Untuk Object XML Hasil Proses Report
    Private templateFound As Boolean
    ''' <summary>
    ''' Page shown in the preview, kept in step with txtCurrent_Page and read by BeginPrint for a
    ''' current-page print. ProsesXML also uses it as the page counter while filling in page totals,
    ''' then resets it to 1.
    ''' </summary>
    Private lastpagenumber As Integer ' Nomor Halaman di Print Preview Control
    ''' <summary>
    ''' Number of the page element printed next; BeginPrint sets it from the print range and
    ''' PrintPage advances it after each page.
    ''' </summary>
    Private SetStartPage As Integer 'Posisi Awal Halaman Printing
    ''' <summary>
    ''' Count of pages created so far. NewPage increments it before naming the new page element,
    ''' page-number fields read it, and it becomes TotalPages when the build ends.
    ''' </summary>
    Private PrintDetail_Page_Number As Integer
    Private TotalPages As Integer 'Total Hal yang akan di cetak
    ''' <summary>
    ''' Scratch array for colour strings split while drawing; each split is read immediately after
    ''' it is made.
    ''' </summary>
    Private arColor() As String
    ''' <summary>
    ''' Font name and size are fields rather than locals. CreateField and Draw_Text_to_Graphic set
    ''' them from an item style or from font attributes, and a field that sets neither inherits
    ''' whatever the previous field left.
    ''' </summary>
    Private fontName As String = StringTable.GetString101()
    Private fontSize As Byte = 8
    ''' <summary>
    ''' One StringFormat shared by measuring and drawing. CreateField and Draw_Text_to_Graphic set
    ''' its alignment per element, so an element that sets no alignment keeps the previous element's
    ''' alignment.
    ''' </summary>
    Private oStr As New StringFormat
    ''' <summary>
    ''' Output buffer. CreateSection clears it, then CreateSection and CreateField append element
    ''' XML to it. Callers must append it to the current page before any other CreateSection call
    ''' overwrites it, including the calls a page break triggers.
    ''' </summary>
    Private newElementXml As String
    ''' <summary>
    ''' Measurement graphics taken from the printer settings and recreated on every ProsesXML, so
    ''' text heights are measured for the current printer. MeasureStringHeight depends on it, and
    ''' the form disposes it on close.
    ''' </summary>
    Private cGraph As Graphics
    ''' <summary>
    ''' Row groups, outermost first, stored from index 1 to iGridDef. Index 0 is never filled, which
    ''' is why every loop over groups starts at 1.
    ''' </summary>
    Private arGridDef() As RowGroup
    Private iGridDef As Integer = 0
    ''' <summary>
    ''' Template variables, indexed from 0; iArGetVariable holds the last used index, so -1 means
    ''' none were read.
    ''' </summary>
    Private arGetVariable() As ReportVariable
    Private iArGetVariable As Integer = -1
    ''' <summary>
    ''' Item styles from the template, indexed from 0 to iItemDef; fields and text elements look
    ''' them up by name through FindItem.
    ''' </summary>
    Private arItemDef() As ReportItem
    ''' <summary>
    ''' Name that FindItem compares against. It is set just before each Array.FindIndex call because
    ''' the predicate receives only the item.
    ''' </summary>
    Private _groupSearch As String
    Private iItemDef As Integer = -1
    ''' <summary>
    ''' Horizontal step, in template coordinates, between column strips on one page; strip n is laid
    ''' out n times this far to the right.
    ''' </summary>
    Private Max_Detail_Per_Page As Integer = 0
    ''' <summary>
    ''' Number of extra column strips per page; 0 means each page has a single strip.
    ''' </summary>
    Private Total_Detail_Page As Integer
    ''' <summary>
    ''' Strip being filled, from 0 to Total_Detail_Page; NewPage and the page-break path reset it.
    ''' </summary>
    Private iColumnPage As Integer
    ''' <summary>
    ''' X offset added to every left coordinate that CreateSection and CreateField emit; it equals
    ''' iColumnPage * Max_Detail_Per_Page.
    ''' </summary>
    Private col_HorizontalTemp As Integer
    ''' <summary>
    ''' Vertical space reserved for the page header. Every new page or strip starts at topMargin +
    ''' headerHeight, and Draw_Text_to_Graphic subtracts it when placing rotated text.
    ''' </summary>
    Private headerHeight As Integer
    Private detailHeight As Integer
    Private detailSpacing As Integer = 0
    ''' <summary>
    ''' Lowest y a section may reach, set in ProsesXML from the page extent minus bottomMargin;
    ''' bottom-anchored footers are placed relative to it.
    ''' </summary>
    Private pageBottom As Integer
    ''' <summary>
    ''' Running y position where the next section goes on the current page or strip.
    ''' </summary>
    Private currentTop As Integer
    Private topMargin As Integer = 0
    Private bottomMargin As Integer = 0
    Private titleHeight As Integer = 0
    Private summaryHeight As Integer = 0
    ''' <summary>
    ''' Index of the data row being laid out; fields, images and column variables read this row.
    ''' Footers, the summary and EndPage's section step it back by one so they see the last row
    ''' already placed.
    ''' </summary>
    Private Row_Number As Integer
    ''' <summary>
    ''' Set by CreateField when it writes a page-of-total field; tells ProsesXML to replace the
    ''' placeholders once the page count is known.
    ''' </summary>
    Private True_Grouping As Boolean
    ''' <summary>
    ''' Template flag read from PageSize; it shows the Excel button and is written into the result
    ''' root as 0 or 1.
    ''' </summary>
    Private sttToExcel As Boolean = False

#Region "FUNGSI PRINT PREVIEW CONTROL"
    ''' <summary>
    ''' Shows the print dialog limited to the built pages, then prints the result document through
    ''' the same events the preview uses. The form closes after a successful print.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim odlg As New PrintDialog
        odlg.UseEXDialog = True
        Try
            ' Bounds the dialog's page range to 1 through TotalPages, so a chosen range cannot
            ' name a page element that ProsesXML never created.
            PPC.Document.PrinterSettings.FromPage = 1
            PPC.Document.PrinterSettings.ToPage = TotalPages
            PPC.Document.PrinterSettings.MinimumPage = 1
            PPC.Document.PrinterSettings.MaximumPage = TotalPages

            odlg.Document = PPC.Document
            odlg.AllowSomePages = True
            odlg.AllowCurrentPage = True
            If odlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' The printer's non-printable margins become MarginX and MarginY, which shift
                ' every drawn coordinate up and left by that amount for the real print.
                MarginY = CInt(odlg.PrinterSettings.DefaultPageSettings.HardMarginY)
                MarginX = CInt(odlg.PrinterSettings.DefaultPageSettings.HardMarginX)
                PPC.Document.DefaultPageSettings.PaperSize = New PaperSize(_paperName, _paperWidth, _paperHeight)
                ' Print raises BeginPrint, then PrintPage for each page, then EndPrint; together
                ' they walk the result document from the chosen start page.
                PPC.Document.Print()
                _isPrinted = True
                Me.Close()
            End If
        Catch ex As Exception
            ' A failure in the dialog or while printing is shown as a message; the form then stays
            ' open and _isPrinted is left unchanged.
            MessageBox.Show(ex.Message)
        End Try
        odlg.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the paper size dialog seeded with the current paper. On acceptance it writes the new
    ''' size into the template file and rebuilds the whole layout, because every page break depends
    ''' on the page extent.
    ''' </summary>
    Private Sub btnPage_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPage_Setup.Click
        PaperSizeDialog._selectedPaperName = _paperName
        PaperSizeDialog._landscape = _landscape
        PaperSizeDialog.ShowDialog()
        ' jika tekan OK 
        If PaperSizeDialog._accepted Then
            _paperName = PaperSizeDialog._selectedPaperName
            _paperHeight = PaperSizeDialog._selectedHeight
            _paperWidth = PaperSizeDialog._selectedWidth
            _landscape = PaperSizeDialog._landscape
            ' The PageSize element must exist for the change to be kept. Without it the new values
            ' reach the fields, but nothing is saved or rebuilt.
            If FindElement("PageSize") Then
                oXML_DefNav.MoveToFirstAttribute()
                Do
                    ' Option Compare Text makes these attribute-name matches case-insensitive, as
                    ' in ProsesGetSetting.
                    Select Case oXML_DefNav.Name
                        Case "papername"
                            oXML_DefNav.SetValue(_paperName)
                        Case "paperwidth"
                            oXML_DefNav.SetValue(_paperWidth.ToString)
                        Case "paperheight"
                            oXML_DefNav.SetValue(_paperHeight.ToString)
                        Case "pagelandscape"
                            ' Booleans are written as 0 or 1: CInt(True) is -1 and Math.Abs turns
                            ' it into 1, while False stays 0.
                            oXML_DefNav.SetValue(Math.Abs(CInt(_landscape)).ToString)
                            ' The file is saved when this attribute is visited. Attributes that
                            ' come before it are included in the save; any that follow are changed
                            ' only in memory.
                            oXML_Def.Save(_templatePath)
                    End Select
                Loop While oXML_DefNav.MoveToNextAttribute
                oXML_DefNav.MoveToParent()
                'proses xml Result PageSetup
                oDoc.Dispose()
                ' The old document and preview are discarded, and ProsesXML builds new ones from
                ' the fields just set. The template is not parsed again, so the other loaded
                ' settings keep their values.
                PPC.Dispose()
                ProsesXML()
            End If
        End If
        PaperSizeDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the result document, the laid-out pages in this form's own XML layout, under a file
    ''' name the user picks with an .xps extension.
    ''' </summary>
    Private Sub btnXDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXDF.Click
        SFD.Title = "Simpan Laporan Ke File XPS"
        SFD.FileName = ""
        SFD.InitialDirectory = DatabaseModule.DocumentsFolder
        SFD.Filter = "File XPS (*.xps)|*.xps"
        SFD.DefaultExt = ".xps"
        SFD.ShowDialog()

        ' FileName is cleared before the dialog, so a cancelled dialog leaves it empty and nothing
        ' is written; the dialog's result itself is not checked.
        If SFD.FileName <> "" Then
            oXML_Result.Save(SFD.FileName)
            ' The chosen folder becomes the next starting folder and is stored in the config under
            ' PrevDir.
            DatabaseModule.DocumentsFolder = Path.GetDirectoryName(SFD.FileName)
            ConfigFile.WriteValue("PrevDir", DatabaseModule.DocumentsFolder)
            MsgBox("Penyimpanan Data Ke File XPS Berhasil", MsgBoxStyle.Information, "File XPS")
        End If
    End Sub

    ''' <summary>
    ''' Hands the result navigator to SpreadsheetWriter to write a workbook, then opens the saved
    ''' file.
    ''' </summary>
    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        SFD.Title = "Simpan Laporan Ke File Excel"
        SFD.FileName = ""
        SFD.InitialDirectory = DatabaseModule.DocumentsFolder
        SFD.Filter = "File Spread Sheet (*.xlsx)|*.xlsx"
        SFD.DefaultExt = ".xlsx"
        SFD.ShowDialog()

        If SFD.FileName <> "" Then
            ' The navigator is passed wherever ProsesXML or the last print left it, which is
            ' normally the result root.
            SpreadsheetWriter.SaveWorkbook(SFD.FileName, oXML_ResultNav)

            DatabaseModule.DocumentsFolder = Path.GetDirectoryName(SFD.FileName)
            ConfigFile.WriteValue("PrevDir", DatabaseModule.DocumentsFolder)

            ' Process.Start opens the saved workbook with whatever program the shell associates
            ' with .xlsx files.
            Process.Start(SFD.FileName)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps lastpagenumber and the preview's first displayed page in step with the page box.
    ''' </summary>
    Private Sub txtCurrent_Page_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCurrent_Page.ValueChanged
        lastpagenumber = CInt(txtCurrent_Page.Value)
        txtCurrent_Page.Text = lastpagenumber.ToString
        If Not IsNothing(PPC) Then
            ' StartPage is zero-based, so page 1 in the box is StartPage 0. The Nothing check
            ' covers the first ProsesXML, which sets the page box before it creates the control.
            PPC.StartPage = lastpagenumber - 1
        End If
    End Sub

    ''' <summary>
    ''' Index 0 fits whole pages to the control; the others set a fixed scale, from 2.0 (200%) down
    ''' to 0.25. Setting Zoom turns AutoZoom off again.
    ''' </summary>
    Private Sub cboZoom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboZoom.SelectedIndexChanged
        Select Case cboZoom.SelectedIndex
            Case 0
                PPC.AutoZoom = True
            Case 1
                PPC.Zoom = 2.0#
            Case 2
                PPC.Zoom = 1.5
            Case 3
                PPC.Zoom = 1.0
            Case 4
                PPC.Zoom = 0.75
            Case 5
                PPC.Zoom = 0.5
            Case 6
                PPC.Zoom = 0.25
        End Select
    End Sub

    Private Sub txtCurrent_Page_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Focus lets the preview receive the mouse wheel, which PPC_MouseScroll turns into scroll
    ''' messages.
    ''' </summary>
    Private Sub PPC_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PPC.MouseClick
        PPC.Focus()
    End Sub

    ''' <summary>
    ''' Each wheel event scrolls one line, whatever the size of the delta. A negative delta (wheel
    ''' toward the user) scrolls down and anything else scrolls up; SB_ENDSCROLL then closes the
    ''' scroll action.
    ''' </summary>
    Private Sub PPC_MouseScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PPC.MouseWheel
        If e.Delta < 0 Then
            SendMessage(PPC.Handle, WM_VSCROLL, CType(SB_LINEDOWN, IntPtr), IntPtr.Zero)
        Else
            SendMessage(PPC.Handle, WM_VSCROLL, CType(SB_LINEUP, IntPtr), IntPtr.Zero)
        End If
        SendMessage(PPC.Handle, WM_VSCROLL, CType(SB_ENDSCROLL, IntPtr), IntPtr.Zero)
    End Sub
#End Region

    ''' <summary>
    ''' Layout runs only after the form is first displayed, so the progress panel that ProsesXML
    ''' makes visible appears over a shown window. A missing template leaves the preview empty.
    ''' </summary>
    Private Sub ReportPreviewForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If templateFound Then
            ProsesXML()
        End If
    End Sub

    Private Sub ReportPreviewForm_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Centres the progress panel: a form 800 wide with a 300-wide panel puts the panel's left
        ' edge at 250.
        Panel1.Left = CInt((Me.Width - Panel1.Width) / 2)
        Panel1.Top = CInt((Me.Height - Panel1.Height) / 2)
    End Sub

    Private Sub Null_Data(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Drops the template and data references, and releases the measurement graphics, when
        ' the form closes.
        oXML_Def = Nothing
        _reportData = Nothing
        If cGraph IsNot Nothing Then cGraph.Dispose()
    End Sub

#Region "PROSES PEMBUATAN AWAL"
    ''' <summary>
    ''' Parses the template once per form: page settings, then item styles, variables and groups,
    ''' each through FindElement on the shared template navigator.
    ''' </summary>
    Private Sub ReportPreviewForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " : " & _reportName

        ' Everything below depends on the template file. If it is missing, only a message is
        ' shown, and Shown skips the layout.
        templateFound = My.Computer.FileSystem.FileExists(_templatePath)
        If templateFound Then

            ' Word trimming and counting trailing spaces apply both to measuring in CreateField
            ' and to drawing in Draw_Text_to_Graphic, because both use oStr.
            oStr.Trimming = StringTrimming.Word
            oStr.FormatFlags = StringFormatFlags.MeasureTrailingSpaces

            True_Grouping = False
            oXML_Def = New XmlDocument
            oXML_Def.Load(_templatePath)
            oXML_DefNav = oXML_Def.CreateNavigator()

            ' ProsesGetDef reads column-sourced variables from row 0, since Row_Number is still 0
            ' here, so _reportData must already hold its rows at this point.
            ProsesGetSetting()
            ProsesGetItem()
            ProsesGetDef()
            ProsesGetGroup()

            btnExcel.Visible = sttToExcel
            'visible progress bar
            PB.Minimum = 0
            ' The progress bar counts data rows; EndPage advances it to Row_Number at the end of
            ' each page.
            PB.Maximum = _reportData.Rows.Count
        Else
            MsgBox("Template Laporan : " & _templatePath & " tidak tersedia", MsgBoxStyle.Information, StringTable.GetString90())
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Builds the result document from scratch: resets group and variable state, lays out every
    ''' data row into pages, resolves page-of-total placeholders, and installs a new preview control
    ''' over the new PrintDocument. Shown calls it, and page setup calls it again.
    ''' </summary>
    Private Sub ProsesXML()
        Dim iGrd, iG As Integer
        Dim NewOuterXML As String
        Dim iPageHeight As Integer
        ' The page's vertical extent is the paper height in portrait and the paper width in
        ' landscape. For example, width 827, height 1169 and bottomMargin 50 give a pageBottom of
        ' 1119 in portrait and 777 in landscape.
        If _landscape Then
            iPageHeight = _paperWidth
        Else
            iPageHeight = _paperHeight
        End If
        pageBottom = iPageHeight - bottomMargin

        ' Clearing lastGroupValue makes the first row open every group, because a string's
        ' CompareTo against Nothing never returns 0.
        For iGrd = 1 To iGridDef
            arGridDef(iGrd).lastGroupValue = Nothing
            arGridDef(iGrd).needsHeader = True
        Next

        ' Variables restart from their raw template values on each build, with the backups
        ' matched, so a rebuild does not carry totals over from the previous one.
        If Not IsNothing(arGetVariable) Then
            For iGrd = 0 To arGetVariable.Length - 1
                arGetVariable(iGrd).variableValue = arGetVariable(iGrd).variableRawValue
                arGetVariable(iGrd).variableBackup = arGetVariable(iGrd).variableRawValue
            Next
        End If

        'Create Result XML Preview Control
        oDoc = New PrintDocument
        ' The document carries the paper size and orientation used for both preview and print. The
        ' measurement graphics below come from its printer settings, so text is measured for that
        ' printer.
        oDoc.DefaultPageSettings.PaperSize = New PaperSize(_paperName, _paperWidth, _paperHeight)
        oDoc.DefaultPageSettings.Landscape = _landscape
        If cGraph IsNot Nothing Then cGraph.Dispose()
        cGraph = oDoc.PrinterSettings.CreateMeasurementGraphics()
        cGraph.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        cGraph.SmoothingMode = SmoothingMode.None
        cGraph.InterpolationMode = InterpolationMode.NearestNeighbor
        cGraph.CompositingQuality = CompositingQuality.Default

        oXML_Result = New XmlDocument
        ' Root element of the result. Paper name, width, height, orientation and the Excel flag
        ' are written as attributes, with the flags as 0 or 1.
        oXML_Result.LoadXml(StringTable.GetString458() & _paperName & """ paperWidth=""" & _paperWidth.ToString & """ paperHeight=""" & _paperHeight.ToString & """ pageLandscape=""" & Math.Abs(CInt(_landscape)).ToString & StringTable.GetString462() & Math.Abs(CInt(sttToExcel)).ToString & StringTable.GetString463())

        oXML_ResultNav = oXML_Result.DocumentElement.CreateNavigator
        ' Under the result's item-definition child, which has the same element name ProsesGetItem
        ' reads from the template, each item style is written as one element. Colours are written
        ' as A, R, G and B joined by the StringTable.GetString306 separator. Draw_Text_to_Graphic
        ' looks styles up in arItemDef, not here.
        If oXML_ResultNav.MoveToChild(StringTable.GetString464(), "") Then
            For iGrd = 0 To arItemDef.Length - 1
                Me.newElementXml = StringTable.GetString465() & arItemDef(iGrd).itemName & StringTable.GetString466() & arItemDef(iGrd).itemFormat & StringTable.GetString467() & arItemDef(iGrd).itemAlignment & StringTable.GetString468() & arItemDef(iGrd).itemText & StringTable.GetString469() & arItemDef(iGrd).displayText & StringTable.GetString470() & arItemDef(iGrd).fontFamilyName & StringTable.GetString471() & arItemDef(iGrd).fontPointSize.ToString & _
                    StringTable.GetString472() & Math.Abs(CInt(arItemDef(iGrd).isBold)).ToString & StringTable.GetString473() & Math.Abs(CInt(arItemDef(iGrd).isItalic)).ToString & StringTable.GetString474() & Math.Abs(CInt(arItemDef(iGrd).isUnderline)).ToString & _
                    StringTable.GetString475() & arItemDef(iGrd).foreColor.A.ToString & StringTable.GetString306() & arItemDef(iGrd).foreColor.R.ToString & StringTable.GetString306() & arItemDef(iGrd).foreColor.G.ToString & StringTable.GetString306() & arItemDef(iGrd).foreColor.B.ToString & _
                    StringTable.GetString476() & arItemDef(iGrd).backColor.A.ToString & StringTable.GetString306() & arItemDef(iGrd).backColor.R.ToString & StringTable.GetString306() & arItemDef(iGrd).backColor.G.ToString & StringTable.GetString306() & arItemDef(iGrd).backColor.B.ToString & _
                    StringTable.GetString477() & arItemDef(iGrd).borderColor.A.ToString & StringTable.GetString306() & arItemDef(iGrd).borderColor.R.ToString & StringTable.GetString306() & arItemDef(iGrd).borderColor.G.ToString & StringTable.GetString306() & arItemDef(iGrd).borderColor.B.ToString & _
                    StringTable.GetString478() & arItemDef(iGrd).itemX.ToString & StringTable.GetString479() & arItemDef(iGrd).itemY.ToString & StringTable.GetString480() & arItemDef(iGrd).itemWidth.ToString & StringTable.GetString481() & arItemDef(iGrd).itemHeight.ToString & StringTable.GetString482()
                oXML_ResultNav.AppendChild(newElementXml)
            Next

            ' Returns to the root so that NewPage appends the pages as its children.
            oXML_ResultNav.MoveToParent()
        End If

        ' Shows and paints the progress panel before the long layout loop; the DoEvents call in
        ' EndPage keeps it updating.
        Panel1.Visible = True
        PB.Value = 0
        Panel1.Refresh()

        Row_Number = 0 'reset jumlah baris
        lastpagenumber = 1
        PrintDetail_Page_Number = 0

        ' NewPage opens page 1 with its header section. AddTitle then places the title once, on
        ' page 1 only, below that header.
        NewPage()
        AddTitle()

        ' Main layout loop, one data row per pass. Group breaks are found from the outermost group
        ' inward, closing footers and opening headers; then the row's detail is laid out.
        While Row_Number < _reportData.Rows.Count
            For iGrd = 1 To iGridDef
                ' A group breaks when its column's text differs from the last value seen.
                ' String.CompareTo is not affected by Option Compare Text, so a change of letter
                ' case alone starts a new group.
                If _reportData.Rows(Row_Number).Item(arGridDef(iGrd).groupColumn).ToString.CompareTo(arGridDef(iGrd).lastGroupValue) <> 0 Then
                    ' Footers close from the innermost group back to the breaking one, and only
                    ' for groups whose header has been printed. printFooter also clears each inner
                    ' group, so the inner groups reopen below. With groups Region (1) and City
                    ' (2), a new Region prints City's footer, Region's footer, Region's header,
                    ' and then City's header on the next pass over iGrd.
                    For iG = iGridDef To iGrd Step -1
                        If Not arGridDef(iG).needsHeader Then
                            printFooter(iG)
                        End If
                    Next

                    arGridDef(iGrd).lastGroupValue = _reportData.Rows(Row_Number).Item(arGridDef(iGrd).groupColumn).ToString
                    ' needsHeader is False only after a header has run, so a group already opened
                    ' in this row is not opened twice.
                    If arGridDef(iGrd).needsHeader Then
                        printHeaderG(iGrd)
                    End If
                End If
            Next iGrd
            ' Row_Number advances only after the detail, so everything laid out in this pass,
            ' including a page-closing section triggered by a break, reads the current row or
            ' steps back from it.
            AddDetail()
            Row_Number += 1
        End While

        ' With no rows the loop never opened a group, so there are no footers to close.
        If _reportData.Rows.Count > 0 Then
            For iGrd = iGridDef To 1 Step -1
                printFooter(iGrd)
            Next iGrd
        End If

        ' The summary section is optional; when present it follows the last footer and may itself
        ' force a page break.
        If FindElement(StringTable.GetString483()) Then
            AddSummary()
        End If

        ' Closes the last page with its closing section; the page count is final only after this.
        EndPage()

        ' TotalPages sets the page box range and the print dialog bounds.
        TotalPages = PrintDetail_Page_Number
        lblNum_Pages.Text = "dari " & TotalPages.ToString()
        txtCurrent_Page.Minimum = 1
        txtCurrent_Page.Maximum = TotalPages
        txtCurrent_Page.Value = 1

        'Ganti nomor halaman
        If True_Grouping Then
            ' Second pass over the finished pages, treating each element from the first child
            ' named by StringTable.GetString485 onward as one page. In each text element whose
            ' marker attribute holds the StringTable.GetString488 value written by CreateField,
            ' the placeholder in its outer XML is replaced by the page number and total, both
            ' formatted with StringTable.GetString491. lastpagenumber counts the pages here,
            ' increasing once per sibling visited.
            oXML_ResultNav.MoveToChild(StringTable.GetString485(), "")
            lastpagenumber = 0
            Do
                lastpagenumber += 1
                oXML_ResultNav.MoveToFirstChild()
                Do
                    If oXML_ResultNav.Name = StringTable.GetString486() Then
                        oXML_ResultNav.MoveToFirstAttribute()
                        Do
                            If oXML_ResultNav.Name = StringTable.GetString487() AndAlso oXML_ResultNav.Value = StringTable.GetString488() Then
                                oXML_ResultNav.MoveToParent()
                                NewOuterXML = Replace(oXML_ResultNav.OuterXml, StringTable.GetString489(), StringTable.GetString490() & Format(lastpagenumber, StringTable.GetString491()) & StringTable.GetString492() & Format(TotalPages, StringTable.GetString491()) & StringTable.GetString493())
                                oXML_ResultNav.OuterXml = NewOuterXML
                                oXML_ResultNav.MoveToFirstAttribute()
                            End If
                        Loop While oXML_ResultNav.MoveToNextAttribute

                        oXML_ResultNav.MoveToParent()
                    End If
                Loop While oXML_ResultNav.MoveToNext

                oXML_ResultNav.MoveToParent()

            Loop While oXML_ResultNav.MoveToNext
            oXML_ResultNav.MoveToParent()
        End If

        ' Reset to the page shown first, so a current-page print made before any navigation prints
        ' page 1.
        lastpagenumber = 1

        Panel1.Visible = False
        ' A new preview control replaces the old one on every build; it renders only once Document
        ' is assigned at the end.
        PPC = New PrintPreviewControl
        PPC.Dock = DockStyle.Fill
        Preview_Panel.Controls.Add(PPC)

        ' Setting -1 first makes the index change fire even when 3 was already selected, so the
        ' new control starts at 100% zoom.
        cboZoom.SelectedIndex = -1
        cboZoom.SelectedIndex = 3

        ' Assigning the document makes the control run BeginPrint, PrintPage and EndPrint to
        ' render the preview pages.
        PPC.Document = oDoc
    End Sub

    ''' <summary>
    ''' Opens the next page element in the result and moves the result navigator into it. It resets
    ''' the column strip and places the section named by StringTable.GetString498, if the template
    ''' has one, at y 0; content then starts at topMargin + headerHeight.
    ''' </summary>
    Private Sub NewPage()
        iColumnPage = 0
        col_HorizontalTemp = 0
        currentTop = 0
        PrintDetail_Page_Number += 1
        ' The page element's name is StringTable.GetString497 followed by the page number, which
        ' is how the next line and BeginPrint find it.
        oXML_ResultNav.AppendChild(StringTable.GetString494() & PrintDetail_Page_Number.ToString & StringTable.GetString495() & PrintDetail_Page_Number.ToString & StringTable.GetString496())
        oXML_ResultNav.MoveToChild(StringTable.GetString497() & PrintDetail_Page_Number.ToString, "")
        If FindElement(StringTable.GetString498()) Then
            CreateSection(0)
            oXML_ResultNav.AppendChild(newElementXml)
        End If
        ' Content starts below the reserved header height whether or not a header section exists.
        currentTop = topMargin + headerHeight
    End Sub

    ''' <summary>
    ''' Closes the current page. It updates the progress bar, lays out the section named by
    ''' StringTable.GetString499 at pageBottom, and moves the result navigator back to the root so
    ''' NewPage can append the next page.
    ''' </summary>
    Private Sub EndPage()
        If Row_Number > 0 Then
            PB.Value = Row_Number
        End If
        ' DoEvents lets the progress bar repaint during the otherwise blocking layout.
        Application.DoEvents()
        ' The closing section always starts at x offset 0, whichever column strip was being
        ' filled.
        If FindElement(StringTable.GetString499()) Then
            col_HorizontalTemp = 0
            ' Steps back one row while laying this section out, so its fields read the last row
            ' placed on this page. A break during row 8's detail shows row 7; the final EndPage
            ' after the loop shows the last row.
            Row_Number -= 1
            CreateSection(pageBottom)
            oXML_ResultNav.AppendChild(newElementXml)
            Row_Number += 1
        End If
        oXML_ResultNav.MoveToParent()
    End Sub

    ''' <summary>
    ''' Lays out group iGroup's header section before the first row of each new group value. It
    ''' marks the group as open even when the template has no header for it.
    ''' </summary>
    Private Sub printHeaderG(ByVal iGroup As Integer)
        If FindElement(StringTable.GetString500() & iGroup.ToString) Then
            ' Saves a snapshot of variable values before the section's assignments run, so
            ' CheckPageBreak can undo them if the section has to be laid out again on the next
            ' page or strip.
            BackupVariables()
            Dim iHeight As Integer = 0
            ' Header groups reserve a fixed groupHeight and only check that the current top is
            ' still on the page. The section is laid out after any break, so it needs no second
            ' pass.
            If arGridDef(iGroup).isHeaderGroup Then
                If CheckPageBreak(currentTop) Then
                    ' A break runs EndPage and NewPage, which move the template navigator, so the
                    ' header section is looked up again before CreateSection.
                    FindElement(StringTable.GetString500() & iGroup.ToString)
                End If
                CreateSection(currentTop)
                oXML_ResultNav.AppendChild(newElementXml)
                currentTop += arGridDef(iGroup).groupHeight
            Else
                ' Other groups are laid out first to learn their height, taking at least
                ' groupHeight. If that overflows the page, the section is laid out again at the
                ' new top, because the first output holds the old coordinates.
                iHeight = CreateSection(currentTop)
                If arGridDef(iGroup).groupHeight > iHeight Then
                    iHeight = arGridDef(iGroup).groupHeight
                End If
                If CheckPageBreak(currentTop + iHeight) Then
                    FindElement(StringTable.GetString500() & iGroup.ToString)
                    CreateSection(currentTop)
                End If
                oXML_ResultNav.AppendChild(newElementXml)
                currentTop += iHeight
            End If
        End If
        arGridDef(iGroup).needsHeader = False
    End Sub

    ''' <summary>
    ''' Closes group iGroup: lays out its footer, then clears the group so that the next row reopens
    ''' it.
    ''' </summary>
    Private Sub printFooter(ByVal iGroup As Integer)
        If FindElement(StringTable.GetString501() & iGroup.ToString) Then
            BackupVariables()
            Dim iHeight As Integer = 0
            ' Footers run when the next row already differs, or after the last row, so stepping
            ' Row_Number back makes them read the group's last row. Rows 0 to 9 end the loop at
            ' 10, and the footer reads row 9.
            Row_Number -= 1
            ' With repeatHeader the footer is anchored to the page bottom instead of placed at the
            ' current top. A break is taken first if currentTop plus groupWidth would pass the
            ' bottom.
            If arGridDef(iGroup).repeatHeader Then
                If CheckPageBreak(currentTop + arGridDef(iGroup).groupWidth) Then
                    FindElement(StringTable.GetString501() & iGroup.ToString)
                End If
                ' The footer starts at pageBottom - groupWidth - groupSpacing; with bottom 1100,
                ' width 40 and spacing 10, it starts at 1050.
                CreateSection(pageBottom - arGridDef(iGroup).groupWidth - arGridDef(iGroup).groupSpacing)
                oXML_ResultNav.AppendChild(newElementXml)
                ' currentTop is pushed past pageBottom (to 1150 in that example), so the next
                ' section's CheckPageBreak always moves to a new strip or page after this footer.
                currentTop = pageBottom + arGridDef(iGroup).groupWidth + arGridDef(iGroup).groupSpacing
            Else
                ' Otherwise the footer flows like a detail. Its height is the measured height or
                ' groupWidth, whichever is larger, and groupSpacing counts toward the break test.
                iHeight = CreateSection(currentTop)
                If arGridDef(iGroup).groupWidth > iHeight Then
                    iHeight = arGridDef(iGroup).groupWidth
                End If
                If CheckPageBreak(currentTop + iHeight + arGridDef(iGroup).groupSpacing) Then
                    FindElement(StringTable.GetString501() & iGroup.ToString)
                    CreateSection(currentTop)
                End If
                oXML_ResultNav.AppendChild(newElementXml)
                ' An optional second section for this group is placed at the footer's bottom edge;
                ' its height is not added to currentTop.
                If FindElement(StringTable.GetString502() & iGroup.ToString) Then
                    CreateSection(currentTop + iHeight)
                    oXML_ResultNav.AppendChild(newElementXml)
                End If
                ' For header groups the footer also pushes currentTop past the bottom, which
                ' forces the next content onto a new strip or page.
                If arGridDef(iGroup).isHeaderGroup Then
                    currentTop = pageBottom + arGridDef(iGroup).groupWidth
                Else
                    currentTop += iHeight + arGridDef(iGroup).groupSpacing
                End If
            End If
            Row_Number += 1
        End If
        ' Clearing the last value makes the next row's comparison differ, and needsHeader lets the
        ' header print again.
        arGridDef(iGroup).lastGroupValue = Nothing
        arGridDef(iGroup).needsHeader = True
    End Sub

    ''' <summary>
    ''' Places the title section once, below the header on page 1, with a height of at least
    ''' titleHeight; it never checks for a page break.
    ''' </summary>
    Private Sub AddTitle()
        If FindElement(StringTable.GetString503()) Then
            Dim iHeight As Integer = 0
            iHeight = CreateSection(currentTop)
            If titleHeight > iHeight Then
                iHeight = titleHeight
            End If
            oXML_ResultNav.AppendChild(newElementXml)
            currentTop += iHeight
        End If
    End Sub

    ''' <summary>
    ''' Lays out the summary section after all footers, reading the last row as a footer does, and
    ''' breaks first if it would pass the page bottom.
    ''' </summary>
    Private Sub AddSummary()
        Dim iHeight As Integer = 0
        If FindElement(StringTable.GetString483()) Then
            BackupVariables()
            ' Row_Number equals the row count here, so stepping back selects the last row.
            Row_Number -= 1
            iHeight = CreateSection(currentTop)
            If summaryHeight > iHeight Then
                iHeight = summaryHeight
            End If
            If CheckPageBreak(currentTop + iHeight) Then
                FindElement(StringTable.GetString483())
                CreateSection(currentTop)
            End If
            oXML_ResultNav.AppendChild(newElementXml)
            oXML_DefNav.MoveToNextNamespace()
            Row_Number += 1
        End If
    End Sub

    ''' <summary>
    ''' Lays out one detail section for the current row. Its height is the larger of the measured
    ''' height and detailHeight, and detailSpacing follows it. An overflow moves the row to the next
    ''' strip or page.
    ''' </summary>
    Private Sub AddDetail()
        If FindElement(StringTable.GetString504()) Then
            BackupVariables()
            Dim iHeight As Integer = 0
            iHeight = CreateSection(currentTop)
            If detailHeight > iHeight Then
                iHeight = detailHeight
            End If
            ' Example: currentTop 1000, height 80 and spacing 5 reach 1085 against a pageBottom of
            ' 1080, so a break is taken. With topMargin 50 and headerHeight 100, the detail is
            ' redone at 150 and currentTop ends at 235.
            If CheckPageBreak(currentTop + iHeight + detailSpacing) Then
                FindElement(StringTable.GetString504())
                CreateSection(currentTop)
            End If
            oXML_ResultNav.AppendChild(newElementXml)
            ' An optional companion section is placed at the detail's bottom edge; its height is
            ' not added to currentTop.
            If FindElement(StringTable.GetString505()) Then
                CreateSection(currentTop + iHeight)
                oXML_ResultNav.AppendChild(newElementXml)
            End If
            currentTop += iHeight + detailSpacing
        End If
    End Sub

    ''' <summary>
    ''' Evaluates one pipe-separated comparison, in the form operator|target|left|right, and assigns
    ''' the Boolean result to the target variable. Numeric parts become Decimal and all other parts
    ''' go through getVariable.
    ''' </summary>
    Private Sub AddHeader(ByVal _sStyle As String)
        Dim sbformatFont() As String = Split(_sStyle, "|")
        FindVariableValue(sbformatFont(1))
        Dim iassign As Integer
        Dim vArassign(sbformatFont.Length - 1) As Object 'penyimpanan assign

        ' Parts are read from index 1, so the target's current value also lands in vArassign(1)
        ' before being overwritten.
        For iassign = 1 To sbformatFont.Length - 1
            If IsNumeric(sbformatFont(iassign)) Then
                vArassign(iassign) = CDec(sbformatFont(iassign))
            Else
                vArassign(iassign) = getVariable(sbformatFont(iassign))
            End If
        Next

        Select Case sbformatFont(0)
            Case StringTable.GetString506()
                If CDec(vArassign(2)) = CDec(vArassign(3)) Then
                    vArassign(1) = True
                Else
                    vArassign(1) = False
                End If
            ' "eql" compares text. In "eql|flag|5|5", both 5s become Decimal, their text matches,
            ' and flag becomes True. The other operators convert both sides with CDec, so a
            ' non-numeric side throws.
            Case "eql"
                If vArassign(2).ToString = vArassign(3).ToString Then
                    vArassign(1) = True
                Else
                    vArassign(1) = False
                End If
            Case StringTable.GetString508()
                If CDec(vArassign(2)) <> CDec(vArassign(3)) Then
                    vArassign(1) = True
                Else
                    vArassign(1) = False
                End If
            Case StringTable.GetString509()
                If vArassign(2).ToString <> vArassign(3).ToString Then
                    vArassign(1) = True
                Else
                    vArassign(1) = False
                End If
            Case StringTable.GetString510()
                If CDec(vArassign(2)) < CDec(vArassign(3)) Then
                    vArassign(1) = True
                Else
                    vArassign(1) = False
                End If
            Case StringTable.GetString511()
                If CDec(vArassign(2)) > CDec(vArassign(3)) Then
                    vArassign(1) = True
                Else
                    vArassign(1) = False
                End If
        End Select

        Assign(sbformatFont(1), vArassign(1))
    End Sub

    ''' <summary>
    ''' Walks the child elements of the section the navigator is on and collects their result XML in
    ''' newElementXml, which the caller appends to the current page. The return value is the
    ''' tallest image or field. Lines and rectangles do not count toward it.
    ''' </summary>
    Private Function CreateSection(ByVal iTop As Integer) As Integer
        Dim arLocation() As String = {}
        Dim iMaxHeight As Integer = 0
        Dim iHeight As Integer = 0
        Dim imgX As Image
        Dim strm As MemoryStream
        Dim sBase64 As String
        Dim decZoom As Decimal
        newElementXml = ""
        ' The navigator must be on a section element. It steps to the first child, visits each
        ' sibling, and returns to the section before the function returns.
        oXML_DefNav.MoveToFirstChild()
        Do
            Select Case oXML_DefNav.Name
                ' Assignment children run their expression attribute through AssignVariable at
                ' this point in the walk, so they affect only the fields that follow them.
                Case StringTable.GetString512()
                    AssignVariable(oXML_DefNav.GetAttribute(StringTable.GetString513(), ""))
                Case StringTable.GetString514()
                ' Image child. Attributes are copied in document order. The section height comes
                ' from the image's pixels or from a height attribute, scaled by any zoom or ratio
                ' attributes met after it.
                Case StringTable.GetString515()
                    ' A zoom attribute met before the file attribute makes the file image be
                    ' resized on load; one met after it only scales the reported height.
                    decZoom = 1
                    newElementXml &= StringTable.GetString516()
                    oXML_DefNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_DefNav.Name
                            Case StringTable.GetString517()
                                newElementXml &= StringTable.GetString518() & oXML_DefNav.Value & StringTable.GetString519()
                            ' Image from a data column: the column must hold a byte array, which
                            ' is embedded as base64. An empty table or a DBNull writes the
                            ' StringTable.GetString521 fragment instead.
                            Case StringTable.GetString520()
                                If _reportData.Rows.Count = 0 Then
                                    newElementXml &= StringTable.GetString521()
                                ElseIf IsDBNull(_reportData.Rows(Row_Number).Item(oXML_DefNav.Value)) Then
                                    newElementXml &= StringTable.GetString521()
                                Else
                                    sBase64 = Convert.ToBase64String(CType(_reportData.Rows(Row_Number).Item(oXML_DefNav.Value), Byte()))
                                    newElementXml &= StringTable.GetString518() & sBase64 & StringTable.GetString519()
                                End If
                            Case StringTable.GetString522()
                                newElementXml &= StringTable.GetString518() & AppSettings.GetSettingValue(oXML_DefNav.Value, "").ToString & StringTable.GetString519()
                            ' An image from a file is re-encoded as JPEG and embedded as base64,
                            ' so the result document carries the pixels itself. Its pixel height
                            ' becomes the candidate section height.
                            Case StringTable.GetString15()
                                strm = New MemoryStream
                                If decZoom = 1 Then
                                    imgX = Image.FromFile(oXML_DefNav.Value)
                                Else
                                    Using fileImage As Image = Image.FromFile(oXML_DefNav.Value)
                                        imgX = ResizeImage(fileImage, decZoom)
                                    End Using
                                End If
                                imgX.Save(strm, Imaging.ImageFormat.Jpeg)
                                strm.Close()
                                sBase64 = Convert.ToBase64String(strm.ToArray)
                                newElementXml &= StringTable.GetString518() & sBase64 & StringTable.GetString519()
                                iHeight = imgX.Height
                                iHeight = imgX.Height
                                imgX.Dispose()
                                strm.Dispose()
                            Case StringTable.GetString523()
                                arLocation = Split(oXML_DefNav.Value, StringTable.GetString306())
                                ' Location parts are template coordinates; adding the strip offset
                                ' and iTop places them on the page. Parts 10 and 20, at strip
                                ' offset 250 and iTop 300, become 260 and 320.
                                newElementXml &= StringTable.GetString524() & (CInt(arLocation(0)) + col_HorizontalTemp).ToString & StringTable.GetString306() & (CInt(arLocation(1)) + iTop).ToString & StringTable.GetString519()
                            Case StringTable.GetString525()
                                newElementXml &= StringTable.GetString526() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString527()
                                newElementXml &= StringTable.GetString528() & oXML_DefNav.Value & StringTable.GetString519()
                                ' An explicit height attribute replaces the image's pixel height.
                                iHeight = oXML_DefNav.ValueAsInt
                            Case StringTable.GetString529()
                                newElementXml &= StringTable.GetString530() & oXML_DefNav.Value & StringTable.GetString519()
                                ' Zoom scales the height found so far: a height of 100 with zoom
                                ' 0.5 reports 50.
                                decZoom = CDec(oXML_DefNav.Value)
                                iHeight = CInt(iHeight * decZoom)
                            Case StringTable.GetString531()
                                newElementXml &= StringTable.GetString532() & oXML_DefNav.Value & StringTable.GetString519()
                                ' This ratio attribute also multiplies the height found so far, as
                                ' a Double.
                                iHeight = CInt(iHeight * oXML_DefNav.ValueAsDouble)
                        End Select
                    Loop While oXML_DefNav.MoveToNextAttribute
                    oXML_DefNav.MoveToParent()
                    newElementXml &= StringTable.GetString533()
                    ' Only images and fields feed the section height; the shapes below add XML but
                    ' do not change it.
                    If iHeight > iMaxHeight Then
                        iMaxHeight = iHeight
                    End If
                ' CreateField appends a field's XML to newElementXml itself and returns the
                ' field's bottom relative to the section top.
                Case StringTable.GetString534()
                    iHeight = CreateField(iTop)
                    If iHeight > iMaxHeight Then
                        iMaxHeight = iHeight
                    End If
                    ' CreateField leaves the navigator on an attribute; this returns it to the
                    ' field element so that MoveToNext continues among the siblings.
                    oXML_DefNav.MoveToParent()
                ' Line child: four location parts, with the x parts shifted by the strip offset
                ' and the y parts by iTop.
                Case StringTable.GetString535()
                    newElementXml &= StringTable.GetString536()
                    oXML_DefNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_DefNav.Name
                            Case StringTable.GetString537()
                                newElementXml &= StringTable.GetString538() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString539()
                                newElementXml &= StringTable.GetString540() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString541()
                                newElementXml &= StringTable.GetString530() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString523()
                                arLocation = Split(oXML_DefNav.Value, StringTable.GetString306())
                                newElementXml &= StringTable.GetString542() & (CInt(arLocation(0)) + col_HorizontalTemp).ToString & StringTable.GetString306() & (CInt(arLocation(1)) + iTop).ToString & StringTable.GetString306() & (CInt(arLocation(2)) + col_HorizontalTemp).ToString & StringTable.GetString306() & (CInt(arLocation(3)) + iTop).ToString & StringTable.GetString519()
                        End Select
                    Loop While oXML_DefNav.MoveToNextAttribute
                    oXML_DefNav.MoveToParent()
                    newElementXml &= StringTable.GetString533()
                ' These two shape children copy their attributes and shift their two-part location
                ' the same way. StringTable.GetString543 and StringTable.GetString547 differ only
                ' in which extra attributes are copied.
                Case StringTable.GetString543()
                    newElementXml &= StringTable.GetString544()
                    oXML_DefNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_DefNav.Name
                            Case StringTable.GetString537()
                                newElementXml &= StringTable.GetString538() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString545()
                                newElementXml &= StringTable.GetString546() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString539()
                                newElementXml &= StringTable.GetString540() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString523()
                                arLocation = Split(oXML_DefNav.Value, StringTable.GetString306())
                                newElementXml &= StringTable.GetString542() & (CInt(arLocation(0)) + col_HorizontalTemp).ToString & StringTable.GetString306() & (CInt(arLocation(1)) + iTop).ToString & StringTable.GetString519()
                            Case StringTable.GetString525()
                                newElementXml &= StringTable.GetString526() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString527()
                                newElementXml &= StringTable.GetString528() & oXML_DefNav.Value & StringTable.GetString519()
                        End Select
                    Loop While oXML_DefNav.MoveToNextAttribute
                    oXML_DefNav.MoveToParent()
                    newElementXml &= StringTable.GetString533()
                Case StringTable.GetString547()
                    newElementXml &= StringTable.GetString548()
                    oXML_DefNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_DefNav.Name
                            Case StringTable.GetString537()
                                newElementXml &= StringTable.GetString538() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString539()
                                newElementXml &= StringTable.GetString540() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString549()
                                newElementXml &= StringTable.GetString550() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString523()
                                arLocation = Split(oXML_DefNav.Value, StringTable.GetString306())
                                newElementXml &= StringTable.GetString542() & (CInt(arLocation(0)) + col_HorizontalTemp).ToString & StringTable.GetString306() & (CInt(arLocation(1)) + iTop).ToString & StringTable.GetString519()
                            Case StringTable.GetString525()
                                newElementXml &= StringTable.GetString526() & oXML_DefNav.Value & StringTable.GetString519()
                            Case StringTable.GetString527()
                                newElementXml &= StringTable.GetString528() & oXML_DefNav.Value & StringTable.GetString519()
                        End Select
                    Loop While oXML_DefNav.MoveToNextAttribute
                    oXML_DefNav.MoveToParent()
                    newElementXml &= StringTable.GetString533()
            End Select
        Loop While oXML_DefNav.MoveToNext
        oXML_DefNav.MoveToParent()
        ' Returns the tallest image or field bottom, or 0 when the section has none. Callers take
        ' the larger of this and their configured height.
        CreateSection = iMaxHeight
    End Function

    ''' <summary>
    ''' Returns a new 24-bit RGB bitmap scaled by decZoom on both axes, keeping the source
    ''' resolution; the caller disposes both images. A 400 × 300 image at 0.5 gives 200 × 150.
    ''' </summary>
    Private Function ResizeImage(ByVal imgSource As Image, ByVal decZoom As Decimal) As Image
        Dim iSourceWidth As Integer = imgSource.Width
        Dim iSourceHeight As Integer = imgSource.Height
        Dim iWidth As Integer = CInt(iSourceWidth * decZoom)
        Dim iHeight As Integer = CInt(iSourceHeight * decZoom)
        ' Format24bppRgb has no alpha channel, so the result holds no transparency.
        Dim bmpResult As New Bitmap(iWidth, iHeight, Imaging.PixelFormat.Format24bppRgb)
        bmpResult.SetResolution(imgSource.HorizontalResolution, imgSource.VerticalResolution)
        Dim grpResult As Graphics = Graphics.FromImage(bmpResult)
        grpResult.InterpolationMode = InterpolationMode.HighQualityBicubic
        grpResult.DrawImage(imgSource, New Rectangle(0, 0, iWidth, iHeight), New Rectangle(0, 0, iSourceWidth, iSourceHeight), GraphicsUnit.Pixel)
        grpResult.Dispose()
        Return bmpResult
    End Function

    ''' <summary>
    ''' Converts a raw value into two forms. The return value is what the result XML stores, and
    ''' sDisplay is the formatted text that CreateField measures. Draw_Text_to_Graphic later turns
    ''' the stored form back into display text.
    ''' </summary>
    Private Function FormatValue(ByVal sType As String, ByVal sValue As String, ByVal sFormat As String, ByRef sDisplay As String) As String
        Dim sResult As String = ""
        sDisplay = ""
        Select Case sType
            Case StringTable.GetString551()
                ' Numeric type: an empty value yields two empty strings. Otherwise the stored form
                ' uses the fixed format StringTable.GetString552 with one separator replaced,
                ' which Draw_Text_to_Graphic reads back through ValueAsDouble, while sDisplay
                ' applies the template's format.
                If sValue <> "" Then
                    sResult = Replace(Format(CDec(sValue), StringTable.GetString552()), StringTable.GetString306(), StringTable.GetString553())
                    sDisplay = Format(CDec(sValue), sFormat)
                End If
            Case StringTable.GetString554()
                ' Date type: stored as an OLE Automation date number in the invariant culture,
                ' which Draw_Text_to_Graphic converts back with DateTime.FromOADate. CDate throws
                ' on empty or unparsable text.
                sResult = CDate(sValue).ToOADate().ToString(Globalization.CultureInfo.InvariantCulture)
                sDisplay = Format(CDate(sValue), sFormat)
            Case Else
                ' Any other type replaces three substrings in the raw text and displays the same
                ' text it stores.
                sResult = Replace(Replace(Replace(sValue, StringTable.GetString555(), StringTable.GetString556()), StringTable.GetString557(), StringTable.GetString558()), StringTable.GetString493(), StringTable.GetString559())
                sDisplay = sResult
        End Select
        Return sResult
    End Function

    ''' <summary>
    ''' Turns one field element's attributes, in attribute order, into a result text element. Style
    ''' and value attributes set state that later attributes use, and the height attribute measures
    ''' the display text with the font chosen so far. The element is appended only when its height
    ''' is positive.
    ''' </summary>
    Private Function CreateField(ByVal iTop As Integer) As Integer
        Dim vFontStyle As FontStyle
        Dim bBold As Byte = 0
        Dim bItalic As Byte = 0
        Dim bUnderline As Byte = 0
        Dim iLeft As Integer
        Dim iWidth As Integer
        Dim iFieldTop As Integer
        Dim iFieldY As Integer
        Dim iFieldHeight As Integer
        Dim sFormat As String = ""
        Dim sType As String = ""
        Dim arValue() As String
        Dim iValue As Integer
        Dim sValue As String
        Dim bValue As Boolean
        ' Placeholder font, disposed and replaced when the height attribute is reached.
        Dim fntField As New Font(StringTable.GetString560(), 10.0F, FontStyle.Regular, GraphicsUnit.Point)
        Dim sResult As String = ""
        Dim sDisplay As String = ""
        Dim iIndex As Integer
        ' Accumulates this field's XML separately; it joins newElementXml only at the end.
        Dim sXml As String = StringTable.GetString561()
        oXML_DefNav.MoveToFirstAttribute()
        Do
            Select Case oXML_DefNav.Name
                ' Item style: copies the font, style bits, alignment, format text and value type
                ' from the named item. Bold, italic and underline use the FontStyle flag values 1,
                ' 2 and 4 so that they can be ORed together.
                Case StringTable.GetString541()
                    sXml = sXml & StringTable.GetString530() & oXML_DefNav.Value & StringTable.GetString519()
                    _groupSearch = oXML_DefNav.Value
                    iIndex = Array.FindIndex(arItemDef, AddressOf FindItem)
                    If iIndex <> -1 Then
                        fontName = arItemDef(iIndex).fontFamilyName
                        fontSize = arItemDef(iIndex).fontPointSize
                        If arItemDef(iIndex).isBold Then
                            bBold = 1
                        End If
                        If arItemDef(iIndex).isItalic Then
                            bItalic = 2
                        End If
                        If arItemDef(iIndex).isUnderline Then
                            bUnderline = 4
                        End If
                        Select Case arItemDef(iIndex).itemAlignment
                            Case StringTable.GetString562()
                                oStr.LineAlignment = StringAlignment.Far
                                oStr.Alignment = StringAlignment.Center
                            Case StringTable.GetString563()
                                oStr.LineAlignment = StringAlignment.Far
                                oStr.Alignment = StringAlignment.Near
                            Case StringTable.GetString564()
                                oStr.LineAlignment = StringAlignment.Far
                                oStr.Alignment = StringAlignment.Far
                            Case StringTable.GetString565()
                                oStr.LineAlignment = StringAlignment.Center
                                oStr.Alignment = StringAlignment.Center
                            Case StringTable.GetString566()
                                oStr.LineAlignment = StringAlignment.Center
                                oStr.Alignment = StringAlignment.Near
                            Case StringTable.GetString567()
                                oStr.LineAlignment = StringAlignment.Center
                                oStr.Alignment = StringAlignment.Far
                            Case StringTable.GetString568()
                                oStr.LineAlignment = StringAlignment.Near
                                oStr.Alignment = StringAlignment.Center
                            Case StringTable.GetString569()
                                oStr.LineAlignment = StringAlignment.Near
                                oStr.Alignment = StringAlignment.Near
                            Case StringTable.GetString570()
                                oStr.LineAlignment = StringAlignment.Near
                                oStr.Alignment = StringAlignment.Far
                        End Select
                        sFormat = arItemDef(iIndex).itemText
                        sType = arItemDef(iIndex).itemFormat
                    End If
                Case StringTable.GetString571()
                    sXml = sXml & StringTable.GetString550() & oXML_DefNav.Value & StringTable.GetString519()
                ' Explicit format text is looked up as an application setting first. When the
                ' lookup returns StringTable.GetString50, the attribute text itself is the format.
                Case StringTable.GetString572()
                    sFormat = AppSettings.GetSettingValue(oXML_DefNav.Value, "").ToString
                    If sFormat = StringTable.GetString50() Then
                        sFormat = oXML_DefNav.Value
                    End If
                    sXml = sXml & StringTable.GetString546() & sFormat & StringTable.GetString519()
                ' Format text taken from a data column of the current row; it is empty when the
                ' table has no rows.
                Case StringTable.GetString573()
                    If _reportData.Rows.Count = 0 Then
                        sFormat = ""
                    Else
                        sFormat = _reportData.Rows(Row_Number).Item(oXML_DefNav.Value).ToString
                    End If
                    sXml = sXml & StringTable.GetString546() & sFormat & StringTable.GetString519()
                Case StringTable.GetString574()
                    ' All three value sources (a literal, a variable and a data column) go through
                    ' FormatValue with the format and type set so far, which also fills sDisplay.
                    sResult = FormatValue(sType, oXML_DefNav.Value, sFormat, sDisplay)
                    sXml = sXml & StringTable.GetString575() & sResult & StringTable.GetString519()
                Case StringTable.GetString576()
                    sResult = FormatValue(sType, getVariable(oXML_DefNav.Value).ToString, sFormat, sDisplay)
                    sXml = sXml & StringTable.GetString575() & sResult & StringTable.GetString519()
                ' An empty table or a DBNull gives an empty stored value and leaves sDisplay
                ' untouched, so such a field may return 0.
                Case StringTable.GetString520()
                    If _reportData.Rows.Count = 0 Then
                        sResult = ""
                    ElseIf IsDBNull(_reportData.Rows(Row_Number).Item(oXML_DefNav.Value)) Then
                        sResult = ""
                    Else
                        sResult = FormatValue(sType, _reportData.Rows(Row_Number).Item(oXML_DefNav.Value).ToString, sFormat, sDisplay)
                    End If
                    sXml = sXml & StringTable.GetString575() & sResult & StringTable.GetString519()
                ' A setting-sourced value is escaped once more after FormatValue.
                Case StringTable.GetString522()
                    sResult = FormatValue(sType, AppSettings.GetSettingValue(oXML_DefNav.Value, "").ToString, sFormat, sDisplay)
                    sXml = sXml & StringTable.GetString575() & Replace(Replace(sResult, StringTable.GetString555(), StringTable.GetString556()), StringTable.GetString557(), StringTable.GetString558()) & StringTable.GetString519()
                ' Special values, chosen by the part before the first pipe.
                Case StringTable.GetString577()
                    arValue = Split(oXML_DefNav.Value, "|")
                    Select Case arValue(0)
                        ' Current page number, formatted with the field's format; sDisplay is not
                        ' set here.
                        Case StringTable.GetString578()
                            sResult = StringTable.GetString579() & Format(PrintDetail_Page_Number, sFormat)
                            sXml = sXml & StringTable.GetString575() & sResult & StringTable.GetString519()
                        ' Current date and time, passed through FormatValue as a date.
                        Case StringTable.GetString580()
                            sResult = FormatValue(StringTable.GetString554(), Now.ToString, sFormat, sDisplay)
                            sXml = sXml & StringTable.GetString575() & sResult & StringTable.GetString519()
                        ' Page-of-total: writes a placeholder and raises True_Grouping, so that
                        ' ProsesXML fills in the number and total after the last page exists.
                        Case StringTable.GetString581()
                            True_Grouping = True
                            sResult = StringTable.GetString488()
                            sXml &= StringTable.GetString582()
                    End Select
                ' For the font name, the size and the bold, italic and underline flags, a value
                ' containing a pipe takes its second part as a column name in the current row. A
                ' plain value is used literally, and an empty table falls back to a fixed default.
                ' The other pipe-valued attributes below follow the same pattern.
                Case StringTable.GetString583()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    ElseIf _reportData.Rows.Count = 0 Then
                        sValue = StringTable.GetString560()
                    Else
                        sValue = _reportData.Rows(Row_Number).Item(arValue(1)).ToString
                    End If
                    fontName = sValue
                    sXml = sXml & StringTable.GetString584() & fontName & StringTable.GetString519()
                Case StringTable.GetString585()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        iValue = oXML_DefNav.ValueAsInt
                    ElseIf _reportData.Rows.Count = 0 Then
                        iValue = 10
                    Else
                        iValue = CInt(_reportData.Rows(Row_Number).Item(arValue(1)))
                    End If
                    ' CByte limits sizes to 0 to 255; a larger value throws an overflow.
                    fontSize = CByte(iValue)
                    sXml = sXml & StringTable.GetString586() & fontSize.ToString & StringTable.GetString519()
                Case StringTable.GetString587()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        bValue = oXML_DefNav.ValueAsBoolean
                    ElseIf _reportData.Rows.Count = 0 Then
                        bValue = False
                    Else
                        bValue = CBool(_reportData.Rows(Row_Number).Item(arValue(1)))
                    End If
                    If bValue Then
                        bBold = 1
                    End If
                    sXml = sXml & StringTable.GetString588() & Math.Abs(CInt(bValue)).ToString & StringTable.GetString519()
                Case StringTable.GetString589()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        bValue = oXML_DefNav.ValueAsBoolean
                    ElseIf _reportData.Rows.Count = 0 Then
                        bValue = False
                    Else
                        bValue = CBool(_reportData.Rows(Row_Number).Item(arValue(1)))
                    End If
                    If bValue Then
                        bItalic = 2
                    End If
                    sXml = sXml & StringTable.GetString590() & Math.Abs(CInt(bValue)).ToString & StringTable.GetString519()
                Case StringTable.GetString591()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        bValue = oXML_DefNav.ValueAsBoolean
                    ElseIf _reportData.Rows.Count = 0 Then
                        bValue = False
                    Else
                        bValue = CBool(_reportData.Rows(Row_Number).Item(arValue(1)))
                    End If
                    If bValue Then
                        bUnderline = 4
                    End If
                    sXml = sXml & StringTable.GetString592() & Math.Abs(CInt(bValue)).ToString & StringTable.GetString519()
                Case StringTable.GetString593()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    ElseIf _reportData.Rows.Count = 0 Then
                        sValue = StringTable.GetString569()
                    Else
                        sValue = _reportData.Rows(Row_Number).Item(arValue(1)).ToString
                    End If
                    sXml = sXml & StringTable.GetString594() & sValue & StringTable.GetString519()
                Case StringTable.GetString595()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    ElseIf _reportData.Rows.Count = 0 Then
                        sValue = StringTable.GetString596()
                    Else
                        sValue = _reportData.Rows(Row_Number).Item(arValue(1)).ToString
                    End If
                    sXml = sXml & StringTable.GetString538() & sValue & StringTable.GetString519()
                ' Colour from a variable: the variable's formatted value is split on pipes, and
                ' four parts become A, R, G and B joined with the StringTable.GetString306
                ' separator. A value without pipes writes the attribute text, the variable name,
                ' as the colour.
                Case StringTable.GetString597()
                    arValue = Split(FormatValue(sType, getVariable(oXML_DefNav.Value).ToString, sFormat, sDisplay), "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    Else
                        sValue = arValue(0) & StringTable.GetString306() & arValue(1) & StringTable.GetString306() & arValue(2) & StringTable.GetString306() & arValue(3)
                    End If
                    sXml = sXml & StringTable.GetString538() & sValue & StringTable.GetString519()
                Case StringTable.GetString598()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    ElseIf _reportData.Rows.Count = 0 Then
                        sValue = StringTable.GetString596()
                    Else
                        sValue = _reportData.Rows(Row_Number).Item(arValue(1)).ToString
                    End If
                    sXml = sXml & StringTable.GetString599() & sValue & StringTable.GetString519()
                Case StringTable.GetString600()
                    arValue = Split(FormatValue(sType, getVariable(oXML_DefNav.Value).ToString, sFormat, sDisplay), "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    Else
                        sValue = arValue(0) & StringTable.GetString306() & arValue(1) & StringTable.GetString306() & arValue(2) & StringTable.GetString306() & arValue(3)
                    End If
                    sXml = sXml & StringTable.GetString599() & sValue & StringTable.GetString519()
                ' Left edge, shifted by the current strip offset.
                Case StringTable.GetString601()
                    iLeft = oXML_DefNav.ValueAsInt + col_HorizontalTemp
                    sXml = sXml & StringTable.GetString602() & iLeft.ToString & StringTable.GetString519()
                Case StringTable.GetString525()
                    iWidth = oXML_DefNav.ValueAsInt
                    sXml = sXml & StringTable.GetString526() & iWidth.ToString & StringTable.GetString519()
                ' Top is relative to the section: iTop is added, and iFieldY keeps the unshifted
                ' value for the height step.
                Case StringTable.GetString603()
                    iFieldY = oXML_DefNav.ValueAsInt
                    iFieldTop = iFieldY + iTop
                    sXml = sXml & StringTable.GetString604() & iFieldTop.ToString & StringTable.GetString519()
                ' Top taken from a variable and converted with CInt.
                Case StringTable.GetString605()
                    iFieldY = CInt(getVariable(oXML_DefNav.Value))
                    iFieldTop = iFieldY + iTop
                    sXml = sXml & StringTable.GetString604() & iFieldTop.ToString & StringTable.GetString519()
                ' Height: the display text is measured at the field width with a font built from
                ' the style bits, and the declared height (a literal, a column, or 20 for an empty
                ' table) is the minimum. With y 10, a measured 28 and a declared 20, the field is
                ' 28 high and CreateField returns its bottom, 38.
                Case StringTable.GetString527()
                    vFontStyle = CType(bBold Or bItalic Or bUnderline, FontStyle)
                    fntField.Dispose()
                    fntField = New Font(fontName, CSng(fontSize), vFontStyle, GraphicsUnit.Point)
                    ' Measures sDisplay, so value and format attributes must come before the
                    ' height attribute to be counted.
                    iFieldHeight = CInt(MeasureStringHeight(sDisplay, iWidth, fntField))
                    fntField.Dispose()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        iValue = oXML_DefNav.ValueAsInt
                    ElseIf _reportData.Rows.Count = 0 Then
                        iValue = 20
                    Else
                        iValue = CInt(_reportData.Rows(Row_Number).Item(arValue(1)))
                    End If
                    If iValue > iFieldHeight Then
                        iFieldHeight = iValue
                    End If
                    iFieldY = iFieldY + iFieldHeight
                    sXml = sXml & StringTable.GetString528() & iFieldHeight.ToString & StringTable.GetString519()
                Case StringTable.GetString606()
                    sXml = sXml & StringTable.GetString607() & oXML_DefNav.Value & StringTable.GetString519()
                Case StringTable.GetString608()
                    sXml = sXml & StringTable.GetString609() & oXML_DefNav.Value & StringTable.GetString519()
                Case StringTable.GetString610()
                    sXml = sXml & StringTable.GetString611() & oXML_DefNav.Value & StringTable.GetString519()
                Case StringTable.GetString612()
                    sXml = sXml & StringTable.GetString613() & oXML_DefNav.Value & StringTable.GetString519()
                Case StringTable.GetString614()
                    arValue = Split(oXML_DefNav.Value, "|")
                    If arValue.Length = 1 Then
                        sValue = oXML_DefNav.Value
                    ElseIf _reportData.Rows.Count = 0 Then
                        sValue = StringTable.GetString615()
                    Else
                        sValue = _reportData.Rows(Row_Number).Item(arValue(1)).ToString
                    End If
                    sXml = sXml & StringTable.GetString616() & sValue & StringTable.GetString519()
            End Select
        Loop While oXML_DefNav.MoveToNextAttribute
        sXml &= StringTable.GetString533()
        ' A field whose height stayed 0 adds nothing to the section.
        If iFieldHeight > 0 Then
            newElementXml &= sXml
        End If
        ' Only fields with display text report their bottom, so an empty field does not stretch
        ' the section.
        If sDisplay <> "" Then
            CreateField = iFieldY
        Else
            CreateField = 0
        End If
    End Function

    ''' <summary>
    ''' Measures the height of wrapped text at the given width, using the printer measurement
    ''' graphics and the shared StringFormat. cGraph must exist, so this works only after ProsesXML
    ''' has created it.
    ''' </summary>
    Public Function MeasureStringHeight(ByVal sText As String, ByVal iWidth As Integer, ByVal fnt As Font) As Single
        Dim szText As New SizeF(iWidth, CInt(fnt.GetHeight()))
        szText = cGraph.MeasureString(sText, fnt, iWidth, oStr)
        Return szText.Height
    End Function

    ''' <summary>
    ''' Moves the template navigator to the named child of the root's StringTable.GetString24
    ''' element and reports whether that child exists. On failure the navigator stays on the
    ''' StringTable.GetString24 element.
    ''' </summary>
    Private Function FindElement(ByVal sElement As String) As Boolean
        oXML_DefNav.MoveToRoot()
        oXML_DefNav.MoveToChild(StringTable.GetString24(), "")
        Return oXML_DefNav.MoveToChild(sElement, "")
    End Function

    ''' <summary>
    ''' Decides whether a section ending at iPosition fits. If it does not, it rolls variables back
    ''' and moves to the next column strip, or, after the last strip, ends the page and opens a new
    ''' one. The caller must then look its section up again and redo it at the new currentTop.
    ''' </summary>
    Private Function CheckPageBreak(ByVal iPosition As Integer) As Boolean
        If iPosition > pageBottom Then
            CheckPageBreak = True
            RestoreVariables()
            ' Example with Total_Detail_Page 2 and Max_Detail_Per_Page 250: the first break moves
            ' to strip 1 at x offset 250, the next to strip 2 at 500, and the third starts a new
            ' page at strip 0.
            If iColumnPage < Total_Detail_Page Then
                iColumnPage += 1
                col_HorizontalTemp = iColumnPage * Max_Detail_Per_Page
                currentTop = topMargin + headerHeight
            Else
                iColumnPage = 0
                col_HorizontalTemp = 0
                EndPage()
                NewPage()
            End If
        Else
            CheckPageBreak = False
        End If
    End Function

    ''' <summary>
    ''' Reads the PageSize element's attributes into the paper, margin and height fields.
    ''' Unrecognised attributes are ignored, and missing ones keep their initial values.
    ''' </summary>
    Private Sub ProsesGetSetting()
        'Proses Per-Element
        If FindElement("PageSize") Then
            oXML_DefNav.MoveToFirstAttribute()
            Do
                Dim tmPage() As String
                Select Case oXML_DefNav.Name
                    Case "papername"
                        _paperName = oXML_DefNav.Value
                    Case "paperwidth"
                        _paperWidth = oXML_DefNav.ValueAsInt
                    Case "paperheight"
                        _paperHeight = oXML_DefNav.ValueAsInt
                    Case "pagelandscape"
                        _landscape = oXML_DefNav.ValueAsBoolean
                    Case StringTable.GetString617()
                        sttToExcel = oXML_DefNav.ValueAsBoolean
                    Case StringTable.GetString618()
                        tmPage = Split(oXML_DefNav.Value, StringTable.GetString306())
                        ' The column-strip attribute has two parts: the number of strips per page,
                        ' stored minus one, and the x step. A first part of 3 and a second of 250
                        ' give Total_Detail_Page 2 and Max_Detail_Per_Page 250.
                        Total_Detail_Page = CInt(tmPage(0)) - 1
                        Max_Detail_Per_Page = CInt(tmPage(1))
                    Case StringTable.GetString619()
                        headerHeight = oXML_DefNav.ValueAsInt
                    Case StringTable.GetString620()
                        detailHeight = oXML_DefNav.ValueAsInt
                    Case StringTable.GetString621()
                        detailSpacing = oXML_DefNav.ValueAsInt
                    Case StringTable.GetString622()
                        topMargin = oXML_DefNav.ValueAsInt
                    Case StringTable.GetString623()
                        bottomMargin = oXML_DefNav.ValueAsInt
                    Case StringTable.GetString624()
                        titleHeight = oXML_DefNav.ValueAsInt
                    Case StringTable.GetString625()
                        summaryHeight = oXML_DefNav.ValueAsInt
                End Select
            Loop While oXML_DefNav.MoveToNextAttribute
            oXML_DefNav.MoveToParent()
        End If
    End Sub

    ''' <summary>
    ''' Reads each child of the item-definition element into arItemDef, growing the array by one per
    ''' child.
    ''' </summary>
    Private Sub ProsesGetItem()
        If FindElement(StringTable.GetString464()) Then
            oXML_DefNav.MoveToFirstChild()
            Do
                iItemDef += 1
                Dim arItemColor() As String
                Dim sText As String
                ReDim Preserve arItemDef(iItemDef)
                arItemDef(iItemDef) = New ReportItem
                oXML_DefNav.MoveToFirstAttribute()
                Do
                    Select Case oXML_DefNav.Name
                        Case StringTable.GetString626()
                            arItemDef(iItemDef).itemName = oXML_DefNav.Value
                        Case StringTable.GetString627()
                            arItemDef(iItemDef).itemFormat = oXML_DefNav.Value
                        Case StringTable.GetString593()
                            arItemDef(iItemDef).itemAlignment = oXML_DefNav.Value
                        Case StringTable.GetString572()
                            ' Format text is looked up as an application setting, and the
                            ' attribute text is kept when the lookup returns
                            ' StringTable.GetString50. It also becomes the display text unless a
                            ' later display attribute replaces it.
                            sText = AppSettings.GetSettingValue(oXML_DefNav.Value, "").ToString
                            If sText = StringTable.GetString50() Then
                                sText = oXML_DefNav.Value
                            End If
                            arItemDef(iItemDef).itemText = sText
                            arItemDef(iItemDef).displayText = sText
                        Case StringTable.GetString628()
                            arItemDef(iItemDef).displayText = oXML_DefNav.Value
                        Case StringTable.GetString583()
                            arItemDef(iItemDef).fontFamilyName = oXML_DefNav.Value
                        Case StringTable.GetString585()
                            arItemDef(iItemDef).fontPointSize = CByte(oXML_DefNav.Value)
                        Case StringTable.GetString587()
                            arItemDef(iItemDef).isBold = oXML_DefNav.ValueAsBoolean
                        Case StringTable.GetString589()
                            arItemDef(iItemDef).isItalic = oXML_DefNav.ValueAsBoolean
                        Case StringTable.GetString591()
                            arItemDef(iItemDef).isUnderline = oXML_DefNav.ValueAsBoolean
                        Case StringTable.GetString629()
                            ' Colours are four parts, A, R, G and B, split on the
                            ' StringTable.GetString306 separator; fewer parts throw.
                            arItemColor = Split(oXML_DefNav.Value, StringTable.GetString306())
                            arItemDef(iItemDef).foreColor = Color.FromArgb(CInt(arItemColor(0)), CInt(arItemColor(1)), CInt(arItemColor(2)), CInt(arItemColor(3)))
                        Case StringTable.GetString630()
                            arItemColor = Split(oXML_DefNav.Value, StringTable.GetString306())
                            arItemDef(iItemDef).backColor = Color.FromArgb(CInt(arItemColor(0)), CInt(arItemColor(1)), CInt(arItemColor(2)), CInt(arItemColor(3)))
                        Case StringTable.GetString606()
                            arItemColor = Split(oXML_DefNav.Value, StringTable.GetString306())
                            arItemDef(iItemDef).borderColor = Color.FromArgb(CInt(arItemColor(0)), CInt(arItemColor(1)), CInt(arItemColor(2)), CInt(arItemColor(3)))
                        Case StringTable.GetString612()
                            ' Stored as Short; CShort throws on non-numeric text or on values
                            ' outside -32768 to 32767.
                            arItemDef(iItemDef).itemX = CShort(oXML_DefNav.Value)
                        Case StringTable.GetString614()
                            arItemDef(iItemDef).itemY = CShort(oXML_DefNav.Value)
                        Case StringTable.GetString608()
                            arItemDef(iItemDef).itemWidth = CShort(oXML_DefNav.Value)
                        Case StringTable.GetString610()
                            arItemDef(iItemDef).itemHeight = CShort(oXML_DefNav.Value)
                    End Select
                Loop While oXML_DefNav.MoveToNextAttribute
                oXML_DefNav.MoveToParent()
            Loop While oXML_DefNav.MoveToNext
            oXML_DefNav.MoveToParent()
        End If
    End Sub

    ''' <summary>
    ''' Reads each group definition into arGridDef from index 1, in template order, which is also
    ''' the nesting order from outermost.
    ''' </summary>
    Private Sub ProsesGetGroup()
        If FindElement(StringTable.GetString631()) Then
            oXML_DefNav.MoveToFirstChild()
            Do
                iGridDef += 1
                ReDim Preserve arGridDef(iGridDef)
                arGridDef(iGridDef) = New RowGroup
                oXML_DefNav.MoveToFirstAttribute()
                Do
                    Select Case oXML_DefNav.Name
                        Case StringTable.GetString632()
                            arGridDef(iGridDef).groupColumn = oXML_DefNav.Value
                        Case StringTable.GetString633()
                            arGridDef(iGridDef).groupHeight = oXML_DefNav.ValueAsInt
                        Case StringTable.GetString634()
                            arGridDef(iGridDef).groupIndent = oXML_DefNav.ValueAsInt
                        Case StringTable.GetString635()
                            arGridDef(iGridDef).groupWidth = oXML_DefNav.ValueAsInt
                        Case StringTable.GetString636()
                            arGridDef(iGridDef).groupSpacing = oXML_DefNav.ValueAsInt
                        Case StringTable.GetString637()
                            arGridDef(iGridDef).groupPadding = oXML_DefNav.ValueAsInt
                        Case StringTable.GetString638()
                            arGridDef(iGridDef).repeatHeader = oXML_DefNav.ValueAsBoolean
                        Case StringTable.GetString639()
                            arGridDef(iGridDef).isHeaderGroup = oXML_DefNav.ValueAsBoolean
                    End Select
                Loop While oXML_DefNav.MoveToNextAttribute
                oXML_DefNav.MoveToParent()
            Loop While oXML_DefNav.MoveToNext
            oXML_DefNav.MoveToParent()
        End If
    End Sub

    ''' <summary>
    ''' Reads variable definitions into arGetVariable. Each source attribute is split on pipes, and
    ''' its first part chooses where the raw value comes from.
    ''' </summary>
    Private Sub ProsesGetDef()
        If FindElement(StringTable.GetString576()) Then
            oXML_DefNav.MoveToFirstChild()
            Do
                iArGetVariable += 1
                Dim arSource() As String
                ReDim Preserve arGetVariable(iArGetVariable)
                arGetVariable(iArGetVariable) = New ReportVariable
                oXML_DefNav.MoveToFirstAttribute()
                Do
                    Select Case oXML_DefNav.Name
                        Case StringTable.GetString626()
                            arGetVariable(iArGetVariable).variableName = oXML_DefNav.Value
                        Case StringTable.GetString627()
                            arGetVariable(iArGetVariable).variableType = oXML_DefNav.Value
                        Case StringTable.GetString640()
                            arSource = Split(oXML_DefNav.Value, "|")
                            Select Case arSource(0)
                                Case StringTable.GetString522()
                                    arGetVariable(iArGetVariable).variableRawValue = AppSettings.GetSettingValue(arSource(1), "")
                                Case StringTable.GetString520()
                                    ' Column sources read the row at Row_Number, which is 0 at
                                    ' load; an empty table leaves the value unset.
                                    If _reportData.Rows.Count > Row_Number Then arGetVariable(iArGetVariable).variableRawValue = _reportData.Rows(Row_Number).Item(arSource(1))
                                Case StringTable.GetString641()
                                    arGetVariable(iArGetVariable).variableRawValue = StringTable.GetString642()
                                ' Any other first part is itself the raw value, so a source of
                                ' just 0 starts the variable at the text 0.
                                Case Else
                                    arGetVariable(iArGetVariable).variableRawValue = arSource(0)
                            End Select
                    End Select
                Loop While oXML_DefNav.MoveToNextAttribute
                oXML_DefNav.MoveToParent()
            Loop While oXML_DefNav.MoveToNext
            oXML_DefNav.MoveToParent()
        End If
    End Sub

    ''' <summary>
    ''' Returns the declared type of the named variable, not its value. With duplicate names the
    ''' last one wins, and an unknown name gives an empty string.
    ''' </summary>
    Friend Function FindVariableValue(ByVal sName As String) As String
        Dim iVar As Integer
        Dim sResult As String = ""
        For iVar = 0 To arGetVariable.Length - 1
            If arGetVariable(iVar).variableName = sName Then
                sResult = arGetVariable(iVar).variableType
            End If
        Next
        Return sResult
    End Function

    ''' <summary>
    ''' Resolves a name to a value. A name starting with the six-character StringTable.GetString643
    ''' prefix reads a column of the current row. A declared variable is returned converted to its
    ''' type. Any other name is treated as a literal with its first and last characters stripped.
    ''' </summary>
    Private Function getVariable(ByVal sName As String) As Object
        Dim iVar As Integer
        Dim vResult As Object = 0
        If Microsoft.VisualBasic.Strings.Left(sName, 6) = StringTable.GetString643() Then
            If _reportData.Rows.Count > 0 Then
                ' The column name runs from character 7 up to the last character, which is
                ' dropped: a 14-character name yields characters 7 to 13. An empty table gives 0.
                vResult = _reportData.Rows(Row_Number).Item(Mid(sName, 7, Len(sName) - 7))
            End If
        Else
            Dim bFound As Boolean = False
            For iVar = 0 To arGetVariable.Length - 1
                If arGetVariable(iVar).variableName = sName Then
                    ' A declared type outside these four leaves the result at 0.
                    Select Case arGetVariable(iVar).variableType
                        Case StringTable.GetString644()
                            vResult = CBool(arGetVariable(iVar).variableValue)
                        Case StringTable.GetString551()
                            vResult = CDec(arGetVariable(iVar).variableValue)
                        Case StringTable.GetString645()
                            vResult = arGetVariable(iVar).variableValue.ToString
                        Case StringTable.GetString554()
                            vResult = CDate(arGetVariable(iVar).variableValue)
                    End Select
                    bFound = True
                    Exit For
                End If
            Next
            If Not bFound Then
                ' An undeclared name loses one character at each end, so a five-character name
                ' yields its middle three.
                vResult = Mid(sName, 2, Len(sName) - 2)
            End If
        End If
        Return vResult
    End Function

    ''' <summary>
    ''' Sets the first variable with this name; an unknown name is ignored.
    ''' </summary>
    Private Sub Assign(ByVal sName As String, ByVal vValue As Object)
        Dim iVar As Integer
        For iVar = 0 To arGetVariable.Length - 1
            If arGetVariable(iVar).variableName = sName Then
                arGetVariable(iVar).variableValue = vValue
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rolls each variable back to its last backup. CheckPageBreak calls this before a section is
    ''' laid out again, so its assignments are not applied twice: a running total of 100 that a row
    ''' raised to 120 goes back to 100 and reaches 120 again, not 140.
    ''' </summary>
    Private Sub RestoreVariables()
        If Not IsNothing(arGetVariable) Then
            Dim iVar As Integer
            For iVar = 0 To arGetVariable.Length - 1
                arGetVariable(iVar).variableValue = arGetVariable(iVar).variableBackup
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies current values into the backups. Each section method calls this before laying out, so
    ''' the backup holds the state from before that section.
    ''' </summary>
    Private Sub BackupVariables()
        If Not IsNothing(arGetVariable) Then
            Dim iVar As Integer
            For iVar = 0 To arGetVariable.Length - 1
                arGetVariable(iVar).variableBackup = arGetVariable(iVar).variableValue
            Next
        End If
    End Sub

    ''' <summary>
    ''' Evaluates one assignment expression, in the form operator|target|arguments..., and stores
    ''' the result in the target. Numeric parts become Decimal and other parts go through
    ''' getVariable. The target's current value is read into vArgs(1), and operators that never set
    ''' it leave it unchanged.
    ''' </summary>
    Private Sub AssignVariable(ByVal sExpression As String)
        Dim sType As String
        Dim arExpr() As String = Split(sExpression, "|")
        sType = FindVariableValue(arExpr(1))
        Dim arSplit() As String
        Dim iArg As Integer
        Dim vArgs(arExpr.Length - 1) As Object
        Dim vResult As Object
        For iArg = 1 To arExpr.Length - 1
            If IsNumeric(arExpr(iArg)) Then
                vArgs(iArg) = CDec(arExpr(iArg))
            Else
                vArgs(iArg) = getVariable(arExpr(iArg))
            End If
        Next
        Select Case arExpr(0)
            Case StringTable.GetString646()
                vArgs(1) = vArgs(2)
            Case StringTable.GetString647()
                ' Adds when the target is declared with the StringTable.GetString551 type and
                ' concatenates text otherwise. For that type, arguments total (100) and price (20)
                ' give 120.
                If sType = StringTable.GetString551() Then
                    vResult = vArgs(2)
                    For iArg = 3 To vArgs.Length - 1
                        vResult = CDecZ(vResult.ToString) + CDecZ(vArgs(iArg).ToString)
                    Next
                Else
                    vResult = vArgs(2)
                    For iArg = 3 To vArgs.Length - 1
                        vResult = vResult.ToString & vArgs(iArg).ToString
                    Next
                End If
                vArgs(1) = vResult
            ' Subtraction, multiplication and division fold left to right through CDecZ, which
            ' reads empty text as 0. Dividing by a zero Decimal throws DivideByZeroException.
            Case StringTable.GetString648()
                vResult = vArgs(2)
                For iArg = 3 To vArgs.Length - 1
                    vResult = CDecZ(vResult.ToString) - CDecZ(vArgs(iArg).ToString)
                Next
                vArgs(1) = vResult
            Case StringTable.GetString649()
                vResult = vArgs(2)
                For iArg = 3 To vArgs.Length - 1
                    vResult = CDecZ(vResult.ToString) * CDecZ(vArgs(iArg).ToString)
                Next
                vArgs(1) = vResult
            Case StringTable.GetString650()
                vResult = vArgs(2)
                For iArg = 3 To vArgs.Length - 1
                    vResult = CDecZ(vResult.ToString) / CDecZ(vArgs(iArg).ToString)
                Next
                vArgs(1) = vResult
            ' Formats the second argument using the third as the format string.
            Case StringTable.GetString572()
                vArgs(1) = Format(vArgs(2), vArgs(3).ToString)
            ' Application setting named by the second argument, with the target's current value as
            ' the default.
            Case StringTable.GetString522()
                vArgs(1) = AppSettings.GetSettingValue(vArgs(2).ToString, vArgs(1).ToString)
            ' Comparisons store True or False in the target: the numeric ones convert both sides
            ' with CDec, and "eql" and StringTable.GetString509 compare ToString results.
            Case StringTable.GetString506()
                If CDec(vArgs(2)) = CDec(vArgs(3)) Then
                    vArgs(1) = True
                Else
                    vArgs(1) = False
                End If
            Case "eql"
                If vArgs(2).ToString = vArgs(3).ToString Then
                    vArgs(1) = True
                Else
                    vArgs(1) = False
                End If
            Case StringTable.GetString508()
                If CDec(vArgs(2)) <> CDec(vArgs(3)) Then
                    vArgs(1) = True
                Else
                    vArgs(1) = False
                End If
            Case StringTable.GetString509()
                If vArgs(2).ToString <> vArgs(3).ToString Then
                    vArgs(1) = True
                Else
                    vArgs(1) = False
                End If
            Case StringTable.GetString651()
                If CDec(vArgs(2)) < CDec(vArgs(3)) Then
                    vArgs(1) = True
                Else
                    vArgs(1) = False
                End If
            Case StringTable.GetString652()
                If CDec(vArgs(2)) > CDec(vArgs(3)) Then
                    vArgs(1) = True
                Else
                    vArgs(1) = False
                End If
            ' Conditional: the third argument when the second is True, otherwise the fourth.
            Case StringTable.GetString653()
                If CBool(vArgs(2)) Then
                    vArgs(1) = vArgs(3)
                Else
                    vArgs(1) = vArgs(4)
                End If
            ' All-true and any-true over every argument from the second onward, stopping at the
            ' first value that decides the result.
            Case StringTable.GetString654()
                vArgs(1) = True
                For iArg = 2 To vArgs.Length - 1
                    If Not CBool(vArgs(iArg)) Then
                        vArgs(1) = False
                        Exit For
                    End If
                Next
            Case StringTable.GetString655()
                vArgs(1) = False
                For iArg = 2 To vArgs.Length - 1
                    If CBool(vArgs(iArg)) Then
                        vArgs(1) = True
                        Exit For
                    End If
                Next
            ' Lookup: the arguments after the key come in key, value pairs, and the value after
            ' the last matching key is stored. With key B and the pairs A,1 and B,2, the target
            ' becomes 2; no match leaves it unchanged.
            Case StringTable.GetString656()
                For iArg = 3 To vArgs.Length - 1
                    If vArgs(2).ToString = vArgs(iArg).ToString Then
                        vArgs(1) = vArgs(iArg + 1)
                    End If
                    ' Together with the loop's own step, this advances two places, from one key to
                    ' the next.
                    iArg += 1
                Next
            ' Split: splits the second argument on the third and stores the zero-based part named
            ' by the fourth, or empty text when there are too few parts. Splitting a-b-c on - at
            ' index 1 gives b.
            Case StringTable.GetString657()
                arSplit = Split(vArgs(2).ToString, vArgs(3).ToString)
                If arSplit.Length > CInt(vArgs(4)) Then
                    vArgs(1) = arSplit(CInt(vArgs(4)))
                Else
                    vArgs(1) = ""
                End If
        End Select
        Assign(arExpr(1), vArgs(1))
    End Sub

    ''' <summary>
    ''' Runs at the start of every print or preview render. It picks the first page from the print
    ''' range and moves the result navigator onto that page element.
    ''' </summary>
    Private Sub PageSetup_Aja(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles oDoc.BeginPrint
        Dim mpr As PrintRange
        mpr = oDoc.PrinterSettings.PrintRange
        Select Case mpr
            Case System.Drawing.Printing.PrintRange.CurrentPage
                ' A current-page print starts from the page shown in the page box.
                SetStartPage = lastpagenumber
            Case System.Drawing.Printing.PrintRange.AllPages
                SetStartPage = 1
            Case System.Drawing.Printing.PrintRange.SomePages
                SetStartPage = oDoc.PrinterSettings.FromPage
        End Select

        ' Relies on the navigator being at the result root. Page elements are named
        ' StringTable.GetString497 followed by their number, as NewPage creates them.
        oXML_ResultNav.MoveToChild(StringTable.GetString497() & SetStartPage.ToString, "")
    End Sub

    ''' <summary>
    ''' Returns the navigator from the page element to the root, undoing BeginPrint.
    ''' </summary>
    Private Sub PageSetup_Aja_END(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles oDoc.EndPrint
        oXML_ResultNav.MoveToParent()
    End Sub

    ''' <summary>
    ''' Draws the page the navigator is on, then decides whether to continue. A page range stops
    ''' after ToPage, an all-pages print stops when no sibling follows, and a current-page print
    ''' stops after one page.
    ''' </summary>
    Private Sub PrepareInvoicePage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles oDoc.PrintPage

        ' CreateArea itself walks all remaining siblings, so this loop body runs once per page.
        ' The navigator then climbs back to the page element before moving on.
        oXML_ResultNav.MoveToFirstChild()
        Do
            CreateArea(e)
        Loop While oXML_ResultNav.MoveToNext()
        oXML_ResultNav.MoveToParent()

        Dim sStartPage As PrintRange = oDoc.PrinterSettings.PrintRange
        Select Case sStartPage
            Case System.Drawing.Printing.PrintRange.SomePages
                ' Range 2 to 4: BeginPrint starts at page 2. After pages 2 and 3, SetStartPage is
                ' below 4, so printing continues; after page 4, HasMorePages keeps its default
                ' False.
                If SetStartPage < oDoc.PrinterSettings.ToPage Then
                    e.HasMorePages = oXML_ResultNav.MoveToNext
                End If

            Case System.Drawing.Printing.PrintRange.AllPages
                ' MoveToNext both reports whether another page exists and positions the navigator
                ' on it for the next PrintPage.
                e.HasMorePages = oXML_ResultNav.MoveToNext

            Case System.Drawing.Printing.PrintRange.CurrentPage
                e.HasMorePages = False
        End Select
        SetStartPage += 1
    End Sub

    'gambar bagian
    Private Sub CreateArea(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'PROSES CETAK
        Dim ImgX As Image = Nothing 'penyimpanan dalam format image
        Dim decRatio As Decimal = 0
        Dim imgByte() As Byte
        Dim imgArr() As String = {}
        Dim bStyle As Short
        Dim sx As Integer = 0
        Dim sy As Integer = 0
        Dim TableLine_Width As Single = 1
        Dim iRadius As Integer = 10
        Dim Bcolor As Color = Color.Black
        Dim BgColor As Color = Color.Transparent

        ' Draws each element from the navigator's position to the last sibling. The colour, width
        ' and size locals carry from one element to the next on the page unless the next element
        ' sets them. Every position has the printer margin subtracted.
        Do
            Select Case oXML_ResultNav.Name
                Case StringTable.GetString486()
                    Draw_Text_to_Graphic(e)
                ' Line: width and dash style reset to 1 and solid for each line; the style byte is
                ' cast to DashStyle, and the four location parts are the two end points.
                Case StringTable.GetString658()
                    bStyle = 0
                    TableLine_Width = 1
                    oXML_ResultNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_ResultNav.Name
                            Case StringTable.GetString659()
                                arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                                Bcolor = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                            Case StringTable.GetString497()
                                TableLine_Width = oXML_ResultNav.ValueAsInt
                            Case StringTable.GetString660()
                                bStyle = CByte(oXML_ResultNav.Value)
                            Case StringTable.GetString661()
                                imgArr = Split(oXML_ResultNav.Value, StringTable.GetString306())
                        End Select
                    Loop While oXML_ResultNav.MoveToNextAttribute
                    oXML_ResultNav.MoveToParent()
                    OnGambarLine(e, Bcolor, bStyle, CInt(imgArr(0)) - MarginX, CInt(imgArr(1)) - MarginY, CInt(imgArr(2)) - MarginX, CInt(imgArr(3)) - MarginY, TableLine_Width)
                ' Rectangle: filled with the background colour, transparent by default, then
                ' outlined with the border pen.
                Case StringTable.GetString662()
                    oXML_ResultNav.MoveToFirstAttribute()
                    Dim recImg As Rectangle
                    Do
                        Select Case oXML_ResultNav.Name
                            Case StringTable.GetString659()
                                arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                                Bcolor = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                            Case StringTable.GetString663()
                                arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                                BgColor = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                            Case StringTable.GetString497()
                                TableLine_Width = CSng(oXML_ResultNav.ValueAsDouble)
                            Case StringTable.GetString661()
                                imgArr = Split(oXML_ResultNav.Value, StringTable.GetString306())
                            Case StringTable.GetString664()
                                sx = oXML_ResultNav.ValueAsInt
                            Case StringTable.GetString665()
                                sy = oXML_ResultNav.ValueAsInt
                        End Select
                    Loop While oXML_ResultNav.MoveToNextAttribute
                    oXML_ResultNav.MoveToParent()

                    recImg = New Rectangle(CInt(imgArr(0)) - MarginX, CInt(imgArr(1)) - MarginY, sx, sy)
                    Using fillBrush As New SolidBrush(BgColor), outlinePen As New Pen(Bcolor, TableLine_Width)
                        e.Graphics.FillRectangle(fillBrush, recImg)
                        e.Graphics.DrawRectangle(outlinePen, recImg)
                    End Using
                ' Rounded rectangle, drawn by DrawRectangle with the radius attribute (default
                ' 10).
                Case StringTable.GetString666()
                    oXML_ResultNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_ResultNav.Name
                            Case StringTable.GetString659()
                                arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                                Bcolor = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                            Case StringTable.GetString497()
                                TableLine_Width = oXML_ResultNav.ValueAsInt
                            Case StringTable.GetString662()
                                iRadius = oXML_ResultNav.ValueAsInt
                            Case StringTable.GetString661()
                                imgArr = Split(oXML_ResultNav.Value, StringTable.GetString306())
                            Case StringTable.GetString664()
                                sx = oXML_ResultNav.ValueAsInt
                            Case StringTable.GetString665()
                                sy = oXML_ResultNav.ValueAsInt
                        End Select
                    Loop While oXML_ResultNav.MoveToNextAttribute
                    oXML_ResultNav.MoveToParent()
                    Using outlinePen As New Pen(Bcolor, TableLine_Width)
                        DrawRectangle(e, outlinePen, CInt(imgArr(0)) - MarginX, CInt(imgArr(1)) - MarginY, sx, sy, iRadius)
                    End Using
                ' Image: decoded from base64 and sized from its pixels unless width or height
                ' attributes follow. A ratio attribute scales whatever size is set when it is
                ' reached.
                Case StringTable.GetString667() 'tampilkan gambar
                    oXML_ResultNav.MoveToFirstAttribute()
                    Do
                        Select Case oXML_ResultNav.Name
                            Case StringTable.GetString668()
                                imgByte = Convert.FromBase64String(oXML_ResultNav.Value)
                                Dim strm As New MemoryStream(imgByte)
                                ImgX = Image.FromStream(strm)
                                strm.Dispose()
                                sx = ImgX.Width
                                sy = ImgX.Height
                            Case StringTable.GetString523()
                                imgArr = Split(oXML_ResultNav.Value, StringTable.GetString306())
                            Case StringTable.GetString664()
                                sx = oXML_ResultNav.ValueAsInt
                            Case StringTable.GetString665()
                                sy = oXML_ResultNav.ValueAsInt
                            ' A ratio of 0.5 on a 200 × 100 image draws it at 100 × 50.
                            Case StringTable.GetString669()
                                decRatio = CDec(oXML_ResultNav.ValueAsDouble)
                                sx = CInt(sx * decRatio)
                                sy = CInt(sy * decRatio)
                        End Select
                    Loop While oXML_ResultNav.MoveToNextAttribute
                    ' A zero or negative size skips drawing.
                    If sy > 0 And sx > 0 Then
                        e.Graphics.DrawImage(ImgX, CInt(imgArr(0)) - MarginX, CInt(imgArr(1)) - MarginY, sx, sy)
                    End If
                    If ImgX IsNot Nothing Then ImgX.Dispose()
                    oXML_ResultNav.MoveToParent()
            End Select
        Loop While oXML_ResultNav.MoveToNext
    End Sub

    ''' <summary>
    ''' Predicate for Array.FindIndex: matches the item whose name equals _groupSearch,
    ''' case-insensitively under Option Compare Text.
    ''' </summary>
    Private Function FindItem(ByVal item As ReportItem) As Boolean
        If item.itemName = _groupSearch Then
            FindItem = True
        Else
            FindItem = False
        End If
    End Function

#Region "Dengan Graphic Object"

    ''' <summary>
    ''' Draws one text element. It reads the attributes in order, with the item style supplying
    ''' defaults that later attributes override, then paints the background, the borders and the
    ''' text inside the box, rotated when the element asks for it.
    ''' </summary>
    Private Sub Draw_Text_to_Graphic(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim varFontBold As FontStyle
        Dim setFontStyleB As Byte = 0
        Dim setFontStyleI As Byte = 0
        Dim setFontStyleU As Byte = 0
        Dim varLeft As Integer
        Dim varTop As Integer
        Dim tmpLeft, tmpTop As Integer
        Dim varWidth As Integer
        Dim varHeight As Integer
        Dim varRotate As Integer = 0
        Dim sFont As New Font(StringTable.GetString101(), 10.0F, FontStyle.Regular, GraphicsUnit.Point)
        Dim strData As String = ""
        Dim pColor_Foreground As Color = Color.Black
        Dim pColor_Background As Color = Color.White
        Dim pColor_Border As Color = Color.Black
        ' Border dash styles for the top, bottom, left and right edges; -1 draws no border.
        Dim bLineRF_WD As Int16 = (-1)
        Dim bLineRV_WD As Int16 = (-1)
        Dim bLineRL_WD As Int16 = (-1)
        Dim bLineRC_WD As Int16 = (-1)
        Dim iIndex As Integer
        Dim sFormat As String = ""
        Dim sType As String = ""

        oXML_ResultNav.MoveToFirstAttribute()
        Do
            Select Case oXML_ResultNav.Name
                ' Item style: besides font and alignment it supplies the colours and the four
                ' border styles, so attributes after it override those values.
                Case StringTable.GetString660()
                    _groupSearch = oXML_ResultNav.Value
                    iIndex = Array.FindIndex(arItemDef, AddressOf FindItem)
                    If iIndex <> -1 Then
                        fontName = arItemDef(iIndex).fontFamilyName
                        fontSize = arItemDef(iIndex).fontPointSize
                        If arItemDef(iIndex).isBold Then
                            setFontStyleB = 1
                        End If
                        If arItemDef(iIndex).isItalic Then
                            setFontStyleI = 2
                        End If
                        If arItemDef(iIndex).isUnderline Then
                            setFontStyleU = 4
                        End If
                        Select Case arItemDef(iIndex).itemAlignment
                            Case StringTable.GetString562()
                                oStr.LineAlignment = StringAlignment.Far
                                oStr.Alignment = StringAlignment.Center
                            Case StringTable.GetString563()
                                oStr.LineAlignment = StringAlignment.Far
                                oStr.Alignment = StringAlignment.Near
                            Case StringTable.GetString564()
                                oStr.LineAlignment = StringAlignment.Far
                                oStr.Alignment = StringAlignment.Far
                            Case StringTable.GetString565()
                                oStr.LineAlignment = StringAlignment.Center
                                oStr.Alignment = StringAlignment.Center
                            Case StringTable.GetString566()
                                oStr.LineAlignment = StringAlignment.Center
                                oStr.Alignment = StringAlignment.Near
                            Case StringTable.GetString567()
                                oStr.LineAlignment = StringAlignment.Center
                                oStr.Alignment = StringAlignment.Far
                            Case StringTable.GetString568()
                                oStr.LineAlignment = StringAlignment.Near
                                oStr.Alignment = StringAlignment.Center
                            Case StringTable.GetString569()
                                oStr.LineAlignment = StringAlignment.Near
                                oStr.Alignment = StringAlignment.Near
                            Case StringTable.GetString570()
                                oStr.LineAlignment = StringAlignment.Near
                                oStr.Alignment = StringAlignment.Far
                        End Select
                        sFormat = arItemDef(iIndex).itemText
                        sType = arItemDef(iIndex).itemFormat
                        pColor_Foreground = arItemDef(iIndex).foreColor
                        pColor_Background = arItemDef(iIndex).backColor
                        pColor_Border = arItemDef(iIndex).borderColor
                        bLineRF_WD = arItemDef(iIndex).itemX
                        bLineRV_WD = arItemDef(iIndex).itemY
                        bLineRL_WD = arItemDef(iIndex).itemWidth
                        bLineRC_WD = arItemDef(iIndex).itemHeight
                    End If
                Case StringTable.GetString662()
                    varRotate = oXML_ResultNav.ValueAsInt
                Case StringTable.GetString663()
                    sFormat = oXML_ResultNav.Value
                ' Stored value: numbers are parsed with ValueAsDouble, and dates are read back
                ' from OLE Automation numbers, then both are formatted with the format text in
                ' effect. With no format, or an empty value, the text is drawn as stored.
                Case StringTable.GetString670()
                    If sFormat = "" Or oXML_ResultNav.Value = "" Then
                        strData = oXML_ResultNav.Value
                    Else
                        Select Case sType
                            Case StringTable.GetString551()
                                strData = Format(oXML_ResultNav.ValueAsDouble, sFormat)
                            Case StringTable.GetString554()
                                strData = Format(DateTime.FromOADate(oXML_ResultNav.ValueAsDouble), sFormat)
                            Case Else
                                strData = oXML_ResultNav.Value
                        End Select
                    End If
                Case StringTable.GetString671()
                    fontName = oXML_ResultNav.Value
                Case StringTable.GetString672()
                    fontSize = CByte(oXML_ResultNav.Value)
                Case StringTable.GetString673()
                    If oXML_ResultNav.ValueAsBoolean Then
                        setFontStyleB = 1
                    End If
                Case StringTable.GetString667()
                    If oXML_ResultNav.ValueAsBoolean Then
                        setFontStyleI = 2
                    End If
                Case StringTable.GetString674()
                    If oXML_ResultNav.ValueAsBoolean Then
                        setFontStyleU = 4
                    End If
                Case StringTable.GetString675()
                    Select Case oXML_ResultNav.Value
                        Case StringTable.GetString562()
                            oStr.LineAlignment = StringAlignment.Far
                            oStr.Alignment = StringAlignment.Center
                        Case StringTable.GetString563()
                            oStr.LineAlignment = StringAlignment.Far
                            oStr.Alignment = StringAlignment.Near
                        Case StringTable.GetString564()
                            oStr.LineAlignment = StringAlignment.Far
                            oStr.Alignment = StringAlignment.Far
                        Case StringTable.GetString565()
                            oStr.LineAlignment = StringAlignment.Center
                            oStr.Alignment = StringAlignment.Center
                        Case StringTable.GetString566()
                            oStr.LineAlignment = StringAlignment.Center
                            oStr.Alignment = StringAlignment.Near
                        Case StringTable.GetString567()
                            oStr.LineAlignment = StringAlignment.Center
                            oStr.Alignment = StringAlignment.Far
                        Case StringTable.GetString568()
                            oStr.LineAlignment = StringAlignment.Near
                            oStr.Alignment = StringAlignment.Center
                        Case StringTable.GetString569()
                            oStr.LineAlignment = StringAlignment.Near
                            oStr.Alignment = StringAlignment.Near
                        Case StringTable.GetString570()
                            oStr.LineAlignment = StringAlignment.Near
                            oStr.Alignment = StringAlignment.Far
                    End Select
                Case StringTable.GetString659()
                    arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                    ' A colour with one part is read as a packed 32-bit ARGB integer; otherwise it
                    ' is read as four parts, A, R, G and B.
                    If arColor.Length = 1 Then
                        pColor_Foreground = Color.FromArgb(CInt(arColor(0)))
                    Else
                        pColor_Foreground = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                    End If
                Case StringTable.GetString562()
                    arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                    If arColor.Length = 1 Then
                        pColor_Background = Color.FromArgb(CInt(arColor(0)))
                    Else
                        pColor_Background = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                    End If
                Case StringTable.GetString658()
                    ' Positions lose the printer margin here; width and height do not.
                    varLeft = oXML_ResultNav.ValueAsInt - MarginX
                Case StringTable.GetString664()
                    varWidth = oXML_ResultNav.ValueAsInt
                Case StringTable.GetString486()
                    varTop = oXML_ResultNav.ValueAsInt - MarginY
                Case StringTable.GetString665()
                    ' The font is built when the height attribute is read, so font name, size and
                    ' style attributes after it do not affect this element.
                    varFontBold = CType(setFontStyleB Or setFontStyleI Or setFontStyleU, FontStyle)
                    sFont = New Font(fontName, CSng(fontSize), varFontBold, GraphicsUnit.Point)
                    varHeight = oXML_ResultNav.ValueAsInt
                Case StringTable.GetString676()
                    arColor = Split(oXML_ResultNav.Value, StringTable.GetString306())
                    pColor_Border = Color.FromArgb(CInt(arColor(0)), CInt(arColor(1)), CInt(arColor(2)), CInt(arColor(3)))
                Case StringTable.GetString563()
                    bLineRL_WD = CShort(oXML_ResultNav.Value)
                Case StringTable.GetString564()
                    bLineRC_WD = CShort(oXML_ResultNav.Value)
                Case StringTable.GetString677()
                    bLineRF_WD = CShort(oXML_ResultNav.Value)
                Case StringTable.GetString678()
                    bLineRV_WD = CShort(oXML_ResultNav.Value)
            End Select
        Loop While oXML_ResultNav.MoveToNextAttribute
        oXML_ResultNav.MoveToParent()

        ' RotateTransform turns the page's coordinate space, so the box below is given in rotated
        ' coordinates.
        e.Graphics.RotateTransform(CSng(varRotate))
        'Pengecekan Rotasi
        Select Case varRotate
            ' For 90, 180 and 270 degrees, the box corner is remapped so that after rotation it
            ' lands at (varLeft, varTop - headerHeight). At 90 degrees the local point (varTop -
            ' headerHeight, -varLeft) maps to x = varLeft and y = varTop - headerHeight. Any other
            ' angle rotates without remapping.
            Case 90
                tmpLeft = varTop - headerHeight
                tmpTop = -varLeft
            Case 180
                tmpLeft = -varLeft
                tmpTop = -varTop + headerHeight
            Case 270
                tmpLeft = -varTop + headerHeight
                tmpTop = varLeft
            Case Else
                tmpLeft = varLeft
                tmpTop = varTop
        End Select
        ' White means no fill, so a white background is never painted.
        If pColor_Background <> Color.White Then
            e.Graphics.FillRectangle(New SolidBrush(pColor_Background), tmpLeft, tmpTop, varWidth, varHeight)
        End If
        ' Each border is drawn only when its style is set; the top border runs along the box's
        ' upper edge and the bottom border along its lower edge.
        If bLineRF_WD <> -1 Then
            OnGambarLine(e, pColor_Border, bLineRF_WD, tmpLeft, tmpTop, tmpLeft + varWidth, tmpTop)
        End If
        If bLineRV_WD <> -1 Then
            OnGambarLine(e, pColor_Border, bLineRV_WD, tmpLeft, tmpTop + varHeight, tmpLeft + varWidth, tmpTop + varHeight)
        End If
        If bLineRL_WD <> -1 Then
            OnGambarLine(e, pColor_Border, bLineRL_WD, tmpLeft, tmpTop, tmpLeft, tmpTop + varHeight)
        End If
        If bLineRC_WD <> -1 Then
            OnGambarLine(e, pColor_Border, bLineRC_WD, tmpLeft + varWidth, tmpTop, tmpLeft + varWidth, tmpTop + varHeight)
        End If
        ' The text wraps and aligns inside the box using the shared oStr; an empty value paints
        ' only the background and borders.
        If strData <> "" Then
            Dim drawBrush_Overlay As New SolidBrush(pColor_Foreground)
            Dim drawBound_Overlay As New RectangleF(tmpLeft, tmpTop, varWidth, varHeight)
            e.Graphics.DrawString(strData, sFont, drawBrush_Overlay, drawBound_Overlay, oStr)
            drawBound_Overlay = Nothing
            drawBrush_Overlay = Nothing
        End If
        'untuk mengatur rotate pada halaman
        e.Graphics.RotateTransform(CSng(-varRotate))
    End Sub

    ''' <summary>
    ''' Draws a straight line from (nX, nY) to (nW, nH); the last two are an end point, not a size.
    ''' The style is cast to DashStyle, and a negative style draws nothing.
    ''' </summary>
    Private Sub OnGambarLine(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal pColor_Foreground As Color, _
                     ByVal nbStlye As Int16, ByVal nX As Int32, ByVal nY As Int32, ByVal nW As Int32, ByVal nH As Int32, Optional ByVal multipleValue As Single = 1)

        If nbStlye >= 0 Then
            Dim ptr As New Pen(pColor_Foreground, multipleValue)
            ' DashStyle values are Solid 0, Dash 1, Dot 2, DashDot 3, DashDotDot 4 and Custom 5.
            ptr.DashStyle = CType(nbStlye, DashStyle)
            e.Graphics.DrawLine(ptr, nX, nY, nW, nH)
            ptr = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Outlines a rounded rectangle whose corner radius is nHeight. Straight edges stop nHeight
    ''' short of each corner, and a quarter arc in a square of side 2 × nHeight joins them. With
    ''' left 10, top 10, width 100 and radius 10, the top edge runs from x 20 to 100 and the
    ''' top-left arc sits in the box 10, 10, 20, 20.
    ''' </summary>
    Private Sub DrawRectangle(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal pen As Pen, ByVal left As Int32, ByVal top As Int32, ByVal width As Int32, ByVal height As Int32, ByVal nHeight As Int32)
        Dim t2 As Int32 = nHeight * 2

        e.Graphics.DrawLine(pen, left + nHeight, top, (left + width) - nHeight, top)
        e.Graphics.DrawLine(pen, left, top + nHeight, left, (top + height) - nHeight)
        e.Graphics.DrawLine(pen, left + nHeight, top + height, (left + width) - nHeight, top + height)
        e.Graphics.DrawLine(pen, left + width, top + nHeight, left + width, (top + height) - nHeight)

        e.Graphics.DrawArc(pen, left, top, t2, t2, 180, 90)
        e.Graphics.DrawArc(pen, (left + width) - t2, top, t2, t2, 270, 90)
        e.Graphics.DrawArc(pen, left, (top + height) - t2, t2, t2, 90, 90)
        e.Graphics.DrawArc(pen, (left + width) - t2, (top + height) - t2, t2, t2, 0, 90)
    End Sub

#End Region

#Region "----------------------------------------- FUNCTION ASSIGN ------------------------------------------------"
    ''' <summary>
    ''' Reads text as Decimal, with empty text as 0, so blank values count as zero in arithmetic;
    ''' other non-numeric text throws.
    ''' </summary>
    Private Function CDecZ(ByVal var As String) As Decimal
        If IsDBNull(var) Or var = "" Then
            Return CDec(0)
        Else
            Return CDec(var)
        End If
    End Function
#End Region

    ''' <summary>
    ''' One row-group level from the template, filled by ProsesGetGroup and updated during layout.
    ''' </summary>
    Public Class RowGroup
        ''' <summary>
        ''' Data column whose text value defines the group.
        ''' </summary>
        Friend groupColumn As String
        ''' <summary>
        ''' Minimum height of the group header, and the fixed header height for header groups.
        ''' </summary>
        Friend groupHeight As Integer
        Friend groupIndent As Integer = 0
        ''' <summary>
        ''' Used as the footer's minimum height, and as the distance a bottom-anchored footer keeps
        ''' from the page bottom.
        ''' </summary>
        Friend groupWidth As Integer
        ''' <summary>
        ''' Gap added after a footer.
        ''' </summary>
        Friend groupSpacing As Integer
        Friend groupPadding As Integer = 0
        ''' <summary>
        ''' Selects the footer that is anchored to the page bottom and followed by a forced break.
        ''' </summary>
        Friend repeatHeader As Boolean
        ''' <summary>
        ''' The header takes a fixed height without measuring, and the footer forces a break after
        ''' itself.
        ''' </summary>
        Friend isHeaderGroup As Boolean
        ''' <summary>
        ''' Last group value seen; Nothing forces a break on the next row.
        ''' </summary>
        Friend lastGroupValue As String
        ''' <summary>
        ''' True until a header has been laid out since the last footer; only groups where it is
        ''' False get footers.
        ''' </summary>
        Friend needsHeader As Boolean = True
    End Class

    ''' <summary>
    ''' Named text style from the template, looked up by fields and text elements through FindItem.
    ''' </summary>
    Public Class ReportItem
        Friend itemName As String
        ''' <summary>
        ''' Value type that FormatValue and Draw_Text_to_Graphic use to choose number, date or text
        ''' handling.
        ''' </summary>
        Friend itemFormat As String
        Friend itemAlignment As String
        ''' <summary>
        ''' Used as the format string for values in fields and text elements that reference this
        ''' item.
        ''' </summary>
        Friend itemText As String = ""
        Friend displayText As String = ""
        Friend fontFamilyName As String
        Friend fontPointSize As Byte
        Friend isBold As Boolean
        Friend isItalic As Boolean
        Friend isUnderline As Boolean
        Friend foreColor As Color = Color.Black
        Friend backColor As Color = Color.White
        Friend borderColor As Color = Color.Black
        ''' <summary>
        ''' The default -1 means no border. Draw_Text_to_Graphic uses these four values as the dash
        ''' styles of the top, bottom, left and right borders, not as positions.
        ''' </summary>
        Friend itemX As Short = -1
        Friend itemY As Short = -1
        Friend itemWidth As Short = -1
        Friend itemHeight As Short = -1
    End Class

    ''' <summary>
    ''' One template variable. variableRawValue is the start value from the template, variableValue
    ''' changes through assignments during layout, and variableBackup holds the value restored on a
    ''' page break.
    ''' </summary>
    Public Class ReportVariable
        Friend variableName As String
        Friend variableRawValue As Object
        Friend variableBackup As Object
        Friend variableValue As Object
        Friend variableType As String
    End Class

End Class
