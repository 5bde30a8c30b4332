<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Action")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Comedy")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drama")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Horror")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sci-Fi")
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.lblVidCat = New System.Windows.Forms.Label
        Me.txtNam = New System.Windows.Forms.TextBox
        Me.grpAddVid = New System.Windows.Forms.GroupBox
        Me.butAdd = New System.Windows.Forms.Button
        Me.lblNam = New System.Windows.Forms.Label
        Me.grpAddCat = New System.Windows.Forms.GroupBox
        Me.butAdd2 = New System.Windows.Forms.Button
        Me.txtNam2 = New System.Windows.Forms.TextBox
        Me.lblNam2 = New System.Windows.Forms.Label
        Me.lblCat2 = New System.Windows.Forms.Label
        Me.grpAddVid.SuspendLayout()
        Me.grpAddCat.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(3, 24)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node0"
        TreeNode1.Text = "Action"
        TreeNode2.Name = "Node1"
        TreeNode2.Text = "Comedy"
        TreeNode3.Name = "Node2"
        TreeNode3.Text = "Drama"
        TreeNode4.Name = "Node3"
        TreeNode4.Text = "Horror"
        TreeNode5.Name = "Node4"
        TreeNode5.Text = "Sci-Fi"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Me.TreeView1.Size = New System.Drawing.Size(127, 124)
        Me.TreeView1.TabIndex = 0
        '
        'lblVidCat
        '
        Me.lblVidCat.AutoSize = True
        Me.lblVidCat.Location = New System.Drawing.Point(3, 9)
        Me.lblVidCat.Name = "lblVidCat"
        Me.lblVidCat.Size = New System.Drawing.Size(87, 13)
        Me.lblVidCat.TabIndex = 1
        Me.lblVidCat.Text = "Video Categories"
        '
        'txtNam
        '
        Me.txtNam.Location = New System.Drawing.Point(6, 20)
        Me.txtNam.Name = "txtNam"
        Me.txtNam.Size = New System.Drawing.Size(97, 20)
        Me.txtNam.TabIndex = 3
        '
        'grpAddVid
        '
        Me.grpAddVid.Controls.Add(Me.butAdd)
        Me.grpAddVid.Controls.Add(Me.lblNam)
        Me.grpAddVid.Controls.Add(Me.txtNam)
        Me.grpAddVid.Location = New System.Drawing.Point(149, 26)
        Me.grpAddVid.Name = "grpAddVid"
        Me.grpAddVid.Size = New System.Drawing.Size(212, 52)
        Me.grpAddVid.TabIndex = 4
        Me.grpAddVid.TabStop = False
        Me.grpAddVid.Text = "Add Video"
        '
        'butAdd
        '
        Me.butAdd.Location = New System.Drawing.Point(184, 17)
        Me.butAdd.Name = "butAdd"
        Me.butAdd.Size = New System.Drawing.Size(22, 25)
        Me.butAdd.TabIndex = 7
        Me.butAdd.Text = "+"
        Me.butAdd.UseVisualStyleBackColor = True
        '
        'lblNam
        '
        Me.lblNam.AutoSize = True
        Me.lblNam.Location = New System.Drawing.Point(111, 23)
        Me.lblNam.Name = "lblNam"
        Me.lblNam.Size = New System.Drawing.Size(35, 13)
        Me.lblNam.TabIndex = 6
        Me.lblNam.Text = "Name"
        '
        'grpAddCat
        '
        Me.grpAddCat.Controls.Add(Me.butAdd2)
        Me.grpAddCat.Controls.Add(Me.txtNam2)
        Me.grpAddCat.Controls.Add(Me.lblNam2)
        Me.grpAddCat.Location = New System.Drawing.Point(148, 92)
        Me.grpAddCat.Name = "grpAddCat"
        Me.grpAddCat.Size = New System.Drawing.Size(212, 48)
        Me.grpAddCat.TabIndex = 5
        Me.grpAddCat.TabStop = False
        Me.grpAddCat.Text = "Add Category"
        '
        'butAdd2
        '
        Me.butAdd2.Location = New System.Drawing.Point(184, 17)
        Me.butAdd2.Name = "butAdd2"
        Me.butAdd2.Size = New System.Drawing.Size(22, 25)
        Me.butAdd2.TabIndex = 8
        Me.butAdd2.Text = "+"
        Me.butAdd2.UseVisualStyleBackColor = True
        '
        'txtNam2
        '
        Me.txtNam2.Location = New System.Drawing.Point(6, 19)
        Me.txtNam2.Name = "txtNam2"
        Me.txtNam2.Size = New System.Drawing.Size(100, 20)
        Me.txtNam2.TabIndex = 1
        '
        'lblNam2
        '
        Me.lblNam2.AutoSize = True
        Me.lblNam2.Location = New System.Drawing.Point(112, 22)
        Me.lblNam2.Name = "lblNam2"
        Me.lblNam2.Size = New System.Drawing.Size(35, 13)
        Me.lblNam2.TabIndex = 0
        Me.lblNam2.Text = "Name"
        '
        'lblCat2
        '
        Me.lblCat2.AutoSize = True
        Me.lblCat2.Location = New System.Drawing.Point(306, 9)
        Me.lblCat2.Name = "lblCat2"
        Me.lblCat2.Size = New System.Drawing.Size(0, 13)
        Me.lblCat2.TabIndex = 6
        '
        'InvFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 152)
        Me.Controls.Add(Me.lblCat2)
        Me.Controls.Add(Me.grpAddCat)
        Me.Controls.Add(Me.grpAddVid)
        Me.Controls.Add(Me.lblVidCat)
        Me.Controls.Add(Me.TreeView1)
        Me.Name = "InvFrm"
        Me.Text = "Inventory Form"
        Me.grpAddVid.ResumeLayout(False)
        Me.grpAddVid.PerformLayout()
        Me.grpAddCat.ResumeLayout(False)
        Me.grpAddCat.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents lblVidCat As System.Windows.Forms.Label
    Friend WithEvents txtNam As System.Windows.Forms.TextBox
    Friend WithEvents grpAddVid As System.Windows.Forms.GroupBox
    Friend WithEvents lblNam As System.Windows.Forms.Label
    Friend WithEvents grpAddCat As System.Windows.Forms.GroupBox
    Friend WithEvents txtNam2 As System.Windows.Forms.TextBox
    Friend WithEvents lblNam2 As System.Windows.Forms.Label
    Friend WithEvents butAdd As System.Windows.Forms.Button
    Friend WithEvents butAdd2 As System.Windows.Forms.Button
    Friend WithEvents lblCat2 As System.Windows.Forms.Label
End Class
