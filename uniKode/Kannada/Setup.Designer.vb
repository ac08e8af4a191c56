<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Setup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonCopyPaste As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents uicmdOk As System.Windows.Forms.Button
    Friend WithEvents RadioButtonSendkey As System.Windows.Forms.RadioButton
    Friend WithEvents uiLblText As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonRollOver As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonClick As System.Windows.Forms.RadioButton
    Friend WithEvents uiCmdcancel As System.Windows.Forms.Button
    Friend WithEvents LinkLabelWebsite As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonCopyPaste = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSendkey = New System.Windows.Forms.RadioButton()
        Me.uicmdOk = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.uiLblText = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonRollOver = New System.Windows.Forms.RadioButton()
        Me.RadioButtonClick = New System.Windows.Forms.RadioButton()
        Me.uiCmdcancel = New System.Windows.Forms.Button()
        Me.LinkLabelWebsite = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonCopyPaste)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSendkey)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 104)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Keyboard Emulation Method"
        '
        'RadioButtonCopyPaste
        '
        Me.RadioButtonCopyPaste.Location = New System.Drawing.Point(38, 64)
        Me.RadioButtonCopyPaste.Name = "RadioButtonCopyPaste"
        Me.RadioButtonCopyPaste.Size = New System.Drawing.Size(126, 24)
        Me.RadioButtonCopyPaste.TabIndex = 1
        Me.RadioButtonCopyPaste.Text = "Copy-Paste Method"
        '
        'RadioButtonSendkey
        '
        Me.RadioButtonSendkey.Checked = True
        Me.RadioButtonSendkey.Location = New System.Drawing.Point(38, 28)
        Me.RadioButtonSendkey.Name = "RadioButtonSendkey"
        Me.RadioButtonSendkey.Size = New System.Drawing.Size(110, 24)
        Me.RadioButtonSendkey.TabIndex = 0
        Me.RadioButtonSendkey.TabStop = True
        Me.RadioButtonSendkey.Text = "Send-It Method"
        '
        'uicmdOk
        '
        Me.uicmdOk.Location = New System.Drawing.Point(218, 28)
        Me.uicmdOk.Name = "uicmdOk"
        Me.uicmdOk.Size = New System.Drawing.Size(62, 68)
        Me.uicmdOk.TabIndex = 2
        Me.uicmdOk.Text = "OK"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.uiLblText)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 222)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 120)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "How-To"
        '
        'uiLblText
        '
        Me.uiLblText.Location = New System.Drawing.Point(14, 22)
        Me.uiLblText.Name = "uiLblText"
        Me.uiLblText.Size = New System.Drawing.Size(252, 90)
        Me.uiLblText.TabIndex = 0
        Me.uiLblText.Text = "uniKode is quite easy to use: just open the application you want to type into an" & _
            "d then click on the symbols of the  virtual keyboard.                              " & _
            "                    NB: The Copy-Paste method may work better than Send-It on" & _
            " some computers. If you want to use uniKode with  a web chat it may be better to" & _
            " use the copy-paste method."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonRollOver)
        Me.GroupBox3.Controls.Add(Me.RadioButtonClick)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 114)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(187, 104)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "uniKode Input Method"
        '
        'RadioButtonRollOver
        '
        Me.RadioButtonRollOver.Location = New System.Drawing.Point(38, 64)
        Me.RadioButtonRollOver.Name = "RadioButtonRollOver"
        Me.RadioButtonRollOver.Size = New System.Drawing.Size(138, 24)
        Me.RadioButtonRollOver.TabIndex = 1
        Me.RadioButtonRollOver.Text = "Mouse Roll-Over"
        '
        'RadioButtonClick
        '
        Me.RadioButtonClick.Checked = True
        Me.RadioButtonClick.Location = New System.Drawing.Point(38, 28)
        Me.RadioButtonClick.Name = "RadioButtonClick"
        Me.RadioButtonClick.Size = New System.Drawing.Size(110, 24)
        Me.RadioButtonClick.TabIndex = 0
        Me.RadioButtonClick.TabStop = True
        Me.RadioButtonClick.Text = "Only by click"
        '
        'uiCmdcancel
        '
        Me.uiCmdcancel.Location = New System.Drawing.Point(218, 134)
        Me.uiCmdcancel.Name = "uiCmdcancel"
        Me.uiCmdcancel.Size = New System.Drawing.Size(62, 68)
        Me.uiCmdcancel.TabIndex = 9
        Me.uiCmdcancel.Text = "Cancel"
        '
        'LinkLabelWebsite
        '
        Me.LinkLabelWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
        Me.LinkLabelWebsite.Location = New System.Drawing.Point(79, 348)
        Me.LinkLabelWebsite.Name = "LinkLabelWebsite"
        Me.LinkLabelWebsite.Size = New System.Drawing.Size(134, 22)
        Me.LinkLabelWebsite.TabIndex = 27
        Me.LinkLabelWebsite.TabStop = True
        Me.LinkLabelWebsite.Text = "solmeza website."
        Me.LinkLabelWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 374)
        Me.Controls.Add(Me.uiCmdcancel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.uicmdOk)
        Me.Controls.Add(Me.LinkLabelWebsite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
