Option Compare Text
Imports App.Strings

Module ConfigFile
    Public Function ReadValue(key As String) As String
        Dim line As String
        Dim value As String = StringTable.GetString102()
        Dim reader = New IO.StreamReader(DatabaseModule.ConfigFilePath)
        value = StringTable.GetString102()
        Try
            Do
                line = reader.ReadLine()
                If key = GetFieldName(line) Then
                    value = GetFieldValue(line)
                End If
            Loop While reader.Peek <> -1
        Catch readError As Exception
            MsgBox(StringTable.CachedString854() & readError.ToString, vbCritical, StringTable.CachedString855())
        Finally
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
        Return value
    End Function

    Public Sub WriteValue(key As String, value As String)
        Dim line As String
        Dim reader = New IO.StreamReader(DatabaseModule.ConfigFilePath)                          ' buka file lalu baca per baris
        Dim writer = New IO.StreamWriter(DatabaseModule.ConfigFilePath & StringTable.GetString661(), False)
        Dim found As Boolean = False
        Try
            Do
                line = reader.ReadLine                                                          ' mencurahkan file lama ke file baru
                If key = GetFieldName(line) Then                                                ' cek nama field, jika ada field sama maka tulis ulang
                    writer.WriteLine(key & StringTable.CachedString853() & value)               ' nama field dan isi benar (buat baru), edit nilai lama jadi baru
                    found = True
                Else
                    writer.WriteLine(line)                                                      ' salin baris lain sebagaimana adanya
                End If
            Loop While reader.Peek <> -1
        Catch writeError As Exception
            MsgBox(StringTable.CachedString854() & writeError.ToString, vbCritical, StringTable.CachedString855())
        Finally
            If Not found Then                                                                   ' jika field belum ada maka buat field baru
                writer.WriteLine(key & StringTable.CachedString853() & value)
                found = True
            End If
            If reader IsNot Nothing Then
                reader.Close()
            End If
            If writer IsNot Nothing Then
                writer.Close()
            End If
        End Try
        If found Then
            My.Computer.FileSystem.DeleteFile(DatabaseModule.ConfigFilePath)
            My.Computer.FileSystem.RenameFile(DatabaseModule.ConfigFilePath & StringTable.GetString661(), StringTable.GetString1475())
        Else
            My.Computer.FileSystem.DeleteFile(DatabaseModule.ConfigFilePath & StringTable.GetString661())
            MsgBox(StringTable.GetString1476() & key & StringTable.GetString1477(), vbCritical, StringTable.CachedString855())      ' entri data lama tidak ditemukan
        End If
    End Sub

    Private Function GetFieldName(line As String) As String
        Dim result As String
        Dim separatorPos As Integer = InStr(line, StringTable.CachedString853(), CompareMethod.Text)
        If separatorPos > 0 Then
            result = Left(line, separatorPos - 1)
        Else
            result = StringTable.GetString102()
        End If
        Return result
    End Function

    Private Function GetFieldValue(line As String) As String
        Dim result As String
        Dim separatorPos As Integer = InStr(line, StringTable.CachedString853(), CompareMethod.Text)
        If separatorPos > 0 Then
            result = Mid(line, separatorPos + Len(StringTable.CachedString853()))
        Else
            result = StringTable.GetString102()
        End If
        Return result
    End Function
End Module
