Imports System.Drawing.Imaging
Public Class DisclaimerForm

    ''' <summary>
    ''' Converts the bitmap to a byte array through ImageConverter, so the image can be
    ''' base64-encoded straight into the HTML built at load time.
    ''' </summary>
    Private Function ImageToByte(ByVal pImage As Bitmap) As Byte()
        Return CType(New ImageConverter().ConvertTo(pImage, GetType(Byte())), Byte())
    End Function

    ''' <summary>
    ''' Builds the whole message as one HTML string with both images embedded as base64 data URIs,
    ''' so the WebBrowser control needs no image files on disk.
    ''' </summary>
    Private Sub DisclaimerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' tulisan hijau
        Dim sBase64A As String = Convert.ToBase64String(ImageToByte(ImageResources.ew))
        Dim sBase64I As String = Convert.ToBase64String(ImageToByte(ImageResources.fn))

        Dim sPesan As String = _
            "<html><body style='font-family:Tahoma;font-size:8pt;text-align:justify;'>" & _
            "<div style='height:5px'></div>" & _
            "<div style='margin-left:5px'>" & Application.ProductName & " telah mencapai versi yang berdasarkan peraturan " & _
            "</div><div style='height:5px'></div>" & _
            String.Format( _
            "<div style='margin-left:5px;margin-right:5px;padding:5px;background-color:#e1ffe1;text-align:center'><img src=""" & _
            "data:image/jpeg;base64,{0}""> <b>Pajak Masukan / Keluaran dapat diposting dalam jumlah tak-terbatas</b></div>" & _
            "<div style='height:5px'></div>" & _
            "<div style='margin-left:5px;margin-right:5px;padding:5px;background-color:#fffcfc;text-align:center'><img src=""" & _
            "data:image/jpeg;base64,{1}""> UPDATE FORMULIR TANPA BIAYA TAMBAHAN</div>", sBase64A, sBase64I) & _
            "<div style='height:5px'></div></body></html>"
        WebBrowser1.Refresh()
        ' Assigning DocumentText loads the HTML string directly into the control.
        WebBrowser1.DocumentText = sPesan
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The "1" is written only when the box is checked; leaving it unchecked writes nothing, so
        ' a value stored earlier stays as it was.
        If chkDont_Show_Again.Checked Then ConfigFile.WriteValue("Do_Not_Show_Message", "1")
        Me.Close()
    End Sub
End Class
