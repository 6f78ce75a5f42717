Partial Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'pnZuganzeige
        '
        Me.pnZuganzeige.Controls.Add(Me.pbF23)
        Me.pnZuganzeige.Controls.Add(Me.pbF22)
        Me.pnZuganzeige.Controls.Add(Me.pbF21)
        Me.pnZuganzeige.Controls.Add(Me.pbF20)
        Me.pnZuganzeige.Controls.Add(Me.pbF19)
        Me.pnZuganzeige.Controls.Add(Me.pbF18)
        Me.pnZuganzeige.Controls.Add(Me.pbF31)
        Me.pnZuganzeige.Controls.Add(Me.pbF30)
        Me.pnZuganzeige.Controls.Add(Me.pbF29)
        Me.pnZuganzeige.Controls.Add(Me.pbF28)
        Me.pnZuganzeige.Controls.Add(Me.pbF27)
        Me.pnZuganzeige.Controls.Add(Me.pbF26)
        Me.pnZuganzeige.Controls.Add(Me.pbF25)
        Me.pnZuganzeige.Controls.Add(Me.pbF17)
        Me.pnZuganzeige.Controls.Add(Me.pbF16)
        Me.pnZuganzeige.Controls.Add(Me.pbF15)
        Me.pnZuganzeige.Controls.Add(Me.pbF14)
        Me.pnZuganzeige.Controls.Add(Me.pbF13)
        Me.pnZuganzeige.Controls.Add(Me.pbF12)
        Me.pnZuganzeige.Controls.Add(Me.pbF11)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F40)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F38)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F33)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F36)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F32)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F31)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F23)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F15)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F29)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F30)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F22)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F23)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F18)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F21)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F24)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F17)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F25)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F12)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F26)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F13)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F11)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F15)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F16)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F19)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F27)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F28)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F14)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F20)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F13)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F21)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F22)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F11)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F12)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F35)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F39)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F40)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F34)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F36)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F33)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F37)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F38)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F31)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F32)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F45)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F49)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F50)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F44)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F46)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F43)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F47)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F48)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F41)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F42)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F10)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F9)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F7)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F6)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F5)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F4)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F2)
        Me.pnZuganzeige.Controls.Add(Me.pbF6)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F1)
        Me.pnZuganzeige.Controls.Add(Me.pbF9)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F3)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F6)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F5)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F10)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F1)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F4)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F9)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F2)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F10)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F9)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F3)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F8)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F1)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F2)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F8)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F7)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F3)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F4)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F7)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F5)
        Me.pnZuganzeige.Controls.Add(Me.lblName_F6)
        Me.pnZuganzeige.Controls.Add(Me.pbF2)
        Me.pnZuganzeige.Controls.Add(Me.pbF1)
        Me.pnZuganzeige.Controls.Add(Me.pbF5)
        Me.pnZuganzeige.Controls.Add(Me.pbF10)
        Me.pnZuganzeige.Controls.Add(Me.pbF7)
        Me.pnZuganzeige.Controls.Add(Me.pbF4)
        Me.pnZuganzeige.Controls.Add(Me.pbF3)
        Me.pnZuganzeige.Controls.Add(Me.pbF8)
        Me.pnZuganzeige.Location = New System.Drawing.Point(74, 450)
        Me.pnZuganzeige.Name = "pnZuganzeige"
        Me.pnZuganzeige.Size = New System.Drawing.Size(958, 235)
        Me.pnZuganzeige.TabIndex = 0
        '
        'gbBremse_F30
        '
        Me.gbBremse_F30.Controls.Add(Me.lbl_F30_Bremsgewicht_voll)
        Me.gbBremse_F30.Controls.Add(Me.lbl_F30_Bremsgewicht_leer)
        Me.gbBremse_F30.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F30.Name = "gbBremse_F30"
        Me.gbBremse_F30.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F30.TabIndex = 97
        Me.gbBremse_F30.TabStop = False
        Me.gbBremse_F30.Text = "Bremse"
        Me.gbBremse_F30.Visible = False
        '
        'lbl_F30_Bremsgewicht_voll
        '
        Me.lbl_F30_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F30_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F30_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F30_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F30_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F30_Bremsgewicht_voll.Name = "lbl_F30_Bremsgewicht_voll"
        Me.lbl_F30_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F30_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F30_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F30_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F30_Bremsgewicht_leer
        '
        Me.lbl_F30_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F30_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F30_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F30_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F30_Bremsgewicht_leer.Name = "lbl_F30_Bremsgewicht_leer"
        Me.lbl_F30_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F30_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F30_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F20
        '
        Me.gbBremse_F20.Controls.Add(Me.lbl_F20_Bremsgewicht_voll)
        Me.gbBremse_F20.Controls.Add(Me.lbl_F20_Bremsgewicht_leer)
        Me.gbBremse_F20.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F20.Name = "gbBremse_F20"
        Me.gbBremse_F20.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F20.TabIndex = 97
        Me.gbBremse_F20.TabStop = False
        Me.gbBremse_F20.Text = "Bremse"
        Me.gbBremse_F20.Visible = False
        '
        'lbl_F20_Bremsgewicht_voll
        '
        Me.lbl_F20_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F20_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F20_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F20_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F20_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F20_Bremsgewicht_voll.Name = "lbl_F20_Bremsgewicht_voll"
        Me.lbl_F20_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F20_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F20_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F20_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F20_Bremsgewicht_leer
        '
        Me.lbl_F20_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F20_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F20_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F20_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F20_Bremsgewicht_leer.Name = "lbl_F20_Bremsgewicht_leer"
        Me.lbl_F20_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F20_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F20_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F16
        '
        Me.gbBremse_F16.Controls.Add(Me.lbl_F16_Bremsgewicht_voll)
        Me.gbBremse_F16.Controls.Add(Me.lbl_F16_Bremsgewicht_leer)
        Me.gbBremse_F16.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F16.Name = "gbBremse_F16"
        Me.gbBremse_F16.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F16.TabIndex = 102
        Me.gbBremse_F16.TabStop = False
        Me.gbBremse_F16.Text = "Bremse"
        Me.gbBremse_F16.Visible = False
        '
        'lbl_F16_Bremsgewicht_voll
        '
        Me.lbl_F16_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F16_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F16_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F16_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F16_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F16_Bremsgewicht_voll.Name = "lbl_F16_Bremsgewicht_voll"
        Me.lbl_F16_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F16_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F16_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F16_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F16_Bremsgewicht_leer
        '
        Me.lbl_F16_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F16_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F16_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F16_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F16_Bremsgewicht_leer.Name = "lbl_F16_Bremsgewicht_leer"
        Me.lbl_F16_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F16_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F16_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F40
        '
        Me.gbLadung_F40.Controls.Add(Me.clbF40)
        Me.gbLadung_F40.Controls.Add(Me.Label48)
        Me.gbLadung_F40.Controls.Add(Me.txtLadung_F40)
        Me.gbLadung_F40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F40.Location = New System.Drawing.Point(308, 741)
        Me.gbLadung_F40.Name = "gbLadung_F40"
        Me.gbLadung_F40.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F40.TabIndex = 202
        Me.gbLadung_F40.TabStop = False
        Me.gbLadung_F40.Text = "Ladung (to)"
        Me.gbLadung_F40.Visible = False
        '
        'clbF40
        '
        Me.clbF40.FormattingEnabled = True
        Me.clbF40.Items.AddRange(New Object() {""})
        Me.clbF40.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF40.Name = "clbF40"
        Me.clbF40.Size = New System.Drawing.Size(110, 34)
        Me.clbF40.TabIndex = 2
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(5, 47)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(44, 13)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Assitent"
        '
        'gbLadung_F20
        '
        Me.gbLadung_F20.Controls.Add(Me.clbF20)
        Me.gbLadung_F20.Controls.Add(Me.Label37)
        Me.gbLadung_F20.Controls.Add(Me.txtLadung_F20)
        Me.gbLadung_F20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F20.Location = New System.Drawing.Point(660, 552)
        Me.gbLadung_F20.Name = "gbLadung_F20"
        Me.gbLadung_F20.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F20.TabIndex = 90
        Me.gbLadung_F20.TabStop = False
        Me.gbLadung_F20.Text = "Ladung (to)"
        Me.gbLadung_F20.Visible = False
        '
        'clbF20
        '
        Me.clbF20.FormattingEnabled = True
        Me.clbF20.Items.AddRange(New Object() {""})
        Me.clbF20.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF20.Name = "clbF20"
        Me.clbF20.Size = New System.Drawing.Size(110, 34)
        Me.clbF20.TabIndex = 2
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(5, 47)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 13)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "Assitent"
        '
        'gbBremse_F17
        '
        Me.gbBremse_F17.Controls.Add(Me.lbl_F17_Bremsgewicht_voll)
        Me.gbBremse_F17.Controls.Add(Me.lbl_F17_Bremsgewicht_leer)
        Me.gbBremse_F17.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F17.Name = "gbBremse_F17"
        Me.gbBremse_F17.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F17.TabIndex = 96
        Me.gbBremse_F17.TabStop = False
        Me.gbBremse_F17.Text = "Bremse"
        Me.gbBremse_F17.Visible = False
        '
        'lbl_F17_Bremsgewicht_voll
        '
        Me.lbl_F17_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F17_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F17_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F17_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F17_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F17_Bremsgewicht_voll.Name = "lbl_F17_Bremsgewicht_voll"
        Me.lbl_F17_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F17_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F17_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F17_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F17_Bremsgewicht_leer
        '
        Me.lbl_F17_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F17_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F17_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F17_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F17_Bremsgewicht_leer.Name = "lbl_F17_Bremsgewicht_leer"
        Me.lbl_F17_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F17_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F17_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F26
        '
        Me.gbBremse_F26.Controls.Add(Me.lbl_F26_Bremsgewicht_voll)
        Me.gbBremse_F26.Controls.Add(Me.lbl_F26_Bremsgewicht_leer)
        Me.gbBremse_F26.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F26.Name = "gbBremse_F26"
        Me.gbBremse_F26.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F26.TabIndex = 102
        Me.gbBremse_F26.TabStop = False
        Me.gbBremse_F26.Text = "Bremse"
        Me.gbBremse_F26.Visible = False
        '
        'lbl_F26_Bremsgewicht_voll
        '
        Me.lbl_F26_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F26_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F26_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F26_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F26_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F26_Bremsgewicht_voll.Name = "lbl_F26_Bremsgewicht_voll"
        Me.lbl_F26_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F26_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F26_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F26_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F26_Bremsgewicht_leer
        '
        Me.lbl_F26_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F26_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F26_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F26_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F26_Bremsgewicht_leer.Name = "lbl_F26_Bremsgewicht_leer"
        Me.lbl_F26_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F26_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F26_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F18
        '
        Me.gbBremse_F18.Controls.Add(Me.lbl_F18_Bremsgewicht_voll)
        Me.gbBremse_F18.Controls.Add(Me.lbl_F18_Bremsgewicht_leer)
        Me.gbBremse_F18.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F18.Name = "gbBremse_F18"
        Me.gbBremse_F18.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F18.TabIndex = 101
        Me.gbBremse_F18.TabStop = False
        Me.gbBremse_F18.Text = "Bremse"
        Me.gbBremse_F18.Visible = False
        '
        'lbl_F18_Bremsgewicht_voll
        '
        Me.lbl_F18_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F18_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F18_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F18_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F18_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F18_Bremsgewicht_voll.Name = "lbl_F18_Bremsgewicht_voll"
        Me.lbl_F18_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F18_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F18_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F18_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F18_Bremsgewicht_leer
        '
        Me.lbl_F18_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F18_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F18_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F18_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F18_Bremsgewicht_leer.Name = "lbl_F18_Bremsgewicht_leer"
        Me.lbl_F18_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F18_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F18_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F19
        '
        Me.gbLadung_F19.Controls.Add(Me.clbF19)
        Me.gbLadung_F19.Controls.Add(Me.Label36)
        Me.gbLadung_F19.Controls.Add(Me.txtLadung_F19)
        Me.gbLadung_F19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F19.Location = New System.Drawing.Point(323, 632)
        Me.gbLadung_F19.Name = "gbLadung_F19"
        Me.gbLadung_F19.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F19.TabIndex = 90
        Me.gbLadung_F19.TabStop = False
        Me.gbLadung_F19.Text = "Ladung (to)"
        Me.gbLadung_F19.Visible = False
        '
        'clbF19
        '
        Me.clbF19.FormattingEnabled = True
        Me.clbF19.Items.AddRange(New Object() {""})
        Me.clbF19.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF19.Name = "clbF19"
        Me.clbF19.Size = New System.Drawing.Size(110, 34)
        Me.clbF19.TabIndex = 2
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(5, 47)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Assitent"
        '
        'gbBremse_F19
        '
        Me.gbBremse_F19.Controls.Add(Me.lbl_F19_Bremsgewicht_voll)
        Me.gbBremse_F19.Controls.Add(Me.lbl_F19_Bremsgewicht_leer)
        Me.gbBremse_F19.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F19.Name = "gbBremse_F19"
        Me.gbBremse_F19.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F19.TabIndex = 98
        Me.gbBremse_F19.TabStop = False
        Me.gbBremse_F19.Text = "Bremse"
        Me.gbBremse_F19.Visible = False
        '
        'lbl_F19_Bremsgewicht_voll
        '
        Me.lbl_F19_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F19_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F19_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F19_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F19_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F19_Bremsgewicht_voll.Name = "lbl_F19_Bremsgewicht_voll"
        Me.lbl_F19_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F19_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F19_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F19_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F19_Bremsgewicht_leer
        '
        Me.lbl_F19_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F19_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F19_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F19_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F19_Bremsgewicht_leer.Name = "lbl_F19_Bremsgewicht_leer"
        Me.lbl_F19_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F19_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F19_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F27
        '
        Me.gbBremse_F27.Controls.Add(Me.lbl_F27_Bremsgewicht_voll)
        Me.gbBremse_F27.Controls.Add(Me.lbl_F27_Bremsgewicht_leer)
        Me.gbBremse_F27.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F27.Name = "gbBremse_F27"
        Me.gbBremse_F27.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F27.TabIndex = 96
        Me.gbBremse_F27.TabStop = False
        Me.gbBremse_F27.Text = "Bremse"
        Me.gbBremse_F27.Visible = False
        '
        'lbl_F27_Bremsgewicht_voll
        '
        Me.lbl_F27_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F27_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F27_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F27_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F27_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F27_Bremsgewicht_voll.Name = "lbl_F27_Bremsgewicht_voll"
        Me.lbl_F27_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F27_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F27_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F27_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F27_Bremsgewicht_leer
        '
        Me.lbl_F27_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F27_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F27_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F27_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F27_Bremsgewicht_leer.Name = "lbl_F27_Bremsgewicht_leer"
        Me.lbl_F27_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F27_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F27_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F28
        '
        Me.gbBremse_F28.Controls.Add(Me.lbl_F28_Bremsgewicht_voll)
        Me.gbBremse_F28.Controls.Add(Me.lbl_F28_Bremsgewicht_leer)
        Me.gbBremse_F28.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F28.Name = "gbBremse_F28"
        Me.gbBremse_F28.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F28.TabIndex = 101
        Me.gbBremse_F28.TabStop = False
        Me.gbBremse_F28.Text = "Bremse"
        Me.gbBremse_F28.Visible = False
        '
        'lbl_F28_Bremsgewicht_voll
        '
        Me.lbl_F28_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F28_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F28_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F28_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F28_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F28_Bremsgewicht_voll.Name = "lbl_F28_Bremsgewicht_voll"
        Me.lbl_F28_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F28_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F28_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F28_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F28_Bremsgewicht_leer
        '
        Me.lbl_F28_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F28_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F28_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F28_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F28_Bremsgewicht_leer.Name = "lbl_F28_Bremsgewicht_leer"
        Me.lbl_F28_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F28_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F28_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F41
        '
        Me.gbBremse_F41.Controls.Add(Me.lbl_F41_Bremsgewicht_voll)
        Me.gbBremse_F41.Controls.Add(Me.lbl_F41_Bremsgewicht_leer)
        Me.gbBremse_F41.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F41.Name = "gbBremse_F41"
        Me.gbBremse_F41.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F41.TabIndex = 107
        Me.gbBremse_F41.TabStop = False
        Me.gbBremse_F41.Text = "Bremse"
        Me.gbBremse_F41.Visible = False
        '
        'lbl_F41_Bremsgewicht_voll
        '
        Me.lbl_F41_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F41_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F41_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F41_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F41_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F41_Bremsgewicht_voll.Name = "lbl_F41_Bremsgewicht_voll"
        Me.lbl_F41_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F41_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F41_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F41_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F41_Bremsgewicht_leer
        '
        Me.lbl_F41_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F41_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F41_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F41_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F41_Bremsgewicht_leer.Name = "lbl_F41_Bremsgewicht_leer"
        Me.lbl_F41_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F41_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F41_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F46
        '
        Me.gbBremse_F46.Controls.Add(Me.lbl_F46_Bremsgewicht_voll)
        Me.gbBremse_F46.Controls.Add(Me.lbl_F46_Bremsgewicht_leer)
        Me.gbBremse_F46.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F46.Name = "gbBremse_F46"
        Me.gbBremse_F46.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F46.TabIndex = 107
        Me.gbBremse_F46.TabStop = False
        Me.gbBremse_F46.Text = "Bremse"
        Me.gbBremse_F46.Visible = False
        '
        'lbl_F46_Bremsgewicht_voll
        '
        Me.lbl_F46_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F46_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F46_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F46_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F46_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F46_Bremsgewicht_voll.Name = "lbl_F46_Bremsgewicht_voll"
        Me.lbl_F46_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F46_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F46_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F46_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F46_Bremsgewicht_leer
        '
        Me.lbl_F46_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F46_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F46_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F46_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F46_Bremsgewicht_leer.Name = "lbl_F46_Bremsgewicht_leer"
        Me.lbl_F46_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F46_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F46_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F42
        '
        Me.gbBremse_F42.Controls.Add(Me.lbl_F42_Bremsgewicht_voll)
        Me.gbBremse_F42.Controls.Add(Me.lbl_F42_Bremsgewicht_leer)
        Me.gbBremse_F42.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F42.Name = "gbBremse_F42"
        Me.gbBremse_F42.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F42.TabIndex = 103
        Me.gbBremse_F42.TabStop = False
        Me.gbBremse_F42.Text = "Bremse"
        Me.gbBremse_F42.Visible = False
        '
        'lbl_F42_Bremsgewicht_voll
        '
        Me.lbl_F42_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F42_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F42_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F42_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F42_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F42_Bremsgewicht_voll.Name = "lbl_F42_Bremsgewicht_voll"
        Me.lbl_F42_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F42_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F42_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F42_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F42_Bremsgewicht_leer
        '
        Me.lbl_F42_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F42_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F42_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F42_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F42_Bremsgewicht_leer.Name = "lbl_F42_Bremsgewicht_leer"
        Me.lbl_F42_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F42_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F42_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F48
        '
        Me.gbBremse_F48.Controls.Add(Me.lbl_F48_Bremsgewicht_voll)
        Me.gbBremse_F48.Controls.Add(Me.lbl_F48_Bremsgewicht_leer)
        Me.gbBremse_F48.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F48.Name = "gbBremse_F48"
        Me.gbBremse_F48.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F48.TabIndex = 106
        Me.gbBremse_F48.TabStop = False
        Me.gbBremse_F48.Text = "Bremse"
        Me.gbBremse_F48.Visible = False
        '
        'lbl_F48_Bremsgewicht_voll
        '
        Me.lbl_F48_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F48_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F48_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F48_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F48_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F48_Bremsgewicht_voll.Name = "lbl_F48_Bremsgewicht_voll"
        Me.lbl_F48_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F48_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F48_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F48_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F48_Bremsgewicht_leer
        '
        Me.lbl_F48_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F48_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F48_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F48_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F48_Bremsgewicht_leer.Name = "lbl_F48_Bremsgewicht_leer"
        Me.lbl_F48_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F48_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F48_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F43
        '
        Me.gbBremse_F43.Controls.Add(Me.lbl_F43_Bremsgewicht_voll)
        Me.gbBremse_F43.Controls.Add(Me.lbl_F43_Bremsgewicht_leer)
        Me.gbBremse_F43.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F43.Name = "gbBremse_F43"
        Me.gbBremse_F43.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F43.TabIndex = 106
        Me.gbBremse_F43.TabStop = False
        Me.gbBremse_F43.Text = "Bremse"
        Me.gbBremse_F43.Visible = False
        '
        'lbl_F43_Bremsgewicht_voll
        '
        Me.lbl_F43_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F43_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F43_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F43_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F43_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F43_Bremsgewicht_voll.Name = "lbl_F43_Bremsgewicht_voll"
        Me.lbl_F43_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F43_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F43_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F43_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F43_Bremsgewicht_leer
        '
        Me.lbl_F43_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F43_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F43_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F43_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F43_Bremsgewicht_leer.Name = "lbl_F43_Bremsgewicht_leer"
        Me.lbl_F43_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F43_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F43_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F18
        '
        Me.gbLadung_F18.Controls.Add(Me.clbF18)
        Me.gbLadung_F18.Controls.Add(Me.Label35)
        Me.gbLadung_F18.Controls.Add(Me.txtLadung_F18)
        Me.gbLadung_F18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F18.Location = New System.Drawing.Point(165, 637)
        Me.gbLadung_F18.Name = "gbLadung_F18"
        Me.gbLadung_F18.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F18.TabIndex = 90
        Me.gbLadung_F18.TabStop = False
        Me.gbLadung_F18.Text = "Ladung (to)"
        Me.gbLadung_F18.Visible = False
        '
        'clbF18
        '
        Me.clbF18.FormattingEnabled = True
        Me.clbF18.Items.AddRange(New Object() {""})
        Me.clbF18.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF18.Name = "clbF18"
        Me.clbF18.Size = New System.Drawing.Size(110, 34)
        Me.clbF18.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Assitent"
        '
        'gbBremse_F44
        '
        Me.gbBremse_F44.Controls.Add(Me.lbl_F44_Bremsgewicht_voll)
        Me.gbBremse_F44.Controls.Add(Me.lbl_F44_Bremsgewicht_leer)
        Me.gbBremse_F44.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F44.Name = "gbBremse_F44"
        Me.gbBremse_F44.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F44.TabIndex = 105
        Me.gbBremse_F44.TabStop = False
        Me.gbBremse_F44.Text = "Bremse"
        Me.gbBremse_F44.Visible = False
        '
        'lbl_F44_Bremsgewicht_voll
        '
        Me.lbl_F44_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F44_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F44_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F44_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F44_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F44_Bremsgewicht_voll.Name = "lbl_F44_Bremsgewicht_voll"
        Me.lbl_F44_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F44_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F44_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F44_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F44_Bremsgewicht_leer
        '
        Me.lbl_F44_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F44_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F44_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F44_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F44_Bremsgewicht_leer.Name = "lbl_F44_Bremsgewicht_leer"
        Me.lbl_F44_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F44_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F44_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F12
        '
        Me.gbLadung_F12.Controls.Add(Me.clbF12)
        Me.gbLadung_F12.Controls.Add(Me.Label29)
        Me.gbLadung_F12.Controls.Add(Me.txtLadung_F12)
        Me.gbLadung_F12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F12.Location = New System.Drawing.Point(323, 533)
        Me.gbLadung_F12.Name = "gbLadung_F12"
        Me.gbLadung_F12.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F12.TabIndex = 90
        Me.gbLadung_F12.TabStop = False
        Me.gbLadung_F12.Text = "Ladung (to)"
        Me.gbLadung_F12.Visible = False
        '
        'clbF12
        '
        Me.clbF12.FormattingEnabled = True
        Me.clbF12.Items.AddRange(New Object() {""})
        Me.clbF12.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF12.Name = "clbF12"
        Me.clbF12.Size = New System.Drawing.Size(110, 34)
        Me.clbF12.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(5, 47)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Assitent"
        '
        'gbLadung_F15
        '
        Me.gbLadung_F15.Controls.Add(Me.clbF15)
        Me.gbLadung_F15.Controls.Add(Me.Label32)
        Me.gbLadung_F15.Controls.Add(Me.txtLadung_F15)
        Me.gbLadung_F15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F15.Location = New System.Drawing.Point(788, 514)
        Me.gbLadung_F15.Name = "gbLadung_F15"
        Me.gbLadung_F15.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F15.TabIndex = 90
        Me.gbLadung_F15.TabStop = False
        Me.gbLadung_F15.Text = "Ladung (to)"
        Me.gbLadung_F15.Visible = False
        '
        'clbF15
        '
        Me.clbF15.FormattingEnabled = True
        Me.clbF15.Items.AddRange(New Object() {""})
        Me.clbF15.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF15.Name = "clbF15"
        Me.clbF15.Size = New System.Drawing.Size(110, 34)
        Me.clbF15.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(5, 47)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Assitent"
        '
        'gbLadung_F17
        '
        Me.gbLadung_F17.Controls.Add(Me.clbF17)
        Me.gbLadung_F17.Controls.Add(Me.Label34)
        Me.gbLadung_F17.Controls.Add(Me.txtLadung_F17)
        Me.gbLadung_F17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F17.Location = New System.Drawing.Point(323, 481)
        Me.gbLadung_F17.Name = "gbLadung_F17"
        Me.gbLadung_F17.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F17.TabIndex = 90
        Me.gbLadung_F17.TabStop = False
        Me.gbLadung_F17.Text = "Ladung (to)"
        Me.gbLadung_F17.Visible = False
        '
        'clbF17
        '
        Me.clbF17.FormattingEnabled = True
        Me.clbF17.Items.AddRange(New Object() {""})
        Me.clbF17.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF17.Name = "clbF17"
        Me.clbF17.Size = New System.Drawing.Size(110, 34)
        Me.clbF17.TabIndex = 2
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(5, 47)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Assitent"
        '
        'gbLadung_F14
        '
        Me.gbLadung_F14.Controls.Add(Me.clbF14)
        Me.gbLadung_F14.Controls.Add(Me.Label31)
        Me.gbLadung_F14.Controls.Add(Me.txtLadung_F14)
        Me.gbLadung_F14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F14.Location = New System.Drawing.Point(323, 585)
        Me.gbLadung_F14.Name = "gbLadung_F14"
        Me.gbLadung_F14.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F14.TabIndex = 90
        Me.gbLadung_F14.TabStop = False
        Me.gbLadung_F14.Text = "Ladung (to)"
        Me.gbLadung_F14.Visible = False
        '
        'clbF14
        '
        Me.clbF14.FormattingEnabled = True
        Me.clbF14.Items.AddRange(New Object() {""})
        Me.clbF14.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF14.Name = "clbF14"
        Me.clbF14.Size = New System.Drawing.Size(110, 34)
        Me.clbF14.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Assitent"
        '
        'gbLadung_F16
        '
        Me.gbLadung_F16.Controls.Add(Me.clbF16)
        Me.gbLadung_F16.Controls.Add(Me.Label33)
        Me.gbLadung_F16.Controls.Add(Me.txtLadung_F16)
        Me.gbLadung_F16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F16.Location = New System.Drawing.Point(195, 481)
        Me.gbLadung_F16.Name = "gbLadung_F16"
        Me.gbLadung_F16.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F16.TabIndex = 90
        Me.gbLadung_F16.TabStop = False
        Me.gbLadung_F16.Text = "Ladung (to)"
        Me.gbLadung_F16.Visible = False
        '
        'clbF16
        '
        Me.clbF16.FormattingEnabled = True
        Me.clbF16.Items.AddRange(New Object() {""})
    End Sub

End Class
