' Reads a list file from the application's startup folder into a grid, splitting each line at a
' separator into two columns, and starts the second column's value as a process when that cell's
' content is clicked. That column is drawn with a centered image, the grid height follows the
' content panel, and the form's maximum height is pinned to the screen working area on the first
' resize.
Option Compare Text

Imports System
Imports System.Drawing
Imports System.IO
Imports System.Diagnostics
Imports System.Windows.Forms
Imports App.Strings

Partial Public Class TutorialForm
    ''' <summary>
    ''' Stays False until the first Resize sets the size limit, so the limit is applied only once.
    ''' </summary>
    Private notMaximized As Boolean

    Private Sub Panel1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentPanel.SizeChanged
       
        TutorialGrid.Height = ContentPanel.Height

    End Sub
   
    Private Sub TutorialForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim line As String

        Me.Text = Application.ProductName + StringTable.CachedString851()

        Dim r, d As Integer
        Dim listPath As String = Application.StartupPath + StringTable.CachedString852()

        ' Created outside the Try, so a missing list file throws out of Load instead of reaching
        ' the message box.
        Dim reader As New System.IO.StreamReader(listPath)
        Try
            Do
                line = reader.ReadLine
                r = InStr(line, StringTable.CachedString853())
                ' Lines without the separator are skipped; only its first occurrence splits, e.g.
                ' a 3-character separator found at position 4 gives Left 3 characters and Mid from
                ' position 7.
                If r > 0 Then
                    TutorialGrid.Rows.Add()
                    TutorialGrid(StringTable.CachedString846(), d).Value = Microsoft.VisualBasic.Strings.Left(line, r - 1)
                    TutorialGrid(StringTable.CachedString848(), d).Value = Mid(line, r + Len(StringTable.CachedString853()))
                    ' Tracks the newly added row, assuming the grid starts empty.
                    d = d + 1
                End If
            Loop Until reader.Peek = -1

        Catch ex As Exception
            MsgBox(StringTable.CachedString854() + ex.ToString, MsgBoxStyle.Critical, StringTable.CachedString855())
        Finally
            reader.Close()
        End Try
    End Sub

    Private Sub sizeMax(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        If Not notMaximized Then
            MaximumSize = New Size(Width, System.Windows.Forms.Screen.FromRectangle(Bounds).WorkingArea.Size.Height)
            notMaximized = True
        End If
    End Sub

    Private Sub Grid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TutorialGrid.CellContentClick
        Dim index As Integer
        index = e.ColumnIndex

        ' Column 1 is the painted column; RowIndex of -1 is the header.
        If index = 1 AndAlso e.RowIndex >= 0 Then
            System.Diagnostics.Process.Start(CStr(TutorialGrid(StringTable.CachedString848(), e.RowIndex).Value))

        End If
    End Sub

    Private Sub Keluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseMenuItem.Click, ExitButton.Click
        Me.Close()
    End Sub

    Private Sub Grid_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles TutorialGrid.CellPainting

        If (e.RowIndex >= 0) Then
            If (e.ColumnIndex = 1) Then
                ' Default painting is done first so the image sits on top, and Handled stops it
                ' being painted over.
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                Dim img As Image = ImageResources.fn()

                Dim w As Integer = img.Width
                Dim h As Integer = img.Height
                ' A 100-pixel cell and a 16-pixel image give an offset of 42.
                Dim x As Double = e.CellBounds.Left + ((e.CellBounds.Width - w) / 2)
                Dim y As Double = e.CellBounds.Top + ((e.CellBounds.Height - h) / 2)
                e.Graphics.DrawImage(img, New Rectangle(x, y, w, h))
                e.Handled = True
            End If
        End If

    End Sub

End Class
