Imports System.Globalization
Imports System.Reflection
Imports System.Windows.Forms

Public Class NumericTextBoxTests
    ''' <summary>Raises one of the text box's own events, as the window system would.</summary>
    Private Sub Raise(textBox As TextBox, handler As String, e As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(textBox, {e})
    End Sub

    ''' <summary>Types each key through the text box's KeyPress filter; a dropped key arrives as a null character.</summary>
    Private Sub Type(textBox As TextBox, keys As String)
        For Each key As Char In keys
            Dim e As New KeyPressEventArgs(key)
            Raise(textBox, "OnKeyPress", e)
            If e.KeyChar <> vbNullChar Then textBox.SelectedText = e.KeyChar
        Next
    End Sub

    <Fact>
    Public Sub TypedDigitsAndOneSeparatorBecomeTheValueOnLeavingAndLettersAreDropped()
        Dim separator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim form As New Form
        Dim box As New NumericTextBox With {.DisplayFormat = "#,##0.00"}
        form.Controls.Add(box)
        Try
            form.Show()
            Dim textBox As TextBox = CType(box.Controls(0), TextBox)
            Raise(textBox, "OnGotFocus", EventArgs.Empty)
            Type(textBox, "12a3" & separator & "4" & separator)
            Assert.Equal("123" & separator & "4", box.GetText())
            Raise(textBox, "OnValidated", EventArgs.Empty)
            Assert.Equal(123.4D, box.Value)
            Assert.Equal(123.4D.ToString("#,##0.00"), box.GetText())
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MaxLengthCapsTheTypedTextNotTheStoredValue()
        Dim form As New Form
        Dim box As New NumericTextBox With {.MaxLength = 3, .Value = 123}
        form.Controls.Add(box)
        Try
            form.Show()
            Dim textBox As TextBox = CType(box.Controls(0), TextBox)
            textBox.Clear()
            Type(textBox, "4567")
            Assert.Equal("456", box.GetText())
        Finally
            form.Close()
        End Try
    End Sub
End Class
