''' <summary>
''' The program's entry, the application's info and the forms' default instances, as My.Application and My.Forms.
''' </summary>
Module AppState
    ''' <summary>
    ''' The program's entry. When the main window's loop ends, Shutdown takes the rotating backup.
    ''' </summary>
    <STAThread()>
    Sub Main()
        SalesForm.StartApplication()
        DatabaseModule.Shutdown()
    End Sub

    Friend ReadOnly Property ProductInfo As My.MyApplication
        Get
            Return My.Application
        End Get
    End Property

    ''' <summary>
    ''' Default instances under the names that the forms read each other by.
    ''' </summary>
    Friend NotInheritable Class EditorDialogs
        Friend Shared Function MainForm() As SalesForm
            Return My.Forms.SalesForm
        End Function

        Friend Shared Function du() As SalesForm
            Return My.Forms.SalesForm
        End Function

        Friend Shared Function GetMainForm() As CustomerListForm
            Return My.Forms.CustomerListForm
        End Function

        Friend Shared Function dh() As CustomerListForm
            Return My.Forms.CustomerListForm
        End Function

        Friend Shared Function dn() As ProductListForm
            Return My.Forms.ProductListForm
        End Function

        Friend Shared Function dd() As BackupForm
            Return My.Forms.BackupForm
        End Function

        Friend Shared ReadOnly Property fmProductSales As ProductEditForm
            Get
                Return My.Forms.ProductEditForm
            End Get
        End Property
    End Class
End Module
