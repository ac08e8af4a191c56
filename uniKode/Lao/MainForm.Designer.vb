Partial Class MainForm
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
					components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ToolTipMainForm As System.Windows.Forms.ToolTip
    Friend WithEvents uiLblButEnter As System.Windows.Forms.Label
    Friend WithEvents uiLblButSpace As System.Windows.Forms.Label
    Friend WithEvents uiLblButBack As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents aKeyFrame As KeyFrame.KeyFrame
    Friend WithEvents uiLblSetup As System.Windows.Forms.Label
    Friend WithEvents uiLblQuestion As System.Windows.Forms.Label
	Friend WithEvents uiLblKomaDot As System.Windows.Forms.Label
	Friend WithEvents uiLblKoma As System.Windows.Forms.Label
	Friend WithEvents uiDotExclam As System.Windows.Forms.Label
	Friend WithEvents uiLbl2Dot As System.Windows.Forms.Label
	Friend WithEvents uiLblDot As System.Windows.Forms.Label
	Friend WithEvents LinkLabelVersion As System.Windows.Forms.LinkLabel
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.ToolTipMainForm = New System.Windows.Forms.ToolTip(Me.components)
        Me.uiLblKomaDot = New System.Windows.Forms.Label
        Me.uiLblButEnter = New System.Windows.Forms.Label
		Me.uiLblButSpace = New System.Windows.Forms.Label
		Me.uiLblButBack = New System.Windows.Forms.Label
		Me.uiLblSetup = New System.Windows.Forms.Label
		Me.uiLblQuestion = New System.Windows.Forms.Label
		Me.uiLbl2Dot = New System.Windows.Forms.Label
		Me.uiLblDot = New System.Windows.Forms.Label
		Me.uiDotExclam = New System.Windows.Forms.Label
		Me.uiLblKoma = New System.Windows.Forms.Label
		Me.LinkLabelVersion = New System.Windows.Forms.LinkLabel
        Me.aKeyFrame = New KeyFrame.KeyFrame
        Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'uiLblKomaDot
		'
		Me.uiLblKomaDot.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblKomaDot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblKomaDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblKomaDot.Location = New System.Drawing.Point(644, 106)
		Me.uiLblKomaDot.Name = "uiLblKomaDot"
		Me.uiLblKomaDot.Size = New System.Drawing.Size(14, 40)
		Me.uiLblKomaDot.TabIndex = 12
		Me.uiLblKomaDot.Text = ";"
		Me.uiLblKomaDot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblButEnter
		'
		Me.uiLblButEnter.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblButEnter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblButEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblButEnter.Location = New System.Drawing.Point(784, 106)
		Me.uiLblButEnter.Name = "uiLblButEnter"
		Me.uiLblButEnter.Size = New System.Drawing.Size(48, 40)
		Me.uiLblButEnter.TabIndex = 13
		Me.uiLblButEnter.Text = "Enter"
		Me.uiLblButEnter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblButSpace
		'
		Me.uiLblButSpace.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblButSpace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblButSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblButSpace.Location = New System.Drawing.Point(676, 106)
		Me.uiLblButSpace.Name = "uiLblButSpace"
		Me.uiLblButSpace.Size = New System.Drawing.Size(56, 40)
		Me.uiLblButSpace.TabIndex = 14
		Me.uiLblButSpace.Text = "Space"
		Me.uiLblButSpace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblButBack
		'
		Me.uiLblButBack.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblButBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblButBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblButBack.Location = New System.Drawing.Point(734, 106)
		Me.uiLblButBack.Name = "uiLblButBack"
		Me.uiLblButBack.Size = New System.Drawing.Size(48, 40)
		Me.uiLblButBack.TabIndex = 15
		Me.uiLblButBack.Text = "Back"
		Me.uiLblButBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblSetup
		'
		Me.uiLblSetup.BackColor = System.Drawing.Color.Honeydew
		Me.uiLblSetup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
		Me.uiLblSetup.Location = New System.Drawing.Point(926, 130)
		Me.uiLblSetup.Name = "uiLblSetup"
		Me.uiLblSetup.Size = New System.Drawing.Size(42, 14)
		Me.uiLblSetup.TabIndex = 19
		Me.uiLblSetup.Text = "Setup"
		Me.uiLblSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblQuestion
		'
		Me.uiLblQuestion.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblQuestion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblQuestion.Location = New System.Drawing.Point(628, 106)
		Me.uiLblQuestion.Name = "uiLblQuestion"
		Me.uiLblQuestion.Size = New System.Drawing.Size(14, 40)
		Me.uiLblQuestion.TabIndex = 21
		Me.uiLblQuestion.Text = "?"
		Me.uiLblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLbl2Dot
		'
		Me.uiLbl2Dot.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLbl2Dot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLbl2Dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLbl2Dot.Location = New System.Drawing.Point(596, 106)
		Me.uiLbl2Dot.Name = "uiLbl2Dot"
		Me.uiLbl2Dot.Size = New System.Drawing.Size(14, 40)
		Me.uiLbl2Dot.TabIndex = 22
		Me.uiLbl2Dot.Text = ":"
		Me.uiLbl2Dot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblDot
		'
		Me.uiLblDot.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblDot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblDot.Location = New System.Drawing.Point(580, 106)
		Me.uiLblDot.Name = "uiLblDot"
		Me.uiLblDot.Size = New System.Drawing.Size(14, 40)
		Me.uiLblDot.TabIndex = 23
		Me.uiLblDot.Text = "."
		Me.uiLblDot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiDotExclam
		'
		Me.uiDotExclam.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiDotExclam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiDotExclam.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiDotExclam.Location = New System.Drawing.Point(612, 106)
		Me.uiDotExclam.Name = "uiDotExclam"
		Me.uiDotExclam.Size = New System.Drawing.Size(14, 40)
		Me.uiDotExclam.TabIndex = 24
		Me.uiDotExclam.Text = "!"
		Me.uiDotExclam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'uiLblKoma
		'
		Me.uiLblKoma.BackColor = System.Drawing.Color.LemonChiffon
		Me.uiLblKoma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.uiLblKoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uiLblKoma.Location = New System.Drawing.Point(660, 106)
		Me.uiLblKoma.Name = "uiLblKoma"
		Me.uiLblKoma.Size = New System.Drawing.Size(14, 40)
		Me.uiLblKoma.TabIndex = 25
		Me.uiLblKoma.Text = ","
		Me.uiLblKoma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LinkLabelVersion
		'
		Me.LinkLabelVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.LinkLabelVersion.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.LinkLabelVersion.Location = New System.Drawing.Point(930, 148)
		Me.LinkLabelVersion.Name = "LinkLabelVersion"
		Me.LinkLabelVersion.Size = New System.Drawing.Size(32, 12)
		Me.LinkLabelVersion.TabIndex = 26
		Me.LinkLabelVersion.TabStop = True
		Me.LinkLabelVersion.Text = "v1.01"
		Me.LinkLabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aKeyFrame
		'
		Me.aKeyFrame.Location = New System.Drawing.Point(0, 0)
		Me.aKeyFrame.Name = "aKeyFrame"
		Me.aKeyFrame.RollOverSensitive = False
		Me.aKeyFrame.Size = New System.Drawing.Size(970, 170)
		Me.aKeyFrame.TabIndex = 27
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(450, 154)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(490, 16)
		Me.Label1.TabIndex = 28
		Me.Label1.Text = "Don't forget to select a Lao font in the target application first. (The font 'Lao" & _
		" unicode' for example)"
		'
		'MainForm
		'
		Me.AutoScale = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
		Me.ClientSize = New System.Drawing.Size(970, 170)
		Me.Controls.Add(Me.LinkLabelVersion)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.uiLblKoma)
		Me.Controls.Add(Me.uiDotExclam)
		Me.Controls.Add(Me.uiLblDot)
		Me.Controls.Add(Me.uiLbl2Dot)
		Me.Controls.Add(Me.uiLblQuestion)
		Me.Controls.Add(Me.uiLblSetup)
		Me.Controls.Add(Me.uiLblButBack)
		Me.Controls.Add(Me.uiLblButSpace)
		Me.Controls.Add(Me.uiLblButEnter)
		Me.Controls.Add(Me.uiLblKomaDot)
		Me.Controls.Add(Me.aKeyFrame)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "MainForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "uniKode for Lao V1.01                                                                        solmeza Software"
		Me.TopMost = True
		Me.ResumeLayout(False)

	End Sub

End Class
