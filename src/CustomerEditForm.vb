Option Compare Text

Imports App.Strings

Partial Public Class CustomerEditForm
    Inherits Form
    'Variabel deklarasi pada level modul 
    Friend _customerCode As String 'mengandung id customer untuk mode Edit
    Friend _isEditing, _saved As Boolean 'mengandung status edit/baru buat; update toko berhasil atau tidak?
    Dim stQuery As String 'mengandung string Query
    Dim DT As DataTable 'mengandung hasil pemanggilan stored procedure

    Private Sub CustomerEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Application.ProductName & StringTable.CachedString1071() 'Label ini mengandung nama aplikasi dan nama tampilan

        _saved = False

        'atur format angka agar hanya menerima uang (tambahi , dan .)
        TxtCredit_Limit.DisplayFormat = DatabaseModule.CurrencyFormat

        If _isEditing = False Then
            'mode baru
            txtDue_Day.Value = 7
        Else
            'mode edit
            stQuery = StringTable.CachedString1072() & _customerCode
            DT = DatabaseModule.LoadTable(stQuery)

            txtCustomer_Name.Text = DT.Rows(0).Item(StringTable.GetString272()).ToString
            txtCustomer_Address.Text = DT.Rows(0).Item(StringTable.CachedString999()).ToString
            txtCustomer_NPWP.Text = DT.Rows(0).Item(StringTable.CachedString1073()).ToString
            txtPhone.Text = DT.Rows(0).Item(StringTable.CachedString1023()).ToString
            txtContact.Text = DT.Rows(0).Item(StringTable.GetString9()).ToString
            txtDue_Day.Value = CByte(DT.Rows(0).Item(StringTable.CachedString1000()).ToString())
            TxtCredit_Limit.Value = CDec(DT.Rows(0).Item(StringTable.CachedString1018()))
            txtUnpaid_Invoice_Limit.Value = CByte(DT.Rows(0).Item(StringTable.CachedString1020()).ToString)
        End If

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        DatabaseModule.GetCurrentTime()

        'jika Nama Toko kosong, keluarin pesan error, dan cancel subrutin!
        If Trim(txtCustomer_Name.Text) = StringTable.GetString102() Then
            MsgBox(StringTable.CachedString1074(), vbInformation + vbOKOnly, StringTable.GetString90())
            txtCustomer_Name.Focus()
            Exit Sub
        End If

        DatabaseModule.ReloadSchema()

        Dim dr As DataRow
        'jika _isEditing = false maka input data masukan dan cek duplikasi; jika duplikasi quit.
        If _isEditing = False Then
            stQuery = StringTable.CachedString1075() & Replace(txtCustomer_Name.Text, StringTable.GetString309(), StringTable.GetString310()) & StringTable.GetString309()

            DT = DatabaseModule.LoadTable(stQuery)
            If DT.Rows.Count <> 0 Then
                MsgBox(StringTable.CachedString1076(), vbInformation + vbOKOnly, StringTable.GetString90())
                txtCustomer_Name.Focus()
                Exit Sub
            Else
                dr = DT.NewRow
            End If
        Else
            'Query untuk cek data dup semua kecuali dirinya sendiri
            stQuery = StringTable.CachedString1077() & Replace(txtCustomer_Name.Text, StringTable.GetString309(), StringTable.GetString310()) & StringTable.CachedString1078() & _customerCode

            DT = DatabaseModule.LoadTable(stQuery)
            If DT.Rows.Count <> 0 Then
                MsgBox(StringTable.CachedString1079(), vbInformation + vbOKOnly, StringTable.GetString90())
                txtCustomer_Name.Focus()
                Exit Sub
            End If

            stQuery = StringTable.CachedString1080() & _customerCode

            DT = DatabaseModule.LoadTable(stQuery)
            dr = DT.Rows(0)
        End If
        'masukkan data parameter untuk baru atau edit
        dr.Item(StringTable.GetString272()) = txtCustomer_Name.Text
        dr.Item(StringTable.CachedString999()) = DatabaseModule.TrimOrEmpty(txtCustomer_Address.Text)
        dr.Item(StringTable.CachedString1073()) = DatabaseModule.TrimOrEmpty(txtCustomer_NPWP.Text)
        dr.Item(StringTable.CachedString1023()) = DatabaseModule.TrimOrEmpty(txtPhone.Text)
        dr.Item(StringTable.GetString9()) = DatabaseModule.TrimOrEmpty(txtContact.Text)
        dr.Item(StringTable.CachedString1000()) = txtDue_Day.Value
        dr.Item(StringTable.CachedString1018()) = TxtCredit_Limit.Value
        dr.Item(StringTable.CachedString1020()) = txtUnpaid_Invoice_Limit.Value


        If _isEditing = False Then DT.Rows.Add(dr)

        DatabaseModule.SaveTable(DT)

        'refresh dan tampilkan daftar toko 
        DT = DatabaseModule.FetchTable()
        'tampilkan Kode Toko hasil update
        My.Forms.CustomerListForm._selectedId = DT.Rows(0).Item(StringTable.GetString271()).ToString
        _saved = True 'sukses cetak data 

        Me.Close()
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close() 'keluar tanpa mengosongkan nilai kode toko
    End Sub

End Class
