Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Under Mono a dialog that closes itself with Me.Dispose() leaves the other windows
        ''' disabled, as only Close enables them again; so once no dialog is open, they are.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.Idle, AddressOf EnableFormsAfterDialog
        End Sub

        Private Sub EnableFormsAfterDialog(sender As Object, e As EventArgs)
            Dim openForms = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            If Not openForms.Any(Function(f) f.Modal) Then
                For Each disabledForm In openForms.Where(Function(f) Not f.Enabled)
                    disabledForm.Enabled = True
                Next
            End If
        End Sub

    End Class

End Namespace
