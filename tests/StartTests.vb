<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ' Runs the program's own start without its message loop.
    Private Class StartedApplication
        Inherits TELNOTRO.My.MyApplication

        Public Function Start() As Form
            ' Calls the form-creating step directly, so no Run loop starts and MainForm is
            ' returned as set.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesInventoryFormMainAndOpensCustomerForm()
        Dim main As Form = New StartedApplication().Start()
        Assert.IsType(Of TELNOTRO.InvFrm)(main)
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is TELNOTRO.CusFrm)
        ' ToList copies OpenForms first because closing a form removes it from that collection
        ' during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
