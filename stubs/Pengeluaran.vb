' Stand-in for the program's string resources, which the repository does not hold: each member
' returns its own name.
Namespace Global
    Friend NotInheritable Class Pengeluaran
        Friend Shared ReadOnly Property Oops_MSBCFF As String = "Oops_MSBCFF"
        Friend Shared ReadOnly Property Tentang_Microsoft_Word_RTFM As String = "Tentang_Microsoft_Word_RTFM"
        Friend Shared ReadOnly Property Gagal_menulis_ke_Microsoft_Word As String = "Gagal_menulis_ke_Microsoft_Word"
    End Class
End Namespace
