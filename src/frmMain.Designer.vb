<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.gBoxPWD = New System.Windows.Forms.GroupBox
        Me.btnGetPWD = New System.Windows.Forms.Button
        Me.btnAffix = New System.Windows.Forms.Button
        Me.txtPwdValue = New System.Windows.Forms.TextBox
        Me.gBoxOption = New System.Windows.Forms.GroupBox
        Me.labExplain1 = New System.Windows.Forms.Label
        Me.VSBar1 = New System.Windows.Forms.VScrollBar
        Me.chkBoxoChar = New System.Windows.Forms.CheckBox
        Me.chkBoxlChar = New System.Windows.Forms.CheckBox
        Me.chkBoxuChar = New System.Windows.Forms.CheckBox
        Me.chkBoxnChar = New System.Windows.Forms.CheckBox
        Me.labChar = New System.Windows.Forms.Label
        Me.txtPwdLen = New System.Windows.Forms.TextBox
        Me.labPwdLen = New System.Windows.Forms.Label
        Me.btnCloseMF = New System.Windows.Forms.Button
        Me.labCopyright = New System.Windows.Forms.Label
        Me.lLinkCopyright = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.gBoxPWD.SuspendLayout()
        Me.gBoxOption.SuspendLayout()
        Me.SuspendLayout()
        '
        'gBoxPWD
        '
        Me.gBoxPWD.Controls.Add(Me.btnGetPWD)
        Me.gBoxPWD.Controls.Add(Me.btnAffix)
        Me.gBoxPWD.Controls.Add(Me.txtPwdValue)
        Me.gBoxPWD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gBoxPWD.Location = New System.Drawing.Point(12, 12)
        Me.gBoxPWD.Name = "gBoxPWD"
        Me.gBoxPWD.Size = New System.Drawing.Size(348, 54)
        Me.gBoxPWD.TabIndex = 0
        Me.gBoxPWD.TabStop = False
        Me.gBoxPWD.Text = "密码:"
        '
        'btnGetPWD
        '
        Me.btnGetPWD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetPWD.Location = New System.Drawing.Point(262, 19)
        Me.btnGetPWD.Name = "btnGetPWD"
        Me.btnGetPWD.Size = New System.Drawing.Size(75, 23)
        Me.btnGetPWD.TabIndex = 2
        Me.btnGetPWD.Text = "生成(&G)"
        Me.btnGetPWD.UseVisualStyleBackColor = True
        '
        'btnAffix
        '
        Me.btnAffix.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAffix.Image = CType(resources.GetObject("btnAffix.Image"), System.Drawing.Image)
        Me.btnAffix.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnAffix.Location = New System.Drawing.Point(231, 19)
        Me.btnAffix.Name = "btnAffix"
        Me.btnAffix.Size = New System.Drawing.Size(27, 23)
        Me.btnAffix.TabIndex = 1
        Me.btnAffix.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnAffix.UseVisualStyleBackColor = True
        '
        'txtPwdValue
        '
        Me.txtPwdValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPwdValue.Location = New System.Drawing.Point(10, 20)
        Me.txtPwdValue.Name = "txtPwdValue"
        Me.txtPwdValue.Size = New System.Drawing.Size(215, 21)
        Me.txtPwdValue.TabIndex = 0
        '
        'gBoxOption
        '
        Me.gBoxOption.Controls.Add(Me.labExplain1)
        Me.gBoxOption.Controls.Add(Me.VSBar1)
        Me.gBoxOption.Controls.Add(Me.chkBoxoChar)
        Me.gBoxOption.Controls.Add(Me.chkBoxlChar)
        Me.gBoxOption.Controls.Add(Me.chkBoxuChar)
        Me.gBoxOption.Controls.Add(Me.chkBoxnChar)
        Me.gBoxOption.Controls.Add(Me.labChar)
        Me.gBoxOption.Controls.Add(Me.txtPwdLen)
        Me.gBoxOption.Controls.Add(Me.labPwdLen)
        Me.gBoxOption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gBoxOption.Location = New System.Drawing.Point(12, 84)
        Me.gBoxOption.Name = "gBoxOption"
        Me.gBoxOption.Size = New System.Drawing.Size(348, 114)
        Me.gBoxOption.TabIndex = 1
        Me.gBoxOption.TabStop = False
        Me.gBoxOption.Text = "选项:"
        '
        'labExplain1
        '
        Me.labExplain1.AutoSize = True
        Me.labExplain1.Location = New System.Drawing.Point(79, 43)
        Me.labExplain1.Name = "labExplain1"
        Me.labExplain1.Size = New System.Drawing.Size(199, 13)
        Me.labExplain1.TabIndex = 7
        Me.labExplain1.Text = "注：此版本支持3至100位的密码长度"
        Me.labExplain1.Visible = False
        '
        'VSBar1
        '
        Me.VSBar1.Location = New System.Drawing.Point(297, 40)
        Me.VSBar1.Minimum = 1
        Me.VSBar1.Name = "VSBar1"
        Me.VSBar1.Size = New System.Drawing.Size(16, 18)
        Me.VSBar1.TabIndex = 1
        Me.VSBar1.Value = 1
        Me.VSBar1.Visible = False
        '
        'chkBoxoChar
        '
        Me.chkBoxoChar.AutoSize = True
        Me.chkBoxoChar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBoxoChar.Location = New System.Drawing.Point(271, 88)
        Me.chkBoxoChar.Name = "chkBoxoChar"
        Me.chkBoxoChar.Size = New System.Drawing.Size(66, 17)
        Me.chkBoxoChar.TabIndex = 6
        Me.chkBoxoChar.Text = "其他(&O)"
        Me.chkBoxoChar.UseVisualStyleBackColor = True
        '
        'chkBoxlChar
        '
        Me.chkBoxlChar.AutoSize = True
        Me.chkBoxlChar.Checked = True
        Me.chkBoxlChar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBoxlChar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBoxlChar.Location = New System.Drawing.Point(176, 88)
        Me.chkBoxlChar.Name = "chkBoxlChar"
        Me.chkBoxlChar.Size = New System.Drawing.Size(87, 17)
        Me.chkBoxlChar.TabIndex = 5
        Me.chkBoxlChar.Text = "小写字母(&L)"
        Me.chkBoxlChar.UseVisualStyleBackColor = True
        '
        'chkBoxuChar
        '
        Me.chkBoxuChar.AutoSize = True
        Me.chkBoxuChar.Checked = True
        Me.chkBoxuChar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBoxuChar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBoxuChar.Location = New System.Drawing.Point(81, 88)
        Me.chkBoxuChar.Name = "chkBoxuChar"
        Me.chkBoxuChar.Size = New System.Drawing.Size(89, 17)
        Me.chkBoxuChar.TabIndex = 4
        Me.chkBoxuChar.Text = "大写字母(&U)"
        Me.chkBoxuChar.UseVisualStyleBackColor = True
        '
        'chkBoxnChar
        '
        Me.chkBoxnChar.AutoSize = True
        Me.chkBoxnChar.Checked = True
        Me.chkBoxnChar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBoxnChar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBoxnChar.Location = New System.Drawing.Point(10, 88)
        Me.chkBoxnChar.Name = "chkBoxnChar"
        Me.chkBoxnChar.Size = New System.Drawing.Size(65, 17)
        Me.chkBoxnChar.TabIndex = 3
        Me.chkBoxnChar.Text = "数字(&N)"
        Me.chkBoxnChar.UseVisualStyleBackColor = True
        '
        'labChar
        '
        Me.labChar.AutoSize = True
        Me.labChar.Location = New System.Drawing.Point(8, 73)
        Me.labChar.Name = "labChar"
        Me.labChar.Size = New System.Drawing.Size(35, 13)
        Me.labChar.TabIndex = 2
        Me.labChar.Text = "包括:"
        '
        'txtPwdLen
        '
        Me.txtPwdLen.BackColor = System.Drawing.Color.White
        Me.txtPwdLen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPwdLen.Location = New System.Drawing.Point(10, 40)
        Me.txtPwdLen.MaxLength = 3
        Me.txtPwdLen.Name = "txtPwdLen"
        Me.txtPwdLen.ShortcutsEnabled = False
        Me.txtPwdLen.Size = New System.Drawing.Size(63, 21)
        Me.txtPwdLen.TabIndex = 1
        Me.txtPwdLen.Text = "6"
        Me.txtPwdLen.WordWrap = False
        '
        'labPwdLen
        '
        Me.labPwdLen.AutoSize = True
        Me.labPwdLen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPwdLen.Location = New System.Drawing.Point(8, 25)
        Me.labPwdLen.Name = "labPwdLen"
        Me.labPwdLen.Size = New System.Drawing.Size(59, 13)
        Me.labPwdLen.TabIndex = 0
        Me.labPwdLen.Text = "密码长度:"
        '
        'btnCloseMF
        '
        Me.btnCloseMF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseMF.Location = New System.Drawing.Point(285, 214)
        Me.btnCloseMF.Name = "btnCloseMF"
        Me.btnCloseMF.Size = New System.Drawing.Size(75, 23)
        Me.btnCloseMF.TabIndex = 2
        Me.btnCloseMF.Text = "关闭(&C)"
        Me.btnCloseMF.UseVisualStyleBackColor = True
        '
        'labCopyright
        '
        Me.labCopyright.AutoSize = True
        Me.labCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCopyright.Location = New System.Drawing.Point(12, 210)
        Me.labCopyright.Name = "labCopyright"
        Me.labCopyright.Size = New System.Drawing.Size(179, 13)
        Me.labCopyright.TabIndex = 3
        Me.labCopyright.Text = "Version: Nimbus GetPWD 1.0.0"
        '
        'lLinkCopyright
        '
        Me.lLinkCopyright.AutoSize = True
        Me.lLinkCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lLinkCopyright.LinkColor = System.Drawing.Color.RoyalBlue
        Me.lLinkCopyright.Location = New System.Drawing.Point(95, 225)
        Me.lLinkCopyright.Name = "lLinkCopyright"
        Me.lLinkCopyright.Size = New System.Drawing.Size(122, 13)
        Me.lLinkCopyright.TabIndex = 4
        Me.lLinkCopyright.TabStop = True
        Me.lLinkCopyright.Text = "http://www.nimbus.example"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 225)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Nimbus个人开发"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 248)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lLinkCopyright)
        Me.Controls.Add(Me.labCopyright)
        Me.Controls.Add(Me.btnCloseMF)
        Me.Controls.Add(Me.gBoxOption)
        Me.Controls.Add(Me.gBoxPWD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "密码生成器"
        Me.gBoxPWD.ResumeLayout(False)
        Me.gBoxPWD.PerformLayout()
        Me.gBoxOption.ResumeLayout(False)
        Me.gBoxOption.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gBoxPWD As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwdValue As System.Windows.Forms.TextBox
    Friend WithEvents btnAffix As System.Windows.Forms.Button
    Friend WithEvents btnGetPWD As System.Windows.Forms.Button
    Friend WithEvents gBoxOption As System.Windows.Forms.GroupBox
    Friend WithEvents labPwdLen As System.Windows.Forms.Label
    Friend WithEvents txtPwdLen As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxnChar As System.Windows.Forms.CheckBox
    Friend WithEvents labChar As System.Windows.Forms.Label
    Friend WithEvents chkBoxoChar As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxlChar As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxuChar As System.Windows.Forms.CheckBox
    Friend WithEvents btnCloseMF As System.Windows.Forms.Button
    Friend WithEvents labCopyright As System.Windows.Forms.Label
    Friend WithEvents lLinkCopyright As System.Windows.Forms.LinkLabel
    Friend WithEvents VSBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents labExplain1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
