' Windows form for building a tree of named nodes: one text box adds root nodes and the other adds
' children under the selected node. A label shows the selected node's name.
Option Explicit On
Option Strict On

Public Class InvFrm

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' A node whose image index is 2 shows a prompt instead of its name.
        If TreeView1.SelectedNode.ImageIndex <> 2 Then
            lblCat2.Text = e.Node.Text
        Else
            lblCat2.Text = "Select an Item"
        End If
    End Sub
    Private Sub butAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAdd.Click
        Dim txt As String = txtNam.Text
        ' Only empty text is rejected, so a name made only of spaces is still added.
        If txt.Length < 1 Then
            MessageBox.Show("Please Enter A Name")
        ElseIf TreeView1.SelectedNode Is Nothing Then
            MessageBox.Show("Select an Item")
        Else
            TreeView1.SelectedNode.Nodes.Add(New TreeNode(txt))
        End If

    End Sub

    Private Sub butAdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAdd2.Click
        Dim txt As String = txtNam2.Text
        If txt.Length < 1 Then
            MessageBox.Show("Please Enter A Name")
        Else
            TreeView1.Nodes.Add(txt)
        End If
    End Sub

    Private Sub txtNam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNam.TextChanged
        ' Typing sets the selected node's image index to 3, not 2, so its name shows on its next
        ' selection.
        If TreeView1.SelectedNode IsNot Nothing Then TreeView1.SelectedNode.ImageIndex = 3
    End Sub
End Class
