' Lets the user pick a paper size and orientation, and shows a scaled preview of that paper. Load
' fills the list from the default printer's paper sizes plus five fixed extras, keeping a parallel
' oPaper array. Each time the list selection or the landscape box changes, DrawPaper updates the
' selected fields and redraws the preview. The caller sets _selectedPaperName and _landscape
' before showing the form and reads the fields back after it closes. Text comparison makes the
' name match in Load case-insensitive.
Option Compare Text

Imports System.Drawing.Printing
Imports App.Strings

Partial Public Class PaperSizeDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sizes are in hundredths of an inch, the unit PaperSize uses. DrawPaper rewrites these
    ''' fields on every redraw, even if the dialog is later cancelled.
    ''' </summary>
    Friend _selectedHeight As Integer
    Friend _selectedWidth As Integer
    Friend _selectedPaperName As String
    Friend _landscape As Boolean
    ''' <summary>
    ''' Only OkButton sets this to True, so callers should check it before trusting the selected
    ''' fields.
    ''' </summary>
    Friend _accepted As Boolean

    Private oPrinter As New PrintDocument
    ''' <summary>
    ''' The index of each entry matches its index in PaperNameBox.
    ''' </summary>
    Private oPaper() As PaperDimensions
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub PaperSizeDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Application.ProductName & StringTable.GetString1521

        _accepted = False

        Dim I, Idx As Integer
        ' The list is filled only once per form instance, so showing the same dialog again reuses
        ' the entries.
        If Me.PaperNameBox.Items.Count = 0 Then

            oPrinter = New PrintDocument
            ' The upper bound of Count + 4 gives Count + 5 slots, exactly enough for the five
            ' extra papers added below.
            ReDim oPaper(oPrinter.PrinterSettings.PaperSizes.Count + 4)

            For I = 0 To oPrinter.PrinterSettings.PaperSizes.Count - 1
                Dim ps As PaperSize = oPrinter.PrinterSettings.PaperSizes.Item(I)
                Me.PaperNameBox.Items.Add(ps.PaperName)
                oPaper(I) = New PaperDimensions
                oPaper(I).Height = ps.Height
                oPaper(I).Width = ps.Width
            Next

            'Add additional papers
            oPrinter = Nothing
            PaperNameBox.Items.Add(StringTable.CachedString946)
            oPaper(I) = New PaperDimensions
            oPaper(I).Height = 1300 : oPaper(I).Width = 850
            I += 1
            PaperNameBox.Items.Add(StringTable.GetString1522)
            oPaper(I) = New PaperDimensions
            oPaper(I).Height = 650 : oPaper(I).Width = 850
            I += 1
            PaperNameBox.Items.Add(StringTable.GetString1523)
            oPaper(I) = New PaperDimensions
            oPaper(I).Height = 700 : oPaper(I).Width = 850
            I += 1
            PaperNameBox.Items.Add(StringTable.GetString1524)
            oPaper(I) = New PaperDimensions
            oPaper(I).Height = 550 : oPaper(I).Width = 850
            I += 1
            PaperNameBox.Items.Add(StringTable.GetString1525)
            oPaper(I) = New PaperDimensions
            oPaper(I).Height = 550 : oPaper(I).Width = 380

        End If

        ' If no name matches, Idx stays 0 and the first entry is selected. If several match, the
        ' last one wins.
        For I = 0 To Me.PaperNameBox.Items.Count - 1
            If Me.PaperNameBox.Items.Item(I).ToString = Me._selectedPaperName Then Idx = I
        Next
        ' Changing the index raises SelectedIndexChanged, which draws the preview.
        Me.PaperNameBox.SelectedIndex = Idx

        Me.LandscapeCheckBox.Checked = Me._landscape

    End Sub

    ''' <summary>
    ''' Scales the preview so its longer side is 150 pixels. For 850 by 1300 portrait, nRes is about
    ''' 8.67, giving a 98 by 150 label.
    ''' </summary>
    Private Sub DrawPaper(ByVal nIdx As Integer)
        Me._selectedPaperName = Me.PaperNameBox.Text
        Me._selectedWidth = oPaper(nIdx).Width
        Me._selectedHeight = oPaper(nIdx).Height

        Dim nRes As Double
        Dim PaperHeight, PaperWidth As Integer
        If Me.LandscapeCheckBox.Checked Then
            PaperWidth = Me._selectedHeight
            PaperHeight = Me._selectedWidth
        Else
            PaperWidth = Me._selectedWidth
            PaperHeight = Me._selectedHeight
        End If

        If PaperHeight > PaperWidth Then
            nRes = PaperHeight / 150
        Else
            nRes = PaperWidth / 150
        End If
        Me.PreviewLabel.Height = CInt(PaperHeight / nRes)
        Me.PreviewLabel.Width = CInt(PaperWidth / nRes)
        ' The preview is centred horizontally and raised 55 pixels above the vertical centre. The
        ' shadow sits 3 pixels down and to the right.
        Me.PreviewLabel.Left = CInt((Me.Width - Me.PreviewLabel.Width) / 2)
        Me.PreviewLabel.Top = CInt((Me.Height - Me.PreviewLabel.Height) / 2) - 55
        Me.ShadowLabel.Width = Me.PreviewLabel.Width
        Me.ShadowLabel.Height = Me.PreviewLabel.Height
        Me.ShadowLabel.Left = Me.PreviewLabel.Left + 3
        Me.ShadowLabel.Top = Me.PreviewLabel.Top + 3

        ' Dividing by 100 shows inches, so 850 is shown as 8.5.
        Me.WidthLabel.Text = PaperWidth / 100 & StringTable.GetString1526
        Me.WidthLabel.Top = Me.PreviewLabel.Top - 17
        Me.WidthLabel.Left = Me.PreviewLabel.Left + CInt((Me.PreviewLabel.Width - Me.WidthLabel.Width) / 2)

        Me.HeightLabel.Text = PaperHeight / 100 & StringTable.GetString1526
        Me.HeightLabel.Left = Me.PreviewLabel.Left - Me.HeightLabel.Width - 3
        Me.HeightLabel.Top = Me.PreviewLabel.Top + CInt((Me.PreviewLabel.Height - Me.HeightLabel.Height) / 2)
    End Sub

    Private Sub PaperNameBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaperNameBox.SelectedIndexChanged
        Call DrawPaper(Me.PaperNameBox.SelectedIndex)
    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' Orientation is stored only here, so cancelling keeps the caller's previous value.
        Me._landscape = Me.LandscapeCheckBox.Checked
        Me._accepted = True
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub LandscapeCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LandscapeCheckBox.CheckedChanged
        Call DrawPaper(Me.PaperNameBox.SelectedIndex)
    End Sub

    Public Class PaperDimensions
        Friend Height As Integer
        Friend Width As Integer
    End Class

End Class
