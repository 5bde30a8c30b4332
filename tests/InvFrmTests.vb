''' <summary>
''' Tests the inventory form's tree of categories and videos. xUnit builds a fresh shown form for
''' each test through the constructor and closes it through Dispose. Videos go under the selected
''' root node and categories go at the root. A missing selection or an empty name must open a
''' message box, whose text ClickThroughMessage captures.
''' </summary>
Public Class InvFrmTests
    Implements IDisposable

    Private ReadOnly frm As New TELNOTRO.InvFrm()

    Public Sub New()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Close()
    End Sub

    ' Clicks the button, closes the modal message box that the click opens and returns its text.
    Private Function ClickThroughMessage(ByVal button As Button) As String
        Dim text As String = Nothing
        ' The timer must be started before the click because PerformClick does not return while
        ' the modal box is open. The Tick handler therefore runs inside the box's own message
        ' loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.Modal Then
                                           ' Mono's message box keeps the message it shows in this field.
                                           text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                           box.Close()
                                           ' Stopping the timer here keeps later ticks from
                                           ' looking for another modal form.
                                           timer.Stop()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        ' Stays Nothing if no modal form appeared before PerformClick returned.
        Return text
    End Function

    <Fact>
    Public Sub SelectingANodeShowsItsNameOrAPrompt()
        frm.TreeView1.SelectedNode = frm.TreeView1.Nodes(1)
        Assert.Equal("Comedy", frm.lblCat2.Text)
        frm.TreeView1.SelectedNode = frm.TreeView1.Nodes(3)
        Assert.Equal("Horror", frm.lblCat2.Text)
        ' With node 4's ImageIndex set to 2, the label is expected to show the prompt rather than
        ' the node's name.
        frm.TreeView1.Nodes(4).ImageIndex = 2
        frm.TreeView1.SelectedNode = frm.TreeView1.Nodes(4)
        Assert.Equal("Select an Item", frm.lblCat2.Text)
    End Sub

    <Fact>
    Public Sub AddVideoPutsItUnderTheSelectedCategory()
        Dim comedy As TreeNode = frm.TreeView1.Nodes(1)
        Dim horror As TreeNode = frm.TreeView1.Nodes(3)
        ' With no selected node, Add must refuse with the prompt instead of adding "Jaws"
        ' anywhere.
        frm.TreeView1.SelectedNode = Nothing
        frm.txtNam.Text = "Jaws"
        Assert.Equal("Select an Item", ClickThroughMessage(frm.butAdd))
        frm.TreeView1.SelectedNode = comedy
        frm.txtNam.Text = "Airplane"
        Assert.Equal(3, comedy.ImageIndex)
        frm.butAdd.PerformClick()
        frm.TreeView1.SelectedNode = horror
        frm.txtNam.Text = "Alien"
        frm.butAdd.PerformClick()
        Assert.Equal({"Airplane"}, comedy.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        Assert.Equal({"Alien"}, horror.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))

        ' An empty name must give the name prompt and leave Horror holding only Alien.
        frm.txtNam.Text = ""
        Assert.Equal("Please Enter A Name", ClickThroughMessage(frm.butAdd))
        Assert.Equal(1, horror.Nodes.Count)
    End Sub

    <Fact>
    Public Sub AddCategoryPutsItAtTheRoot()
        frm.txtNam2.Text = "Western"
        frm.butAdd2.PerformClick()
        ' The count of six after one add means the tree starts with five root nodes, so the new
        ' category lands at index 5.
        Assert.Equal(6, frm.TreeView1.Nodes.Count)
        Assert.Equal("Western", frm.TreeView1.Nodes(5).Text)

        frm.txtNam2.Text = ""
        ' An empty category name shows the prompt, and the root count stays at six.
        Assert.Equal("Please Enter A Name", ClickThroughMessage(frm.butAdd2))
        Assert.Equal(6, frm.TreeView1.Nodes.Count)
    End Sub
End Class
