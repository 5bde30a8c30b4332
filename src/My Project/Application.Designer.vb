Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.InvFrm
            My.Forms.CusFrm.Show()
        End Sub
    End Class
End Namespace
