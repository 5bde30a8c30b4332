<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CusFrm
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabInfo = New System.Windows.Forms.TabControl()
        Me.tabOne = New System.Windows.Forms.TabPage()
        Me.tabTwo = New System.Windows.Forms.TabPage()
        Me.txtLasNam = New System.Windows.Forms.TextBox()
        Me.txtFirNam = New System.Windows.Forms.TextBox()
        Me.txtPhoNum = New System.Windows.Forms.TextBox()
        Me.txtCusNum = New System.Windows.Forms.TextBox()
        Me.lblLasNam = New System.Windows.Forms.Label()
        Me.lblFirNam = New System.Windows.Forms.Label()
        Me.lblPhoNum = New System.Windows.Forms.Label()
        Me.lblCusNum = New System.Windows.Forms.Label()
        Me.lblAccNum = New System.Windows.Forms.Label()
        Me.lblCreCom = New System.Windows.Forms.Label()
        Me.txtAccNum = New System.Windows.Forms.TextBox()
        Me.txtCreCar = New System.Windows.Forms.TextBox()
        Me.tabInfo.SuspendLayout()
        Me.tabOne.SuspendLayout()
        Me.tabTwo.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabInfo
        '
        Me.tabInfo.Controls.Add(Me.tabOne)
        Me.tabInfo.Controls.Add(Me.tabTwo)
        Me.tabInfo.Location = New System.Drawing.Point(12, 12)
        Me.tabInfo.Name = "tabInfo"
        Me.tabInfo.SelectedIndex = 0
        Me.tabInfo.Size = New System.Drawing.Size(233, 140)
        Me.tabInfo.TabIndex = 0
        '
        'tabOne
        '
        Me.tabOne.Controls.Add(Me.lblCusNum)
        Me.tabOne.Controls.Add(Me.lblPhoNum)
        Me.tabOne.Controls.Add(Me.lblFirNam)
        Me.tabOne.Controls.Add(Me.lblLasNam)
        Me.tabOne.Controls.Add(Me.txtCusNum)
        Me.tabOne.Controls.Add(Me.txtPhoNum)
        Me.tabOne.Controls.Add(Me.txtFirNam)
        Me.tabOne.Controls.Add(Me.txtLasNam)
        Me.tabOne.Location = New System.Drawing.Point(4, 22)
        Me.tabOne.Name = "tabOne"
        Me.tabOne.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOne.Size = New System.Drawing.Size(225, 114)
        Me.tabOne.TabIndex = 0
        Me.tabOne.Text = "Personal Information"
        Me.tabOne.UseVisualStyleBackColor = True
        '
        'tabTwo
        '
        Me.tabTwo.Controls.Add(Me.lblAccNum)
        Me.tabTwo.Controls.Add(Me.lblCreCom)
        Me.tabTwo.Controls.Add(Me.txtAccNum)
        Me.tabTwo.Controls.Add(Me.txtCreCar)
        Me.tabTwo.Location = New System.Drawing.Point(4, 22)
        Me.tabTwo.Name = "tabTwo"
        Me.tabTwo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTwo.Size = New System.Drawing.Size(225, 114)
        Me.tabTwo.TabIndex = 1
        Me.tabTwo.Text = "Financial Information"
        Me.tabTwo.UseVisualStyleBackColor = True
        '
        'txtLasNam
        '
        Me.txtLasNam.Location = New System.Drawing.Point(9, 9)
        Me.txtLasNam.Name = "txtLasNam"
        Me.txtLasNam.Size = New System.Drawing.Size(100, 20)
        Me.txtLasNam.TabIndex = 0
        '
        'txtFirNam
        '
        Me.txtFirNam.Location = New System.Drawing.Point(9, 35)
        Me.txtFirNam.Name = "txtFirNam"
        Me.txtFirNam.Size = New System.Drawing.Size(100, 20)
        Me.txtFirNam.TabIndex = 1
        '
        'txtPhoNum
        '
        Me.txtPhoNum.Location = New System.Drawing.Point(9, 61)
        Me.txtPhoNum.Name = "txtPhoNum"
        Me.txtPhoNum.Size = New System.Drawing.Size(100, 20)
        Me.txtPhoNum.TabIndex = 2
        '
        'txtCusNum
        '
        Me.txtCusNum.Location = New System.Drawing.Point(9, 86)
        Me.txtCusNum.Name = "txtCusNum"
        Me.txtCusNum.Size = New System.Drawing.Size(100, 20)
        Me.txtCusNum.TabIndex = 3
        '
        'lblLasNam
        '
        Me.lblLasNam.AutoSize = True
        Me.lblLasNam.Location = New System.Drawing.Point(112, 13)
        Me.lblLasNam.Name = "lblLasNam"
        Me.lblLasNam.Size = New System.Drawing.Size(58, 13)
        Me.lblLasNam.TabIndex = 4
        Me.lblLasNam.Text = "Last Name"
        '
        'lblFirNam
        '
        Me.lblFirNam.AutoSize = True
        Me.lblFirNam.Location = New System.Drawing.Point(112, 39)
        Me.lblFirNam.Name = "lblFirNam"
        Me.lblFirNam.Size = New System.Drawing.Size(57, 13)
        Me.lblFirNam.TabIndex = 5
        Me.lblFirNam.Text = "First Name"
        '
        'lblPhoNum
        '
        Me.lblPhoNum.AutoSize = True
        Me.lblPhoNum.Location = New System.Drawing.Point(112, 65)
        Me.lblPhoNum.Name = "lblPhoNum"
        Me.lblPhoNum.Size = New System.Drawing.Size(78, 13)
        Me.lblPhoNum.TabIndex = 6
        Me.lblPhoNum.Text = "Phone Number"
        '
        'lblCusNum
        '
        Me.lblCusNum.AutoSize = True
        Me.lblCusNum.Location = New System.Drawing.Point(112, 91)
        Me.lblCusNum.Name = "lblCusNum"
        Me.lblCusNum.Size = New System.Drawing.Size(91, 13)
        Me.lblCusNum.TabIndex = 7
        Me.lblCusNum.Text = "Customer Number"
        '
        'lblAccNum
        '
        Me.lblAccNum.AutoSize = True
        Me.lblAccNum.Location = New System.Drawing.Point(112, 39)
        Me.lblAccNum.Name = "lblAccNum"
        Me.lblAccNum.Size = New System.Drawing.Size(87, 13)
        Me.lblAccNum.TabIndex = 13
        Me.lblAccNum.Text = "Account Number"
        '
        'lblCreCom
        '
        Me.lblCreCom.AutoSize = True
        Me.lblCreCom.Location = New System.Drawing.Point(112, 13)
        Me.lblCreCom.Name = "lblCreCom"
        Me.lblCreCom.Size = New System.Drawing.Size(106, 13)
        Me.lblCreCom.TabIndex = 12
        Me.lblCreCom.Text = "Credit Card Company"
        '
        'txtAccNum
        '
        Me.txtAccNum.Location = New System.Drawing.Point(9, 35)
        Me.txtAccNum.Name = "txtAccNum"
        Me.txtAccNum.Size = New System.Drawing.Size(100, 20)
        Me.txtAccNum.TabIndex = 9
        '
        'txtCreCar
        '
        Me.txtCreCar.Location = New System.Drawing.Point(9, 9)
        Me.txtCreCar.Name = "txtCreCar"
        Me.txtCreCar.Size = New System.Drawing.Size(100, 20)
        Me.txtCreCar.TabIndex = 8
        '
        'CusFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 161)
        Me.Controls.Add(Me.tabInfo)
        Me.Name = "CusFrm"
        Me.Text = "Customer Form"
        Me.tabInfo.ResumeLayout(False)
        Me.tabOne.ResumeLayout(False)
        Me.tabOne.PerformLayout()
        Me.tabTwo.ResumeLayout(False)
        Me.tabTwo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabInfo As System.Windows.Forms.TabControl
    Friend WithEvents tabOne As System.Windows.Forms.TabPage
    Friend WithEvents tabTwo As System.Windows.Forms.TabPage
    Friend WithEvents txtCusNum As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoNum As System.Windows.Forms.TextBox
    Friend WithEvents txtFirNam As System.Windows.Forms.TextBox
    Friend WithEvents txtLasNam As System.Windows.Forms.TextBox
    Friend WithEvents lblCusNum As System.Windows.Forms.Label
    Friend WithEvents lblPhoNum As System.Windows.Forms.Label
    Friend WithEvents lblFirNam As System.Windows.Forms.Label
    Friend WithEvents lblLasNam As System.Windows.Forms.Label
    Friend WithEvents lblAccNum As System.Windows.Forms.Label
    Friend WithEvents lblCreCom As System.Windows.Forms.Label
    Friend WithEvents txtAccNum As System.Windows.Forms.TextBox
    Friend WithEvents txtCreCar As System.Windows.Forms.TextBox
End Class
