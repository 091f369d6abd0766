Imports App.Strings

Module TextDecryptor
    ''' <summary>
    ''' Holds 32 bytes, so Rijndael uses it as a 256-bit key.
    ''' </summary>
    Private Decryption_16bytes_key() As Byte = New Byte(31) {}
    ''' <summary>
    ''' Holds 16 bytes, matching Rijndael's default 128-bit block size required for the IV.
    ''' </summary>
    Private Decryption_8bytes_key() As Byte = New Byte(15) {}
    Private sdk_i_encode_template As New System.Text.UTF8Encoding()

    ''' <summary>
    ''' Decrypts the whole stream from its current position and decodes the result as UTF-8 text.
    ''' </summary>
    Public Function Decrypt(ByVal sdk_i_document As System.IO.MemoryStream) As String
        Try
            Dim sdk_i_decrypt_procedure As System.Security.Cryptography.Rijndael = System.Security.Cryptography.Rijndael.Create()
            Dim sdk_i_decrypt_stream As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(sdk_i_document, sdk_i_decrypt_procedure.CreateDecryptor(Decryption_16bytes_key, Decryption_8bytes_key), System.Security.Cryptography.CryptoStreamMode.Read)
            ' The ciphertext length bounds the plaintext, because removing padding only shrinks
            ' the data.
            Dim sdk_i_decrypted_text(CInt(sdk_i_document.Length)) As Byte
            ' Returned unchanged if reading or decoding fails.
            Dim sdk_i_decrypted_string As String = StringTable.GetString102()

            Try
                ' A bad key or padding error raised here is caught by the inner handler, not the
                ' outer one.
                sdk_i_decrypt_stream.Read(sdk_i_decrypted_text, 0, CInt(sdk_i_decrypted_text.Length))
                sdk_i_decrypted_string = sdk_i_encode_template.GetString(sdk_i_decrypted_text)
            Catch ex As Exception
                MsgBox(ex.Message, vbInformation)
            Finally
                ' Closing the CryptoStream also closes the caller's MemoryStream.
                sdk_i_decrypt_stream.Close()
                sdk_i_decrypt_stream = Nothing
            End Try
            Return sdk_i_decrypted_string
        Catch i2exxception As System.Security.Cryptography.CryptographicException
            MsgBox(i2exxception.Message, vbInformation)
            Return StringTable.GetString102()
        Catch unauthaccessexception As System.UnauthorizedAccessException
            MsgBox(unauthaccessexception.Message, vbInformation)
            Return StringTable.GetString102()
        End Try
    End Function

End Module
