Imports KeyButton
Partial Public Class KeyFrame
	Inherits System.Windows.Forms.UserControl
#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.KeyButton4 = New KeyButton.KeyButton
        Me.KeyButton7 = New KeyButton.KeyButton
        Me.KeyButton11 = New KeyButton.KeyButton
        Me.KeyButton10 = New KeyButton.KeyButton
        Me.KeyButton1 = New KeyButton.KeyButton
        Me.KeyButton2 = New KeyButton.KeyButton
        Me.KeyButton3 = New KeyButton.KeyButton
        Me.KeyButton5 = New KeyButton.KeyButton
        Me.KeyButton6 = New KeyButton.KeyButton
        Me.KeyButton8 = New KeyButton.KeyButton
        Me.KeyButton9 = New KeyButton.KeyButton
        Me.KeyButton12 = New KeyButton.KeyButton
        Me.KeyButton13 = New KeyButton.KeyButton
        Me.KeyButton14 = New KeyButton.KeyButton
        Me.KeyButton15 = New KeyButton.KeyButton
        Me.KeyButton16 = New KeyButton.KeyButton
        Me.KeyButton17 = New KeyButton.KeyButton
        Me.KeyButton18 = New KeyButton.KeyButton
        Me.KeyButton19 = New KeyButton.KeyButton
        Me.KeyButton20 = New KeyButton.KeyButton
        Me.KeyButton21 = New KeyButton.KeyButton
        Me.KeyButton22 = New KeyButton.KeyButton
        Me.KeyButton23 = New KeyButton.KeyButton
        Me.KeyButton24 = New KeyButton.KeyButton
        Me.KeyButton25 = New KeyButton.KeyButton
        Me.KeyButton26 = New KeyButton.KeyButton
        Me.KeyButton27 = New KeyButton.KeyButton
        Me.KeyButton28 = New KeyButton.KeyButton
        Me.KeyButton29 = New KeyButton.KeyButton
        Me.KeyButton30 = New KeyButton.KeyButton
        Me.KeyButton31 = New KeyButton.KeyButton
        Me.KeyButton32 = New KeyButton.KeyButton
        Me.KeyButton33 = New KeyButton.KeyButton
        Me.KeyButton34 = New KeyButton.KeyButton
        Me.KeyButton35 = New KeyButton.KeyButton
        Me.KeyButton36 = New KeyButton.KeyButton
        Me.KeyButton37 = New KeyButton.KeyButton
        Me.KeyButton38 = New KeyButton.KeyButton
        Me.KeyButton39 = New KeyButton.KeyButton
        Me.KeyButton40 = New KeyButton.KeyButton
        Me.KeyButton41 = New KeyButton.KeyButton
        Me.KeyButton42 = New KeyButton.KeyButton
        Me.KeyButton43 = New KeyButton.KeyButton
        Me.KeyButton44 = New KeyButton.KeyButton
        Me.KeyButton45 = New KeyButton.KeyButton
        Me.KeyButton46 = New KeyButton.KeyButton
        Me.KeyButton47 = New KeyButton.KeyButton
        Me.KeyButton48 = New KeyButton.KeyButton
        Me.KeyButton49 = New KeyButton.KeyButton
        Me.KeyButton50 = New KeyButton.KeyButton
        Me.KeyButton51 = New KeyButton.KeyButton
        Me.KeyButton52 = New KeyButton.KeyButton
        Me.KeyButton53 = New KeyButton.KeyButton
        Me.KeyButton54 = New KeyButton.KeyButton
        Me.KeyButton55 = New KeyButton.KeyButton
        Me.KeyButton56 = New KeyButton.KeyButton
        Me.KeyButton57 = New KeyButton.KeyButton
        Me.KeyButton58 = New KeyButton.KeyButton
        Me.KeyButton59 = New KeyButton.KeyButton
        Me.KeyButton60 = New KeyButton.KeyButton
        Me.KeyButton61 = New KeyButton.KeyButton
        Me.KeyButton62 = New KeyButton.KeyButton
        Me.KeyButton63 = New KeyButton.KeyButton
        Me.KeyButton64 = New KeyButton.KeyButton
        Me.KeyButton65 = New KeyButton.KeyButton
        Me.KeyButton66 = New KeyButton.KeyButton
        Me.KeyButton67 = New KeyButton.KeyButton
        Me.KeyButton68 = New KeyButton.KeyButton
        Me.KeyButton70 = New KeyButton.KeyButton
        Me.KeyButton69 = New KeyButton.KeyButton
        Me.KeyButton72 = New KeyButton.KeyButton
        Me.KeyButton71 = New KeyButton.KeyButton
        Me.KeyButton74 = New KeyButton.KeyButton
        Me.KeyButton73 = New KeyButton.KeyButton
        Me.KeyButton75 = New KeyButton.KeyButton
        Me.KeyButton76 = New KeyButton.KeyButton
        Me.KeyButton77 = New KeyButton.KeyButton
        Me.KeyButton79 = New KeyButton.KeyButton
        Me.KeyButton80 = New KeyButton.KeyButton
        Me.KeyButton81 = New KeyButton.KeyButton
        Me.KeyButton78 = New KeyButton.KeyButton
        Me.SuspendLayout()
        '
        'KeyButton4
        '
        Me.KeyButton4.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton4.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton4.KeyToolTip = ""
        Me.KeyButton4.Location = New System.Drawing.Point(134, 2)
        Me.KeyButton4.Name = "KeyButton4"
        Me.KeyButton4.RollOverSensitive = False
        Me.KeyButton4.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton4.Symbol = "4"
        Me.KeyButton4.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton4.SymbolSpecial = ""
        Me.KeyButton4.TabIndex = 3
        '
        'KeyButton7
        '
        Me.KeyButton7.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton7.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton7.KeyToolTip = ""
        Me.KeyButton7.Location = New System.Drawing.Point(266, 2)
        Me.KeyButton7.Name = "KeyButton7"
        Me.KeyButton7.RollOverSensitive = False
        Me.KeyButton7.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton7.Symbol = "7"
        Me.KeyButton7.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton7.SymbolSpecial = ""
        Me.KeyButton7.TabIndex = 6
        '
        'KeyButton11
        '
        Me.KeyButton11.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton11.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton11.KeyToolTip = ""
        Me.KeyButton11.Location = New System.Drawing.Point(442, 2)
        Me.KeyButton11.Name = "KeyButton11"
        Me.KeyButton11.RollOverSensitive = False
        Me.KeyButton11.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton11.Symbol = "11"
        Me.KeyButton11.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton11.SymbolSpecial = ""
        Me.KeyButton11.TabIndex = 10
        '
        'KeyButton10
        '
        Me.KeyButton10.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton10.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton10.KeyToolTip = ""
        Me.KeyButton10.Location = New System.Drawing.Point(398, 2)
        Me.KeyButton10.Name = "KeyButton10"
        Me.KeyButton10.RollOverSensitive = False
        Me.KeyButton10.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton10.Symbol = "10"
        Me.KeyButton10.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton10.SymbolSpecial = ""
        Me.KeyButton10.TabIndex = 9
        '
        'KeyButton1
        '
        Me.KeyButton1.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton1.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton1.KeyToolTip = ""
        Me.KeyButton1.Location = New System.Drawing.Point(2, 2)
        Me.KeyButton1.Name = "KeyButton1"
        Me.KeyButton1.RollOverSensitive = False
        Me.KeyButton1.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton1.Symbol = "1"
        Me.KeyButton1.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton1.SymbolSpecial = ""
        Me.KeyButton1.TabIndex = 0
        '
        'KeyButton2
        '
        Me.KeyButton2.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton2.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton2.KeyToolTip = "KAW KAI - k / k - 2"
        Me.KeyButton2.Location = New System.Drawing.Point(46, 2)
        Me.KeyButton2.Name = "KeyButton2"
        Me.KeyButton2.RollOverSensitive = False
        Me.KeyButton2.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton2.Symbol = "2"
        Me.KeyButton2.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton2.SymbolSpecial = ""
        Me.KeyButton2.TabIndex = 1
        '
        'KeyButton3
        '
        Me.KeyButton3.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton3.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton3.KeyToolTip = ""
        Me.KeyButton3.Location = New System.Drawing.Point(90, 2)
        Me.KeyButton3.Name = "KeyButton3"
        Me.KeyButton3.RollOverSensitive = False
        Me.KeyButton3.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton3.Symbol = "3"
        Me.KeyButton3.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton3.SymbolSpecial = ""
        Me.KeyButton3.TabIndex = 2
        '
        'KeyButton5
        '
        Me.KeyButton5.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton5.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton5.KeyToolTip = ""
        Me.KeyButton5.Location = New System.Drawing.Point(178, 2)
        Me.KeyButton5.Name = "KeyButton5"
        Me.KeyButton5.RollOverSensitive = False
        Me.KeyButton5.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton5.Symbol = "5"
        Me.KeyButton5.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton5.SymbolSpecial = ""
        Me.KeyButton5.TabIndex = 4
        '
        'KeyButton6
        '
        Me.KeyButton6.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton6.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton6.KeyToolTip = ""
        Me.KeyButton6.Location = New System.Drawing.Point(222, 2)
        Me.KeyButton6.Name = "KeyButton6"
        Me.KeyButton6.RollOverSensitive = False
        Me.KeyButton6.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton6.Symbol = "6"
        Me.KeyButton6.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton6.SymbolSpecial = ""
        Me.KeyButton6.TabIndex = 5
        '
        'KeyButton8
        '
        Me.KeyButton8.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton8.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton8.KeyToolTip = ""
        Me.KeyButton8.Location = New System.Drawing.Point(310, 2)
        Me.KeyButton8.Name = "KeyButton8"
        Me.KeyButton8.RollOverSensitive = False
        Me.KeyButton8.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton8.Symbol = "8"
        Me.KeyButton8.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton8.SymbolSpecial = ""
        Me.KeyButton8.TabIndex = 7
        '
        'KeyButton9
        '
        Me.KeyButton9.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton9.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton9.KeyToolTip = ""
        Me.KeyButton9.Location = New System.Drawing.Point(354, 2)
        Me.KeyButton9.Name = "KeyButton9"
        Me.KeyButton9.RollOverSensitive = False
        Me.KeyButton9.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton9.Symbol = "9"
        Me.KeyButton9.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton9.SymbolSpecial = ""
        Me.KeyButton9.TabIndex = 8
        '
        'KeyButton12
        '
        Me.KeyButton12.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton12.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton12.KeyToolTip = ""
        Me.KeyButton12.Location = New System.Drawing.Point(486, 2)
        Me.KeyButton12.Name = "KeyButton12"
        Me.KeyButton12.RollOverSensitive = False
        Me.KeyButton12.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton12.Symbol = "12"
        Me.KeyButton12.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton12.SymbolSpecial = ""
        Me.KeyButton12.TabIndex = 11
        '
        'KeyButton13
        '
        Me.KeyButton13.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton13.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton13.KeyToolTip = ""
        Me.KeyButton13.Location = New System.Drawing.Point(530, 2)
        Me.KeyButton13.Name = "KeyButton13"
        Me.KeyButton13.RollOverSensitive = False
        Me.KeyButton13.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton13.Symbol = "13"
        Me.KeyButton13.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton13.SymbolSpecial = ""
        Me.KeyButton13.TabIndex = 12
        '
        'KeyButton14
        '
        Me.KeyButton14.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton14.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton14.KeyToolTip = ""
        Me.KeyButton14.Location = New System.Drawing.Point(574, 2)
        Me.KeyButton14.Name = "KeyButton14"
        Me.KeyButton14.RollOverSensitive = False
        Me.KeyButton14.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton14.Symbol = "14"
        Me.KeyButton14.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton14.SymbolSpecial = ""
        Me.KeyButton14.TabIndex = 13
        '
        'KeyButton15
        '
        Me.KeyButton15.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton15.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton15.KeyToolTip = ""
        Me.KeyButton15.Location = New System.Drawing.Point(618, 2)
        Me.KeyButton15.Name = "KeyButton15"
        Me.KeyButton15.RollOverSensitive = False
        Me.KeyButton15.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton15.Symbol = "15"
        Me.KeyButton15.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton15.SymbolSpecial = ""
        Me.KeyButton15.TabIndex = 14
        '
        'KeyButton16
        '
        Me.KeyButton16.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton16.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton16.KeyToolTip = ""
        Me.KeyButton16.Location = New System.Drawing.Point(662, 2)
        Me.KeyButton16.Name = "KeyButton16"
        Me.KeyButton16.RollOverSensitive = False
        Me.KeyButton16.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton16.Symbol = "16"
        Me.KeyButton16.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton16.SymbolSpecial = ""
        Me.KeyButton16.TabIndex = 15
        '
        'KeyButton17
        '
        Me.KeyButton17.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton17.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton17.KeyToolTip = ""
        Me.KeyButton17.Location = New System.Drawing.Point(706, 2)
        Me.KeyButton17.Name = "KeyButton17"
        Me.KeyButton17.RollOverSensitive = False
        Me.KeyButton17.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton17.Symbol = "17"
        Me.KeyButton17.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton17.SymbolSpecial = ""
        Me.KeyButton17.TabIndex = 16
        '
        'KeyButton18
        '
        Me.KeyButton18.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton18.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton18.KeyToolTip = ""
        Me.KeyButton18.Location = New System.Drawing.Point(750, 2)
        Me.KeyButton18.Name = "KeyButton18"
        Me.KeyButton18.RollOverSensitive = False
        Me.KeyButton18.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton18.Symbol = "18"
        Me.KeyButton18.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton18.SymbolSpecial = ""
        Me.KeyButton18.TabIndex = 17
        '
        'KeyButton19
        '
        Me.KeyButton19.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton19.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton19.KeyToolTip = ""
        Me.KeyButton19.Location = New System.Drawing.Point(794, 2)
        Me.KeyButton19.Name = "KeyButton19"
        Me.KeyButton19.RollOverSensitive = False
        Me.KeyButton19.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton19.Symbol = "19"
        Me.KeyButton19.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton19.SymbolSpecial = ""
        Me.KeyButton19.TabIndex = 18
        '
        'KeyButton20
        '
        Me.KeyButton20.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton20.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton20.KeyToolTip = ""
        Me.KeyButton20.Location = New System.Drawing.Point(838, 2)
        Me.KeyButton20.Name = "KeyButton20"
        Me.KeyButton20.RollOverSensitive = False
        Me.KeyButton20.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton20.Symbol = "20"
        Me.KeyButton20.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton20.SymbolSpecial = ""
        Me.KeyButton20.TabIndex = 19
        '
        'KeyButton21
        '
        Me.KeyButton21.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton21.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton21.KeyToolTip = ""
        Me.KeyButton21.Location = New System.Drawing.Point(882, 2)
        Me.KeyButton21.Name = "KeyButton21"
        Me.KeyButton21.RollOverSensitive = False
        Me.KeyButton21.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton21.Symbol = "21"
        Me.KeyButton21.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton21.SymbolSpecial = ""
        Me.KeyButton21.TabIndex = 20
        '
        'KeyButton22
        '
        Me.KeyButton22.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton22.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton22.KeyToolTip = ""
        Me.KeyButton22.Location = New System.Drawing.Point(926, 2)
        Me.KeyButton22.Name = "KeyButton22"
        Me.KeyButton22.RollOverSensitive = False
        Me.KeyButton22.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton22.Symbol = "22"
        Me.KeyButton22.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton22.SymbolSpecial = ""
        Me.KeyButton22.TabIndex = 21
        '
        'KeyButton23
        '
        Me.KeyButton23.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton23.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton23.KeyToolTip = ""
        Me.KeyButton23.Location = New System.Drawing.Point(2, 44)
        Me.KeyButton23.Name = "KeyButton23"
        Me.KeyButton23.RollOverSensitive = False
        Me.KeyButton23.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton23.Symbol = "23"
        Me.KeyButton23.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton23.SymbolSpecial = ""
        Me.KeyButton23.TabIndex = 22
        '
        'KeyButton24
        '
        Me.KeyButton24.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton24.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton24.KeyToolTip = ""
        Me.KeyButton24.Location = New System.Drawing.Point(46, 44)
        Me.KeyButton24.Name = "KeyButton24"
        Me.KeyButton24.RollOverSensitive = False
        Me.KeyButton24.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton24.Symbol = "24"
        Me.KeyButton24.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton24.SymbolSpecial = ""
        Me.KeyButton24.TabIndex = 23
        '
        'KeyButton25
        '
        Me.KeyButton25.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton25.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton25.KeyToolTip = ""
        Me.KeyButton25.Location = New System.Drawing.Point(90, 44)
        Me.KeyButton25.Name = "KeyButton25"
        Me.KeyButton25.RollOverSensitive = False
        Me.KeyButton25.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton25.Symbol = "25"
        Me.KeyButton25.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton25.SymbolSpecial = ""
        Me.KeyButton25.TabIndex = 24
        '
        'KeyButton26
        '
        Me.KeyButton26.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton26.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton26.KeyToolTip = ""
        Me.KeyButton26.Location = New System.Drawing.Point(134, 44)
        Me.KeyButton26.Name = "KeyButton26"
        Me.KeyButton26.RollOverSensitive = False
        Me.KeyButton26.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton26.Symbol = "26"
        Me.KeyButton26.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton26.SymbolSpecial = ""
        Me.KeyButton26.TabIndex = 25
        '
        'KeyButton27
        '
        Me.KeyButton27.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton27.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton27.KeyToolTip = ""
        Me.KeyButton27.Location = New System.Drawing.Point(178, 44)
        Me.KeyButton27.Name = "KeyButton27"
        Me.KeyButton27.RollOverSensitive = False
        Me.KeyButton27.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton27.Symbol = "27"
        Me.KeyButton27.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton27.SymbolSpecial = ""
        Me.KeyButton27.TabIndex = 26
        '
        'KeyButton28
        '
        Me.KeyButton28.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton28.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton28.KeyToolTip = ""
        Me.KeyButton28.Location = New System.Drawing.Point(222, 44)
        Me.KeyButton28.Name = "KeyButton28"
        Me.KeyButton28.RollOverSensitive = False
        Me.KeyButton28.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton28.Symbol = "28"
        Me.KeyButton28.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton28.SymbolSpecial = ""
        Me.KeyButton28.TabIndex = 27
        '
        'KeyButton29
        '
        Me.KeyButton29.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton29.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton29.KeyToolTip = ""
        Me.KeyButton29.Location = New System.Drawing.Point(266, 44)
        Me.KeyButton29.Name = "KeyButton29"
        Me.KeyButton29.RollOverSensitive = False
        Me.KeyButton29.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton29.Symbol = "29"
        Me.KeyButton29.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton29.SymbolSpecial = ""
        Me.KeyButton29.TabIndex = 28
        '
        'KeyButton30
        '
        Me.KeyButton30.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton30.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton30.KeyToolTip = ""
        Me.KeyButton30.Location = New System.Drawing.Point(310, 44)
        Me.KeyButton30.Name = "KeyButton30"
        Me.KeyButton30.RollOverSensitive = False
        Me.KeyButton30.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton30.Symbol = "30"
        Me.KeyButton30.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton30.SymbolSpecial = ""
        Me.KeyButton30.TabIndex = 29
        '
        'KeyButton31
        '
        Me.KeyButton31.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton31.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton31.KeyToolTip = ""
        Me.KeyButton31.Location = New System.Drawing.Point(354, 44)
        Me.KeyButton31.Name = "KeyButton31"
        Me.KeyButton31.RollOverSensitive = False
        Me.KeyButton31.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton31.Symbol = "31"
        Me.KeyButton31.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton31.SymbolSpecial = ""
        Me.KeyButton31.TabIndex = 30
        '
        'KeyButton32
        '
        Me.KeyButton32.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton32.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton32.KeyToolTip = ""
        Me.KeyButton32.Location = New System.Drawing.Point(398, 44)
        Me.KeyButton32.Name = "KeyButton32"
        Me.KeyButton32.RollOverSensitive = False
        Me.KeyButton32.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton32.Symbol = "32"
        Me.KeyButton32.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton32.SymbolSpecial = ""
        Me.KeyButton32.TabIndex = 31
        '
        'KeyButton33
        '
        Me.KeyButton33.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton33.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton33.KeyToolTip = ""
        Me.KeyButton33.Location = New System.Drawing.Point(442, 44)
        Me.KeyButton33.Name = "KeyButton33"
        Me.KeyButton33.RollOverSensitive = False
        Me.KeyButton33.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton33.Symbol = "33"
        Me.KeyButton33.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton33.SymbolSpecial = ""
        Me.KeyButton33.TabIndex = 32
        '
        'KeyButton34
        '
        Me.KeyButton34.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton34.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton34.KeyToolTip = ""
        Me.KeyButton34.Location = New System.Drawing.Point(486, 44)
        Me.KeyButton34.Name = "KeyButton34"
        Me.KeyButton34.RollOverSensitive = False
        Me.KeyButton34.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton34.Symbol = "34"
        Me.KeyButton34.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton34.SymbolSpecial = ""
        Me.KeyButton34.TabIndex = 33
        '
        'KeyButton35
        '
        Me.KeyButton35.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton35.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton35.KeyToolTip = ""
        Me.KeyButton35.Location = New System.Drawing.Point(530, 44)
        Me.KeyButton35.Name = "KeyButton35"
        Me.KeyButton35.RollOverSensitive = False
        Me.KeyButton35.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton35.Symbol = "35"
        Me.KeyButton35.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton35.SymbolSpecial = ""
        Me.KeyButton35.TabIndex = 34
        '
        'KeyButton36
        '
        Me.KeyButton36.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton36.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton36.KeyToolTip = ""
        Me.KeyButton36.Location = New System.Drawing.Point(574, 44)
        Me.KeyButton36.Name = "KeyButton36"
        Me.KeyButton36.RollOverSensitive = False
        Me.KeyButton36.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton36.Symbol = "36"
        Me.KeyButton36.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton36.SymbolSpecial = ""
        Me.KeyButton36.TabIndex = 36
        '
        'KeyButton37
        '
        Me.KeyButton37.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton37.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton37.KeyToolTip = ""
        Me.KeyButton37.Location = New System.Drawing.Point(618, 44)
        Me.KeyButton37.Name = "KeyButton37"
        Me.KeyButton37.RollOverSensitive = False
        Me.KeyButton37.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton37.Symbol = "37"
        Me.KeyButton37.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton37.SymbolSpecial = ""
        Me.KeyButton37.TabIndex = 37
        '
        'KeyButton38
        '
        Me.KeyButton38.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton38.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton38.KeyToolTip = ""
        Me.KeyButton38.Location = New System.Drawing.Point(662, 44)
        Me.KeyButton38.Name = "KeyButton38"
        Me.KeyButton38.RollOverSensitive = False
        Me.KeyButton38.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton38.Symbol = "38"
        Me.KeyButton38.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton38.SymbolSpecial = ""
        Me.KeyButton38.TabIndex = 38
        '
        'KeyButton39
        '
        Me.KeyButton39.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton39.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton39.KeyToolTip = ""
        Me.KeyButton39.Location = New System.Drawing.Point(706, 44)
        Me.KeyButton39.Name = "KeyButton39"
        Me.KeyButton39.RollOverSensitive = False
        Me.KeyButton39.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton39.Symbol = "39"
        Me.KeyButton39.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton39.SymbolSpecial = ""
        Me.KeyButton39.TabIndex = 39
        '
        'KeyButton40
        '
        Me.KeyButton40.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton40.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton40.KeyToolTip = ""
        Me.KeyButton40.Location = New System.Drawing.Point(750, 44)
        Me.KeyButton40.Name = "KeyButton40"
        Me.KeyButton40.RollOverSensitive = False
        Me.KeyButton40.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton40.Symbol = "40"
        Me.KeyButton40.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton40.SymbolSpecial = ""
        Me.KeyButton40.TabIndex = 40
        '
        'KeyButton41
        '
        Me.KeyButton41.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton41.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton41.KeyToolTip = ""
        Me.KeyButton41.Location = New System.Drawing.Point(794, 44)
        Me.KeyButton41.Name = "KeyButton41"
        Me.KeyButton41.RollOverSensitive = False
        Me.KeyButton41.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton41.Symbol = "41"
        Me.KeyButton41.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton41.SymbolSpecial = ""
        Me.KeyButton41.TabIndex = 41
        '
        'KeyButton42
        '
        Me.KeyButton42.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton42.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton42.KeyToolTip = ""
        Me.KeyButton42.Location = New System.Drawing.Point(838, 44)
        Me.KeyButton42.Name = "KeyButton42"
        Me.KeyButton42.RollOverSensitive = False
        Me.KeyButton42.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton42.Symbol = "42"
        Me.KeyButton42.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton42.SymbolSpecial = ""
        Me.KeyButton42.TabIndex = 42
        '
        'KeyButton43
        '
        Me.KeyButton43.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton43.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton43.KeyToolTip = ""
        Me.KeyButton43.Location = New System.Drawing.Point(882, 44)
        Me.KeyButton43.Name = "KeyButton43"
        Me.KeyButton43.RollOverSensitive = False
        Me.KeyButton43.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton43.Symbol = "43"
        Me.KeyButton43.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton43.SymbolSpecial = ""
        Me.KeyButton43.TabIndex = 43
        '
        'KeyButton44
        '
        Me.KeyButton44.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton44.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton44.KeyToolTip = ""
        Me.KeyButton44.Location = New System.Drawing.Point(926, 44)
        Me.KeyButton44.Name = "KeyButton44"
        Me.KeyButton44.RollOverSensitive = False
        Me.KeyButton44.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton44.Symbol = "44"
        Me.KeyButton44.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton44.SymbolSpecial = ""
        Me.KeyButton44.TabIndex = 44
        '
        'KeyButton45
        '
        Me.KeyButton45.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton45.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton45.KeyToolTip = ""
        Me.KeyButton45.Location = New System.Drawing.Point(2, 86)
        Me.KeyButton45.Name = "KeyButton45"
        Me.KeyButton45.RollOverSensitive = False
        Me.KeyButton45.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton45.Symbol = "45"
        Me.KeyButton45.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton45.SymbolSpecial = ""
        Me.KeyButton45.TabIndex = 45
        '
        'KeyButton46
        '
        Me.KeyButton46.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton46.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton46.KeyToolTip = ""
        Me.KeyButton46.Location = New System.Drawing.Point(46, 86)
        Me.KeyButton46.Name = "KeyButton46"
        Me.KeyButton46.RollOverSensitive = False
        Me.KeyButton46.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton46.Symbol = "46"
        Me.KeyButton46.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton46.SymbolSpecial = ""
        Me.KeyButton46.TabIndex = 46
        '
        'KeyButton47
        '
        Me.KeyButton47.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton47.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton47.KeyToolTip = ""
        Me.KeyButton47.Location = New System.Drawing.Point(90, 86)
        Me.KeyButton47.Name = "KeyButton47"
        Me.KeyButton47.RollOverSensitive = False
        Me.KeyButton47.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton47.Symbol = "47"
        Me.KeyButton47.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton47.SymbolSpecial = ""
        Me.KeyButton47.TabIndex = 47
        '
        'KeyButton48
        '
        Me.KeyButton48.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton48.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton48.KeyToolTip = ""
        Me.KeyButton48.Location = New System.Drawing.Point(134, 86)
        Me.KeyButton48.Name = "KeyButton48"
        Me.KeyButton48.RollOverSensitive = False
        Me.KeyButton48.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton48.Symbol = "48"
        Me.KeyButton48.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton48.SymbolSpecial = ""
        Me.KeyButton48.TabIndex = 48
        '
        'KeyButton49
        '
        Me.KeyButton49.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton49.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton49.KeyToolTip = ""
        Me.KeyButton49.Location = New System.Drawing.Point(178, 86)
        Me.KeyButton49.Name = "KeyButton49"
        Me.KeyButton49.RollOverSensitive = False
        Me.KeyButton49.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton49.Symbol = "49"
        Me.KeyButton49.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton49.SymbolSpecial = ""
        Me.KeyButton49.TabIndex = 49
        '
        'KeyButton50
        '
        Me.KeyButton50.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton50.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton50.KeyToolTip = ""
        Me.KeyButton50.Location = New System.Drawing.Point(222, 86)
        Me.KeyButton50.Name = "KeyButton50"
        Me.KeyButton50.RollOverSensitive = False
        Me.KeyButton50.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton50.Symbol = "50"
        Me.KeyButton50.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton50.SymbolSpecial = ""
        Me.KeyButton50.TabIndex = 50
        '
        'KeyButton51
        '
        Me.KeyButton51.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton51.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton51.KeyToolTip = ""
        Me.KeyButton51.Location = New System.Drawing.Point(266, 86)
        Me.KeyButton51.Name = "KeyButton51"
        Me.KeyButton51.RollOverSensitive = False
        Me.KeyButton51.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton51.Symbol = "51"
        Me.KeyButton51.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton51.SymbolSpecial = ""
        Me.KeyButton51.TabIndex = 51
        '
        'KeyButton52
        '
        Me.KeyButton52.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton52.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton52.KeyToolTip = ""
        Me.KeyButton52.Location = New System.Drawing.Point(310, 86)
        Me.KeyButton52.Name = "KeyButton52"
        Me.KeyButton52.RollOverSensitive = False
        Me.KeyButton52.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton52.Symbol = "52"
        Me.KeyButton52.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton52.SymbolSpecial = ""
        Me.KeyButton52.TabIndex = 52
        '
        'KeyButton53
        '
        Me.KeyButton53.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton53.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton53.KeyToolTip = ""
        Me.KeyButton53.Location = New System.Drawing.Point(354, 86)
        Me.KeyButton53.Name = "KeyButton53"
        Me.KeyButton53.RollOverSensitive = False
        Me.KeyButton53.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton53.Symbol = "53"
        Me.KeyButton53.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton53.SymbolSpecial = ""
        Me.KeyButton53.TabIndex = 53
        '
        'KeyButton54
        '
        Me.KeyButton54.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton54.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton54.KeyToolTip = ""
        Me.KeyButton54.Location = New System.Drawing.Point(398, 86)
        Me.KeyButton54.Name = "KeyButton54"
        Me.KeyButton54.RollOverSensitive = False
        Me.KeyButton54.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton54.Symbol = "54"
        Me.KeyButton54.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton54.SymbolSpecial = ""
        Me.KeyButton54.TabIndex = 54
        '
        'KeyButton55
        '
        Me.KeyButton55.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton55.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton55.KeyToolTip = ""
        Me.KeyButton55.Location = New System.Drawing.Point(442, 86)
        Me.KeyButton55.Name = "KeyButton55"
        Me.KeyButton55.RollOverSensitive = False
        Me.KeyButton55.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton55.Symbol = "55"
        Me.KeyButton55.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton55.SymbolSpecial = ""
        Me.KeyButton55.TabIndex = 55
        '
        'KeyButton56
        '
        Me.KeyButton56.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton56.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton56.KeyToolTip = ""
        Me.KeyButton56.Location = New System.Drawing.Point(486, 86)
        Me.KeyButton56.Name = "KeyButton56"
        Me.KeyButton56.RollOverSensitive = False
        Me.KeyButton56.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton56.Symbol = "56"
        Me.KeyButton56.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton56.SymbolSpecial = ""
        Me.KeyButton56.TabIndex = 56
        '
        'KeyButton57
        '
        Me.KeyButton57.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton57.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton57.KeyToolTip = ""
        Me.KeyButton57.Location = New System.Drawing.Point(530, 86)
        Me.KeyButton57.Name = "KeyButton57"
        Me.KeyButton57.RollOverSensitive = False
        Me.KeyButton57.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton57.Symbol = "57"
        Me.KeyButton57.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton57.SymbolSpecial = ""
        Me.KeyButton57.TabIndex = 57
        '
        'KeyButton58
        '
        Me.KeyButton58.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton58.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton58.KeyToolTip = ""
        Me.KeyButton58.Location = New System.Drawing.Point(574, 86)
        Me.KeyButton58.Name = "KeyButton58"
        Me.KeyButton58.RollOverSensitive = False
        Me.KeyButton58.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton58.Symbol = "58"
        Me.KeyButton58.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton58.SymbolSpecial = ""
        Me.KeyButton58.TabIndex = 58
        '
        'KeyButton59
        '
        Me.KeyButton59.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton59.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton59.KeyToolTip = ""
        Me.KeyButton59.Location = New System.Drawing.Point(618, 86)
        Me.KeyButton59.Name = "KeyButton59"
        Me.KeyButton59.RollOverSensitive = False
        Me.KeyButton59.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton59.Symbol = "59"
        Me.KeyButton59.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton59.SymbolSpecial = ""
        Me.KeyButton59.TabIndex = 59
        '
        'KeyButton60
        '
        Me.KeyButton60.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton60.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton60.KeyToolTip = ""
        Me.KeyButton60.Location = New System.Drawing.Point(662, 86)
        Me.KeyButton60.Name = "KeyButton60"
        Me.KeyButton60.RollOverSensitive = False
        Me.KeyButton60.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton60.Symbol = "60"
        Me.KeyButton60.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton60.SymbolSpecial = ""
        Me.KeyButton60.TabIndex = 60
        '
        'KeyButton61
        '
        Me.KeyButton61.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton61.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton61.KeyToolTip = ""
        Me.KeyButton61.Location = New System.Drawing.Point(706, 86)
        Me.KeyButton61.Name = "KeyButton61"
        Me.KeyButton61.RollOverSensitive = False
        Me.KeyButton61.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton61.Symbol = "61"
        Me.KeyButton61.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton61.SymbolSpecial = ""
        Me.KeyButton61.TabIndex = 61
        '
        'KeyButton62
        '
        Me.KeyButton62.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton62.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton62.KeyToolTip = ""
        Me.KeyButton62.Location = New System.Drawing.Point(750, 86)
        Me.KeyButton62.Name = "KeyButton62"
        Me.KeyButton62.RollOverSensitive = False
        Me.KeyButton62.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton62.Symbol = "62"
        Me.KeyButton62.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton62.SymbolSpecial = ""
        Me.KeyButton62.TabIndex = 62
        '
        'KeyButton63
        '
        Me.KeyButton63.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton63.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton63.KeyToolTip = ""
        Me.KeyButton63.Location = New System.Drawing.Point(794, 86)
        Me.KeyButton63.Name = "KeyButton63"
        Me.KeyButton63.RollOverSensitive = False
        Me.KeyButton63.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton63.Symbol = "63"
        Me.KeyButton63.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton63.SymbolSpecial = ""
        Me.KeyButton63.TabIndex = 63
        '
        'KeyButton64
        '
        Me.KeyButton64.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton64.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton64.KeyToolTip = ""
        Me.KeyButton64.Location = New System.Drawing.Point(838, 86)
        Me.KeyButton64.Name = "KeyButton64"
        Me.KeyButton64.RollOverSensitive = False
        Me.KeyButton64.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton64.Symbol = "64"
        Me.KeyButton64.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton64.SymbolSpecial = ""
        Me.KeyButton64.TabIndex = 64
        '
        'KeyButton65
        '
        Me.KeyButton65.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton65.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton65.KeyToolTip = ""
        Me.KeyButton65.Location = New System.Drawing.Point(882, 86)
        Me.KeyButton65.Name = "KeyButton65"
        Me.KeyButton65.RollOverSensitive = False
        Me.KeyButton65.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton65.Symbol = "65"
        Me.KeyButton65.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton65.SymbolSpecial = ""
        Me.KeyButton65.TabIndex = 65
        '
        'KeyButton66
        '
        Me.KeyButton66.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton66.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton66.KeyToolTip = ""
        Me.KeyButton66.Location = New System.Drawing.Point(926, 86)
        Me.KeyButton66.Name = "KeyButton66"
        Me.KeyButton66.RollOverSensitive = False
        Me.KeyButton66.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton66.Symbol = "66"
        Me.KeyButton66.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton66.SymbolSpecial = ""
        Me.KeyButton66.TabIndex = 66
        '
        'KeyButton67
        '
        Me.KeyButton67.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton67.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton67.KeyToolTip = ""
        Me.KeyButton67.Location = New System.Drawing.Point(2, 128)
        Me.KeyButton67.Name = "KeyButton67"
        Me.KeyButton67.RollOverSensitive = False
        Me.KeyButton67.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton67.Symbol = "67"
        Me.KeyButton67.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton67.SymbolSpecial = ""
        Me.KeyButton67.TabIndex = 67
        '
        'KeyButton68
        '
        Me.KeyButton68.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton68.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton68.KeyToolTip = ""
        Me.KeyButton68.Location = New System.Drawing.Point(46, 128)
        Me.KeyButton68.Name = "KeyButton68"
        Me.KeyButton68.RollOverSensitive = False
        Me.KeyButton68.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton68.Symbol = "68"
        Me.KeyButton68.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton68.SymbolSpecial = ""
        Me.KeyButton68.TabIndex = 68
        '
        'KeyButton70
        '
        Me.KeyButton70.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton70.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton70.KeyToolTip = ""
        Me.KeyButton70.Location = New System.Drawing.Point(134, 128)
        Me.KeyButton70.Name = "KeyButton70"
        Me.KeyButton70.RollOverSensitive = False
        Me.KeyButton70.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton70.Symbol = "70"
        Me.KeyButton70.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton70.SymbolSpecial = ""
        Me.KeyButton70.TabIndex = 70
        '
        'KeyButton69
        '
        Me.KeyButton69.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton69.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton69.KeyToolTip = ""
        Me.KeyButton69.Location = New System.Drawing.Point(90, 128)
        Me.KeyButton69.Name = "KeyButton69"
        Me.KeyButton69.RollOverSensitive = False
        Me.KeyButton69.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton69.Symbol = "69"
        Me.KeyButton69.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton69.SymbolSpecial = ""
        Me.KeyButton69.TabIndex = 69
        '
        'KeyButton72
        '
        Me.KeyButton72.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton72.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton72.KeyToolTip = ""
        Me.KeyButton72.Location = New System.Drawing.Point(222, 128)
        Me.KeyButton72.Name = "KeyButton72"
        Me.KeyButton72.RollOverSensitive = False
        Me.KeyButton72.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton72.Symbol = "72"
        Me.KeyButton72.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton72.SymbolSpecial = ""
        Me.KeyButton72.TabIndex = 72
        '
        'KeyButton71
        '
        Me.KeyButton71.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton71.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton71.KeyToolTip = ""
        Me.KeyButton71.Location = New System.Drawing.Point(178, 128)
        Me.KeyButton71.Name = "KeyButton71"
        Me.KeyButton71.RollOverSensitive = False
        Me.KeyButton71.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton71.Symbol = "71"
        Me.KeyButton71.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton71.SymbolSpecial = ""
        Me.KeyButton71.TabIndex = 71
        '
        'KeyButton74
        '
        Me.KeyButton74.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton74.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton74.KeyToolTip = ""
        Me.KeyButton74.Location = New System.Drawing.Point(310, 128)
        Me.KeyButton74.Name = "KeyButton74"
        Me.KeyButton74.RollOverSensitive = False
        Me.KeyButton74.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton74.Symbol = "74"
        Me.KeyButton74.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton74.SymbolSpecial = ""
        Me.KeyButton74.TabIndex = 74
        '
        'KeyButton73
        '
        Me.KeyButton73.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton73.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton73.KeyToolTip = ""
        Me.KeyButton73.Location = New System.Drawing.Point(266, 128)
        Me.KeyButton73.Name = "KeyButton73"
        Me.KeyButton73.RollOverSensitive = False
        Me.KeyButton73.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton73.Symbol = "73"
        Me.KeyButton73.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton73.SymbolSpecial = ""
        Me.KeyButton73.TabIndex = 73
        '
        'KeyButton75
        '
        Me.KeyButton75.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton75.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton75.KeyToolTip = ""
        Me.KeyButton75.Location = New System.Drawing.Point(354, 128)
        Me.KeyButton75.Name = "KeyButton75"
        Me.KeyButton75.RollOverSensitive = False
        Me.KeyButton75.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton75.Symbol = "75"
        Me.KeyButton75.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton75.SymbolSpecial = ""
        Me.KeyButton75.TabIndex = 82
        '
        'KeyButton76
        '
        Me.KeyButton76.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton76.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton76.KeyToolTip = ""
        Me.KeyButton76.Location = New System.Drawing.Point(398, 128)
        Me.KeyButton76.Name = "KeyButton76"
        Me.KeyButton76.RollOverSensitive = False
        Me.KeyButton76.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton76.Symbol = "76"
        Me.KeyButton76.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton76.SymbolSpecial = ""
        Me.KeyButton76.TabIndex = 81
        '
        'KeyButton77
        '
        Me.KeyButton77.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton77.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton77.KeyToolTip = ""
        Me.KeyButton77.Location = New System.Drawing.Point(442, 128)
        Me.KeyButton77.Name = "KeyButton77"
        Me.KeyButton77.RollOverSensitive = False
        Me.KeyButton77.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton77.Symbol = "77"
        Me.KeyButton77.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton77.SymbolSpecial = ""
        Me.KeyButton77.TabIndex = 80
        '
        'KeyButton79
        '
        Me.KeyButton79.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton79.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton79.KeyToolTip = ""
        Me.KeyButton79.Location = New System.Drawing.Point(530, 128)
        Me.KeyButton79.Name = "KeyButton79"
        Me.KeyButton79.RollOverSensitive = False
        Me.KeyButton79.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton79.Symbol = "79"
        Me.KeyButton79.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton79.SymbolSpecial = ""
        Me.KeyButton79.TabIndex = 78
        '
        'KeyButton80
        '
        Me.KeyButton80.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton80.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton80.KeyToolTip = ""
        Me.KeyButton80.Location = New System.Drawing.Point(574, 128)
        Me.KeyButton80.Name = "KeyButton80"
        Me.KeyButton80.RollOverSensitive = False
        Me.KeyButton80.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton80.Symbol = "80"
        Me.KeyButton80.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton80.SymbolSpecial = ""
        Me.KeyButton80.TabIndex = 77
        '
        'KeyButton81
        '
        Me.KeyButton81.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton81.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton81.KeyToolTip = ""
        Me.KeyButton81.Location = New System.Drawing.Point(618, 128)
        Me.KeyButton81.Name = "KeyButton81"
        Me.KeyButton81.RollOverSensitive = False
        Me.KeyButton81.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton81.Symbol = "81"
        Me.KeyButton81.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton81.SymbolSpecial = ""
        Me.KeyButton81.TabIndex = 76
        '
        'KeyButton78
        '
        Me.KeyButton78.BackColor = System.Drawing.SystemColors.Control
        Me.KeyButton78.Font = New System.Drawing.Font("Angsana New", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyButton78.KeyToolTip = ""
        Me.KeyButton78.Location = New System.Drawing.Point(486, 128)
        Me.KeyButton78.Name = "KeyButton78"
        Me.KeyButton78.RollOverSensitive = False
        Me.KeyButton78.Size = New System.Drawing.Size(42, 40)
        Me.KeyButton78.Symbol = "78"
        Me.KeyButton78.SymbolFont = New System.Drawing.Font("Angsana New", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyButton78.SymbolSpecial = ""
        Me.KeyButton78.TabIndex = 83
        '
        'KeyFrame
        '
        Me.Controls.Add(Me.KeyButton78)
        Me.Controls.Add(Me.KeyButton75)
        Me.Controls.Add(Me.KeyButton76)
        Me.Controls.Add(Me.KeyButton77)
        Me.Controls.Add(Me.KeyButton79)
        Me.Controls.Add(Me.KeyButton80)
        Me.Controls.Add(Me.KeyButton81)
        Me.Controls.Add(Me.KeyButton74)
        Me.Controls.Add(Me.KeyButton73)
        Me.Controls.Add(Me.KeyButton72)
        Me.Controls.Add(Me.KeyButton71)
        Me.Controls.Add(Me.KeyButton70)
        Me.Controls.Add(Me.KeyButton69)
        Me.Controls.Add(Me.KeyButton68)
        Me.Controls.Add(Me.KeyButton67)
        Me.Controls.Add(Me.KeyButton66)
        Me.Controls.Add(Me.KeyButton65)
        Me.Controls.Add(Me.KeyButton64)
        Me.Controls.Add(Me.KeyButton63)
        Me.Controls.Add(Me.KeyButton62)
        Me.Controls.Add(Me.KeyButton61)
        Me.Controls.Add(Me.KeyButton60)
        Me.Controls.Add(Me.KeyButton59)
        Me.Controls.Add(Me.KeyButton58)
        Me.Controls.Add(Me.KeyButton57)
        Me.Controls.Add(Me.KeyButton56)
        Me.Controls.Add(Me.KeyButton55)
        Me.Controls.Add(Me.KeyButton54)
        Me.Controls.Add(Me.KeyButton53)
        Me.Controls.Add(Me.KeyButton52)
        Me.Controls.Add(Me.KeyButton51)
        Me.Controls.Add(Me.KeyButton50)
        Me.Controls.Add(Me.KeyButton49)
        Me.Controls.Add(Me.KeyButton48)
        Me.Controls.Add(Me.KeyButton47)
        Me.Controls.Add(Me.KeyButton46)
        Me.Controls.Add(Me.KeyButton45)
        Me.Controls.Add(Me.KeyButton44)
        Me.Controls.Add(Me.KeyButton43)
        Me.Controls.Add(Me.KeyButton42)
        Me.Controls.Add(Me.KeyButton41)
        Me.Controls.Add(Me.KeyButton40)
        Me.Controls.Add(Me.KeyButton39)
        Me.Controls.Add(Me.KeyButton38)
        Me.Controls.Add(Me.KeyButton37)
        Me.Controls.Add(Me.KeyButton36)
        Me.Controls.Add(Me.KeyButton35)
        Me.Controls.Add(Me.KeyButton34)
        Me.Controls.Add(Me.KeyButton33)
        Me.Controls.Add(Me.KeyButton32)
        Me.Controls.Add(Me.KeyButton31)
        Me.Controls.Add(Me.KeyButton30)
        Me.Controls.Add(Me.KeyButton29)
        Me.Controls.Add(Me.KeyButton28)
        Me.Controls.Add(Me.KeyButton27)
        Me.Controls.Add(Me.KeyButton26)
        Me.Controls.Add(Me.KeyButton25)
        Me.Controls.Add(Me.KeyButton24)
        Me.Controls.Add(Me.KeyButton23)
        Me.Controls.Add(Me.KeyButton22)
        Me.Controls.Add(Me.KeyButton21)
        Me.Controls.Add(Me.KeyButton20)
        Me.Controls.Add(Me.KeyButton19)
        Me.Controls.Add(Me.KeyButton18)
        Me.Controls.Add(Me.KeyButton17)
        Me.Controls.Add(Me.KeyButton16)
        Me.Controls.Add(Me.KeyButton15)
        Me.Controls.Add(Me.KeyButton14)
        Me.Controls.Add(Me.KeyButton13)
        Me.Controls.Add(Me.KeyButton12)
        Me.Controls.Add(Me.KeyButton9)
        Me.Controls.Add(Me.KeyButton8)
        Me.Controls.Add(Me.KeyButton6)
        Me.Controls.Add(Me.KeyButton5)
        Me.Controls.Add(Me.KeyButton3)
        Me.Controls.Add(Me.KeyButton2)
        Me.Controls.Add(Me.KeyButton1)
        Me.Controls.Add(Me.KeyButton10)
        Me.Controls.Add(Me.KeyButton11)
        Me.Controls.Add(Me.KeyButton7)
        Me.Controls.Add(Me.KeyButton4)
        Me.Name = "KeyFrame"
        Me.Size = New System.Drawing.Size(970, 170)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
