Partial Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.lbl_F11_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F11_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F11_Bremsgewicht_leer.Text = "XX"
        '
        'lblName_F15
        '
        Me.lblName_F15.AutoSize = True
        Me.lblName_F15.Location = New System.Drawing.Point(866, 373)
        Me.lblName_F15.Name = "lblName_F15"
        Me.lblName_F15.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F15.TabIndex = 127
        Me.lblName_F15.Text = "Label6"
        Me.lblName_F15.Visible = False
        '
        'lblName_F16
        '
        Me.lblName_F16.AutoSize = True
        Me.lblName_F16.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F16.Name = "lblName_F16"
        Me.lblName_F16.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F16.TabIndex = 128
        Me.lblName_F16.Text = "Label6"
        Me.lblName_F16.Visible = False
        '
        'lblName_F19
        '
        Me.lblName_F19.AutoSize = True
        Me.lblName_F19.Location = New System.Drawing.Point(866, 371)
        Me.lblName_F19.Name = "lblName_F19"
        Me.lblName_F19.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F19.TabIndex = 113
        Me.lblName_F19.Text = "Label6"
        Me.lblName_F19.Visible = False
        '
        'lblName_F27
        '
        Me.lblName_F27.AutoSize = True
        Me.lblName_F27.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F27.Name = "lblName_F27"
        Me.lblName_F27.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F27.TabIndex = 121
        Me.lblName_F27.Text = "Label6"
        Me.lblName_F27.Visible = False
        '
        'lblName_F28
        '
        Me.lblName_F28.AutoSize = True
        Me.lblName_F28.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F28.Name = "lblName_F28"
        Me.lblName_F28.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F28.TabIndex = 122
        Me.lblName_F28.Text = "Label6"
        Me.lblName_F28.Visible = False
        '
        'lblName_F14
        '
        Me.lblName_F14.AutoSize = True
        Me.lblName_F14.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F14.Name = "lblName_F14"
        Me.lblName_F14.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F14.TabIndex = 120
        Me.lblName_F14.Text = "Label6"
        Me.lblName_F14.Visible = False
        '
        'lblName_F20
        '
        Me.lblName_F20.AutoSize = True
        Me.lblName_F20.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F20.Name = "lblName_F20"
        Me.lblName_F20.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F20.TabIndex = 114
        Me.lblName_F20.Text = "Label6"
        Me.lblName_F20.Visible = False
        '
        'lblName_F13
        '
        Me.lblName_F13.AutoSize = True
        Me.lblName_F13.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F13.Name = "lblName_F13"
        Me.lblName_F13.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F13.TabIndex = 119
        Me.lblName_F13.Text = "Label6"
        Me.lblName_F13.Visible = False
        '
        'lblName_F21
        '
        Me.lblName_F21.AutoSize = True
        Me.lblName_F21.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F21.Name = "lblName_F21"
        Me.lblName_F21.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F21.TabIndex = 115
        Me.lblName_F21.Text = "Label6"
        Me.lblName_F21.Visible = False
        '
        'lblName_F22
        '
        Me.lblName_F22.AutoSize = True
        Me.lblName_F22.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F22.Name = "lblName_F22"
        Me.lblName_F22.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F22.TabIndex = 116
        Me.lblName_F22.Text = "Label6"
        Me.lblName_F22.Visible = False
        '
        'lblName_F11
        '
        Me.lblName_F11.AutoSize = True
        Me.lblName_F11.Location = New System.Drawing.Point(866, 373)
        Me.lblName_F11.Name = "lblName_F11"
        Me.lblName_F11.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F11.TabIndex = 117
        Me.lblName_F11.Text = "Label6"
        Me.lblName_F11.Visible = False
        '
        'lblName_F12
        '
        Me.lblName_F12.AutoSize = True
        Me.lblName_F12.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F12.Name = "lblName_F12"
        Me.lblName_F12.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F12.TabIndex = 118
        Me.lblName_F12.Text = "Label6"
        Me.lblName_F12.Visible = False
        '
        'lblName_F35
        '
        Me.lblName_F35.AutoSize = True
        Me.lblName_F35.Location = New System.Drawing.Point(866, 369)
        Me.lblName_F35.Name = "lblName_F35"
        Me.lblName_F35.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F35.TabIndex = 103
        Me.lblName_F35.Text = "Label6"
        Me.lblName_F35.Visible = False
        '
        'lblName_F39
        '
        Me.lblName_F39.AutoSize = True
        Me.lblName_F39.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F39.Name = "lblName_F39"
        Me.lblName_F39.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F39.TabIndex = 111
        Me.lblName_F39.Text = "Label6"
        Me.lblName_F39.Visible = False
        '
        'lblName_F40
        '
        Me.lblName_F40.AutoSize = True
        Me.lblName_F40.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F40.Name = "lblName_F40"
        Me.lblName_F40.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F40.TabIndex = 112
        Me.lblName_F40.Text = "Label6"
        Me.lblName_F40.Visible = False
        '
        'lblName_F34
        '
        Me.lblName_F34.AutoSize = True
        Me.lblName_F34.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F34.Name = "lblName_F34"
        Me.lblName_F34.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F34.TabIndex = 110
        Me.lblName_F34.Text = "Label6"
        Me.lblName_F34.Visible = False
        '
        'lblName_F36
        '
        Me.lblName_F36.AutoSize = True
        Me.lblName_F36.Location = New System.Drawing.Point(866, 384)
        Me.lblName_F36.Name = "lblName_F36"
        Me.lblName_F36.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F36.TabIndex = 104
        Me.lblName_F36.Text = "Label6"
        Me.lblName_F36.Visible = False
        '
        'lblName_F33
        '
        Me.lblName_F33.AutoSize = True
        Me.lblName_F33.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F33.Name = "lblName_F33"
        Me.lblName_F33.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F33.TabIndex = 109
        Me.lblName_F33.Text = "Label6"
        Me.lblName_F33.Visible = False
        '
        'lblName_F37
        '
        Me.lblName_F37.AutoSize = True
        Me.lblName_F37.Location = New System.Drawing.Point(866, 397)
        Me.lblName_F37.Name = "lblName_F37"
        Me.lblName_F37.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F37.TabIndex = 105
        Me.lblName_F37.Text = "Label6"
        Me.lblName_F37.Visible = False
        '
        'lblName_F38
        '
        Me.lblName_F38.AutoSize = True
        Me.lblName_F38.Location = New System.Drawing.Point(866, 410)
        Me.lblName_F38.Name = "lblName_F38"
        Me.lblName_F38.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F38.TabIndex = 106
        Me.lblName_F38.Text = "Label6"
        Me.lblName_F38.Visible = False
        '
        'lblName_F31
        '
        Me.lblName_F31.AutoSize = True
        Me.lblName_F31.Location = New System.Drawing.Point(866, 373)
        Me.lblName_F31.Name = "lblName_F31"
        Me.lblName_F31.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F31.TabIndex = 107
        Me.lblName_F31.Text = "Label6"
        Me.lblName_F31.Visible = False
        '
        'lblName_F32
        '
        Me.lblName_F32.AutoSize = True
        Me.lblName_F32.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F32.Name = "lblName_F32"
        Me.lblName_F32.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F32.TabIndex = 108
        Me.lblName_F32.Text = "Label6"
        Me.lblName_F32.Visible = False
        '
        'lblName_F45
        '
        Me.lblName_F45.AutoSize = True
        Me.lblName_F45.Location = New System.Drawing.Point(866, 371)
        Me.lblName_F45.Name = "lblName_F45"
        Me.lblName_F45.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F45.TabIndex = 93
        Me.lblName_F45.Text = "Label6"
        Me.lblName_F45.Visible = False
        '
        'lblName_F49
        '
        Me.lblName_F49.AutoSize = True
        Me.lblName_F49.Location = New System.Drawing.Point(866, 373)
        Me.lblName_F49.Name = "lblName_F49"
        Me.lblName_F49.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F49.TabIndex = 101
        Me.lblName_F49.Text = "Label6"
        Me.lblName_F49.Visible = False
        '
        'lblName_F50
        '
        Me.lblName_F50.AutoSize = True
        Me.lblName_F50.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F50.Name = "lblName_F50"
        Me.lblName_F50.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F50.TabIndex = 102
        Me.lblName_F50.Text = "Label6"
        Me.lblName_F50.Visible = False
        '
        'lblName_F44
        '
        Me.lblName_F44.AutoSize = True
        Me.lblName_F44.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F44.Name = "lblName_F44"
        Me.lblName_F44.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F44.TabIndex = 100
        Me.lblName_F44.Text = "Label6"
        Me.lblName_F44.Visible = False
        '
        'lblName_F46
        '
        Me.lblName_F46.AutoSize = True
        Me.lblName_F46.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F46.Name = "lblName_F46"
        Me.lblName_F46.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F46.TabIndex = 94
        Me.lblName_F46.Text = "Label6"
        Me.lblName_F46.Visible = False
        '
        'lblName_F43
        '
        Me.lblName_F43.AutoSize = True
        Me.lblName_F43.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F43.Name = "lblName_F43"
        Me.lblName_F43.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F43.TabIndex = 99
        Me.lblName_F43.Text = "Label6"
        Me.lblName_F43.Visible = False
        '
        'lblName_F47
        '
        Me.lblName_F47.AutoSize = True
        Me.lblName_F47.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F47.Name = "lblName_F47"
        Me.lblName_F47.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F47.TabIndex = 95
        Me.lblName_F47.Text = "Label6"
        Me.lblName_F47.Visible = False
        '
        'lblName_F48
        '
        Me.lblName_F48.AutoSize = True
        Me.lblName_F48.Location = New System.Drawing.Point(866, 410)
        Me.lblName_F48.Name = "lblName_F48"
        Me.lblName_F48.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F48.TabIndex = 96
        Me.lblName_F48.Text = "Label6"
        Me.lblName_F48.Visible = False
        '
        'lblName_F41
        '
        Me.lblName_F41.AutoSize = True
        Me.lblName_F41.Location = New System.Drawing.Point(866, 373)
        Me.lblName_F41.Name = "lblName_F41"
        Me.lblName_F41.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F41.TabIndex = 97
        Me.lblName_F41.Text = "Label6"
        Me.lblName_F41.Visible = False
        '
        'lblName_F42
        '
        Me.lblName_F42.AutoSize = True
        Me.lblName_F42.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F42.Name = "lblName_F42"
        Me.lblName_F42.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F42.TabIndex = 98
        Me.lblName_F42.Text = "Label6"
        Me.lblName_F42.Visible = False
        '
        'gbBremse_F10
        '
        Me.gbBremse_F10.Controls.Add(Me.lbl_F10_Bremsgewicht_voll)
        Me.gbBremse_F10.Controls.Add(Me.lbl_F10_Bremsgewicht_leer)
        Me.gbBremse_F10.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F10.Name = "gbBremse_F10"
        Me.gbBremse_F10.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F10.TabIndex = 82
        Me.gbBremse_F10.TabStop = False
        Me.gbBremse_F10.Text = "Bremse"
        Me.gbBremse_F10.Visible = False
        '
        'lbl_F10_Bremsgewicht_voll
        '
        Me.lbl_F10_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F10_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F10_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F10_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F10_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F10_Bremsgewicht_voll.Name = "lbl_F10_Bremsgewicht_voll"
        Me.lbl_F10_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F10_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F10_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F10_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F10_Bremsgewicht_leer
        '
        Me.lbl_F10_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F10_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F10_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F10_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F10_Bremsgewicht_leer.Name = "lbl_F10_Bremsgewicht_leer"
        Me.lbl_F10_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F10_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F10_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F9
        '
        Me.gbBremse_F9.Controls.Add(Me.lbl_F9_Bremsgewicht_voll)
        Me.gbBremse_F9.Controls.Add(Me.lbl_F9_Bremsgewicht_leer)
        Me.gbBremse_F9.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F9.Name = "gbBremse_F9"
        Me.gbBremse_F9.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F9.TabIndex = 82
        Me.gbBremse_F9.TabStop = False
        Me.gbBremse_F9.Text = "Bremse"
        Me.gbBremse_F9.Visible = False
        '
        'lbl_F9_Bremsgewicht_voll
        '
        Me.lbl_F9_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F9_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F9_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F9_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F9_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F9_Bremsgewicht_voll.Name = "lbl_F9_Bremsgewicht_voll"
        Me.lbl_F9_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F9_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F9_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F9_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F9_Bremsgewicht_leer
        '
        Me.lbl_F9_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F9_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F9_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F9_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F9_Bremsgewicht_leer.Name = "lbl_F9_Bremsgewicht_leer"
        Me.lbl_F9_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F9_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F9_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F7
        '
        Me.gbBremse_F7.Controls.Add(Me.lbl_F7_Bremsgewicht_voll)
        Me.gbBremse_F7.Controls.Add(Me.lbl_F7_Bremsgewicht_leer)
        Me.gbBremse_F7.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F7.Name = "gbBremse_F7"
        Me.gbBremse_F7.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F7.TabIndex = 82
        Me.gbBremse_F7.TabStop = False
        Me.gbBremse_F7.Text = "Bremse"
        Me.gbBremse_F7.Visible = False
        '
        'lbl_F7_Bremsgewicht_voll
        '
        Me.lbl_F7_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F7_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F7_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F7_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F7_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F7_Bremsgewicht_voll.Name = "lbl_F7_Bremsgewicht_voll"
        Me.lbl_F7_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F7_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F7_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F7_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F7_Bremsgewicht_leer
        '
        Me.lbl_F7_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F7_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F7_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F7_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F7_Bremsgewicht_leer.Name = "lbl_F7_Bremsgewicht_leer"
        Me.lbl_F7_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F7_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F7_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F6
        '
        Me.gbBremse_F6.Controls.Add(Me.lbl_F6_Bremsgewicht_voll)
        Me.gbBremse_F6.Controls.Add(Me.lbl_F6_Bremsgewicht_leer)
        Me.gbBremse_F6.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F6.Name = "gbBremse_F6"
        Me.gbBremse_F6.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F6.TabIndex = 82
        Me.gbBremse_F6.TabStop = False
        Me.gbBremse_F6.Text = "Bremse"
        Me.gbBremse_F6.Visible = False
        '
        'lbl_F6_Bremsgewicht_voll
        '
        Me.lbl_F6_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F6_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F6_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F6_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F6_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F6_Bremsgewicht_voll.Name = "lbl_F6_Bremsgewicht_voll"
        Me.lbl_F6_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F6_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F6_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F6_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F6_Bremsgewicht_leer
        '
        Me.lbl_F6_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F6_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F6_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F6_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F6_Bremsgewicht_leer.Name = "lbl_F6_Bremsgewicht_leer"
        Me.lbl_F6_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F6_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F6_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F5
        '
        Me.gbBremse_F5.Controls.Add(Me.lbl_F5_Bremsgewicht_voll)
        Me.gbBremse_F5.Controls.Add(Me.lbl_F5_Bremsgewicht_leer)
        Me.gbBremse_F5.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F5.Name = "gbBremse_F5"
        Me.gbBremse_F5.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F5.TabIndex = 82
        Me.gbBremse_F5.TabStop = False
        Me.gbBremse_F5.Text = "Bremse"
        Me.gbBremse_F5.Visible = False
        '
        'lbl_F5_Bremsgewicht_voll
        '
        Me.lbl_F5_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F5_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F5_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F5_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F5_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F5_Bremsgewicht_voll.Name = "lbl_F5_Bremsgewicht_voll"
        Me.lbl_F5_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F5_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F5_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F5_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F5_Bremsgewicht_leer
        '
        Me.lbl_F5_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F5_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F5_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F5_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F5_Bremsgewicht_leer.Name = "lbl_F5_Bremsgewicht_leer"
        Me.lbl_F5_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F5_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F5_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F4
        '
        Me.gbBremse_F4.Controls.Add(Me.lbl_F4_Bremsgewicht_voll)
        Me.gbBremse_F4.Controls.Add(Me.lbl_F4_Bremsgewicht_leer)
        Me.gbBremse_F4.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F4.Name = "gbBremse_F4"
        Me.gbBremse_F4.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F4.TabIndex = 92
        Me.gbBremse_F4.TabStop = False
        Me.gbBremse_F4.Text = "Bremse"
        Me.gbBremse_F4.Visible = False
        '
        'lbl_F4_Bremsgewicht_voll
        '
        Me.lbl_F4_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F4_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F4_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F4_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F4_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F4_Bremsgewicht_voll.Name = "lbl_F4_Bremsgewicht_voll"
        Me.lbl_F4_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F4_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F4_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F4_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F4_Bremsgewicht_leer
        '
        Me.lbl_F4_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F4_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F4_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F4_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F4_Bremsgewicht_leer.Name = "lbl_F4_Bremsgewicht_leer"
        Me.lbl_F4_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F4_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F4_Bremsgewicht_leer.Text = "XX"
        '
        'pbF6
        '
        Me.pbF6.Location = New System.Drawing.Point(12, 309)
        Me.pbF6.Name = "pbF6"
        Me.pbF6.Size = New System.Drawing.Size(100, 50)
        Me.pbF6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF6.TabIndex = 64
        Me.pbF6.TabStop = False
        '
        'pbF9
        '
        Me.pbF9.Location = New System.Drawing.Point(14, 309)
        Me.pbF9.Name = "pbF9"
        Me.pbF9.Size = New System.Drawing.Size(100, 50)
        Me.pbF9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF9.TabIndex = 69
        Me.pbF9.TabStop = False
        '
        'pbF2
        '
        Me.pbF2.Location = New System.Drawing.Point(12, 309)
        Me.pbF2.Name = "pbF2"
        Me.pbF2.Size = New System.Drawing.Size(100, 50)
        Me.pbF2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF2.TabIndex = 68
        Me.pbF2.TabStop = False
        '
        'pbF1
        '
        Me.pbF1.Location = New System.Drawing.Point(12, 309)
        Me.pbF1.Name = "pbF1"
        Me.pbF1.Size = New System.Drawing.Size(100, 50)
        Me.pbF1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF1.TabIndex = 60
        Me.pbF1.TabStop = False
        '
        'pbF5
        '
        Me.pbF5.Location = New System.Drawing.Point(10, 309)
        Me.pbF5.Name = "pbF5"
        Me.pbF5.Size = New System.Drawing.Size(100, 50)
        Me.pbF5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF5.TabIndex = 63
        Me.pbF5.TabStop = False
        '
        'pbF10
        '
        Me.pbF10.Location = New System.Drawing.Point(12, 309)
        Me.pbF10.Name = "pbF10"
        Me.pbF10.Size = New System.Drawing.Size(100, 50)
        Me.pbF10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF10.TabIndex = 67
        Me.pbF10.TabStop = False
        '
        'pbF7
        '
        Me.pbF7.Location = New System.Drawing.Point(12, 309)
        Me.pbF7.Name = "pbF7"
        Me.pbF7.Size = New System.Drawing.Size(100, 50)
        Me.pbF7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF7.TabIndex = 65
        Me.pbF7.TabStop = False
        '
        'pbF4
        '
        Me.pbF4.Location = New System.Drawing.Point(12, 309)
        Me.pbF4.Name = "pbF4"
        Me.pbF4.Size = New System.Drawing.Size(100, 50)
        Me.pbF4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF4.TabIndex = 62
        Me.pbF4.TabStop = False
        '
        'pbF3
        '
        Me.pbF3.Location = New System.Drawing.Point(10, 309)
        Me.pbF3.Name = "pbF3"
        Me.pbF3.Size = New System.Drawing.Size(104, 50)
        Me.pbF3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF3.TabIndex = 61
        Me.pbF3.TabStop = False
        '
        'pbF8
        '
        Me.pbF8.Location = New System.Drawing.Point(464, -79)
        Me.pbF8.Name = "pbF8"
        Me.pbF8.Size = New System.Drawing.Size(100, 50)
        Me.pbF8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF8.TabIndex = 66
        Me.pbF8.TabStop = False
        '
        'tbBildgröße
        '
        Me.tbBildgröße.LargeChange = 2
        Me.tbBildgröße.Location = New System.Drawing.Point(6, 36)
        Me.tbBildgröße.Maximum = 18
        Me.tbBildgröße.Minimum = 8
        Me.tbBildgröße.Name = "tbBildgröße"
        Me.tbBildgröße.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbBildgröße.Size = New System.Drawing.Size(45, 148)
        Me.tbBildgröße.TabIndex = 93
        Me.tbBildgröße.Value = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblBildgröße)
        Me.GroupBox1.Controls.Add(Me.tbBildgröße)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 450)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(56, 235)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zoom"
        '
        'lblBildgröße
        '
        Me.lblBildgröße.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBildgröße.AutoSize = True
        Me.lblBildgröße.Location = New System.Drawing.Point(11, 194)
        Me.lblBildgröße.Name = "lblBildgröße"
        Me.lblBildgröße.Size = New System.Drawing.Size(13, 13)
        Me.lblBildgröße.TabIndex = 94
        Me.lblBildgröße.Text = "1"
        '
        'pbSignal
        '
        Me.pbSignal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSignal.Image = My.Resources.Resources.Signalgrüngrau
        Me.pbSignal.Location = New System.Drawing.Point(976, 96)
        Me.pbSignal.Name = "pbSignal"
        Me.pbSignal.Size = New System.Drawing.Size(56, 251)
        Me.pbSignal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSignal.TabIndex = 43
        Me.pbSignal.TabStop = False
        '
        'lblZugname
        '
        Me.lblZugname.AutoSize = True
        Me.lblZugname.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZugname.Location = New System.Drawing.Point(75, 423)
        Me.lblZugname.Name = "lblZugname"
        Me.lblZugname.Size = New System.Drawing.Size(75, 24)
        Me.lblZugname.TabIndex = 95
        Me.lblZugname.Text = "Label2"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 779)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1052, 22)
        Me.StatusStrip1.TabIndex = 96
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.lblStreckenklasse)
        Me.GroupBox4.Controls.Add(Me.lblAchsen_ohne_Tfz)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.lblAnhängelast)
        Me.GroupBox4.Controls.Add(Me.lblGesamtlänge)
        Me.GroupBox4.Controls.Add(Me.lblLänge_ohne_Tfz)
        Me.GroupBox4.Controls.Add(Me.lblV_max)
        Me.GroupBox4.Controls.Add(Me.lblBrilaNia)
        Me.GroupBox4.Controls.Add(Me.lblGesamtMasse)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.lblGesamtAchsen)
        Me.GroupBox4.Location = New System.Drawing.Point(422, 96)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(524, 251)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zugparameter"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(196, 204)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 26)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "BrilaNia"
        '
        'bnTPN_übernahme
        '
        Me.bnTPN_übernahme.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.bnTPN_übernahme.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnTPN_übernahme.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bnTPN_übernahme.Location = New System.Drawing.Point(32, 273)
        Me.bnTPN_übernahme.Name = "bnTPN_übernahme"
        Me.bnTPN_übernahme.Size = New System.Drawing.Size(345, 34)
        Me.bnTPN_übernahme.TabIndex = 14
        Me.bnTPN_übernahme.TabStop = False
        Me.bnTPN_übernahme.Text = "Daten ins TPN übernehmen"
        Me.bnTPN_übernahme.UseVisualStyleBackColor = True
        '
        'lblBZA
        '
        Me.lblBZA.AutoSize = True
        Me.lblBZA.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBZA.ForeColor = System.Drawing.Color.Red
        Me.lblBZA.Location = New System.Drawing.Point(416, 38)
        Me.lblBZA.Name = "lblBZA"
        Me.lblBZA.Size = New System.Drawing.Size(81, 36)
        Me.lblBZA.TabIndex = 99
        Me.lblBZA.Text = "BZA"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.Logo_Garvario
        Me.PictureBox2.Location = New System.Drawing.Point(12, 710)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(270, 54)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 100
        Me.PictureBox2.TabStop = False
        '
        'bnEntladen
        '
        Me.bnEntladen.Image = My.Resources.Resources.delete_24
        Me.bnEntladen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bnEntladen.Location = New System.Drawing.Point(271, 313)
        Me.bnEntladen.Name = "bnEntladen"
        Me.bnEntladen.Size = New System.Drawing.Size(106, 34)
        Me.bnEntladen.TabIndex = 16
        Me.bnEntladen.TabStop = False
        Me.bnEntladen.Text = "Zug entladen"
        Me.bnEntladen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bnEntladen.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipTitle = "Zugbildung"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.Resources.Hintergrund_Button
        Me.PictureBox3.Location = New System.Drawing.Point(279, 710)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(753, 54)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 105
        Me.PictureBox3.TabStop = False
        '
        'tpAnzeige
        '
        Me.tpAnzeige.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tpAnzeige.ToolTipTitle = "Zugdaten"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ZugToolStripMenuItem, Me.FahrzeugToolStripMenuItem, Me.BeladungToolStripMenuItem1, Me.EinstellungToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1052, 24)
        Me.MenuStrip1.TabIndex = 106
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FahrzeugeToolStripMenuItem, Me.BeladungToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'FahrzeugeToolStripMenuItem
        '
        Me.FahrzeugeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LadenToolStripMenuItem1, Me.SpeichernToolStripMenuItem1})
        Me.FahrzeugeToolStripMenuItem.Name = "FahrzeugeToolStripMenuItem"
        Me.FahrzeugeToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.FahrzeugeToolStripMenuItem.Text = "Fahrzeuge"
        '
        'LadenToolStripMenuItem1
        '
        Me.LadenToolStripMenuItem1.Name = "LadenToolStripMenuItem1"
        Me.LadenToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.LadenToolStripMenuItem1.Text = "Laden"
        '
        'SpeichernToolStripMenuItem1
        '
        Me.SpeichernToolStripMenuItem1.Name = "SpeichernToolStripMenuItem1"
        Me.SpeichernToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.SpeichernToolStripMenuItem1.Text = "Speichern"
        '
        'BeladungToolStripMenuItem
        '
        Me.BeladungToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LadenToolStripMenuItem2, Me.SpeichernToolStripMenuItem2})
        Me.BeladungToolStripMenuItem.Name = "BeladungToolStripMenuItem"
        Me.BeladungToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.BeladungToolStripMenuItem.Text = "Beladung"
        '
        'LadenToolStripMenuItem2
        '
        Me.LadenToolStripMenuItem2.Name = "LadenToolStripMenuItem2"
        Me.LadenToolStripMenuItem2.Size = New System.Drawing.Size(126, 22)
        Me.LadenToolStripMenuItem2.Text = "Laden"
        '
        'SpeichernToolStripMenuItem2
        '
        Me.SpeichernToolStripMenuItem2.Name = "SpeichernToolStripMenuItem2"
        Me.SpeichernToolStripMenuItem2.Size = New System.Drawing.Size(126, 22)
        Me.SpeichernToolStripMenuItem2.Text = "Speichern"
        '
        'ZugToolStripMenuItem
        '
        Me.ZugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.LadenToolStripMenuItem, Me.SpeichernToolStripMenuItem})
        Me.ZugToolStripMenuItem.Name = "ZugToolStripMenuItem"
        Me.ZugToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.ZugToolStripMenuItem.Text = "Zug"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.LadenToolStripMenuItem.Text = "Laden"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'FahrzeugToolStripMenuItem
        '
        Me.FahrzeugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem1, Me.BearbeitenToolStripMenuItem, Me.LöschenToolStripMenuItem, Me.ListeAnzeigenToolStripMenuItem})
        Me.FahrzeugToolStripMenuItem.Name = "FahrzeugToolStripMenuItem"
        Me.FahrzeugToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.FahrzeugToolStripMenuItem.Text = "Fahrzeug"
        '
        'NeuToolStripMenuItem1
        '
        Me.NeuToolStripMenuItem1.Name = "NeuToolStripMenuItem1"
        Me.NeuToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.NeuToolStripMenuItem1.Text = "neu"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.BearbeitenToolStripMenuItem.Text = "bearbeiten"
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.LöschenToolStripMenuItem.Text = "löschen"
        '
        'ListeAnzeigenToolStripMenuItem
        '
        Me.ListeAnzeigenToolStripMenuItem.Name = "ListeAnzeigenToolStripMenuItem"
        Me.ListeAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ListeAnzeigenToolStripMenuItem.Text = "Liste anzeigen"
        '
        'BeladungToolStripMenuItem1
        '
        Me.BeladungToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem2, Me.BearbeitenToolStripMenuItem1})
        Me.BeladungToolStripMenuItem1.Name = "BeladungToolStripMenuItem1"
        Me.BeladungToolStripMenuItem1.Size = New System.Drawing.Size(69, 20)
        Me.BeladungToolStripMenuItem1.Text = "Beladung"
        '
        'NeuToolStripMenuItem2
        '
        Me.NeuToolStripMenuItem2.Name = "NeuToolStripMenuItem2"
        Me.NeuToolStripMenuItem2.Size = New System.Drawing.Size(130, 22)
        Me.NeuToolStripMenuItem2.Text = "neu"
        '
        'BearbeitenToolStripMenuItem1
        '
        Me.BearbeitenToolStripMenuItem1.Name = "BearbeitenToolStripMenuItem1"
        Me.BearbeitenToolStripMenuItem1.Size = New System.Drawing.Size(130, 22)
        Me.BearbeitenToolStripMenuItem1.Text = "bearbeiten"
        '
        'EinstellungToolStripMenuItem
        '
        Me.EinstellungToolStripMenuItem.Name = "EinstellungToolStripMenuItem"
        Me.EinstellungToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.EinstellungToolStripMenuItem.Text = "Einstellung"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZugToolStripMenuItem1})
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'ZugToolStripMenuItem1
        '
        Me.ZugToolStripMenuItem1.Name = "ZugToolStripMenuItem1"
        Me.ZugToolStripMenuItem1.Size = New System.Drawing.Size(95, 22)
        Me.ZugToolStripMenuItem1.Text = "Zug"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.NewsToolStripMenuItem, Me.HilfeAufrufenToolStripMenuItem, Me.NachUpdatesSuchenToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'NewsToolStripMenuItem
        '
        Me.NewsToolStripMenuItem.Name = "NewsToolStripMenuItem"
        Me.NewsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NewsToolStripMenuItem.Text = "News"
        '
        'HilfeAufrufenToolStripMenuItem
        '
        Me.HilfeAufrufenToolStripMenuItem.Name = "HilfeAufrufenToolStripMenuItem"
        Me.HilfeAufrufenToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HilfeAufrufenToolStripMenuItem.Text = "Hilfe aufrufen"
        '
        'NachUpdatesSuchenToolStripMenuItem
        '
        Me.NachUpdatesSuchenToolStripMenuItem.Name = "NachUpdatesSuchenToolStripMenuItem"
        Me.NachUpdatesSuchenToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NachUpdatesSuchenToolStripMenuItem.Text = "nach Updates suchen"
        '
        'bn1Schnellstart
        '
        Me.bn1Schnellstart.BackColor = System.Drawing.Color.Yellow
        Me.bn1Schnellstart.ContextMenuStrip = Me.cms1Schnellstartbutton
        Me.bn1Schnellstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bn1Schnellstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bn1Schnellstart.Location = New System.Drawing.Point(6, 19)
        Me.bn1Schnellstart.Name = "bn1Schnellstart"
        Me.bn1Schnellstart.Size = New System.Drawing.Size(151, 38)
        Me.bn1Schnellstart.TabIndex = 107
        Me.bn1Schnellstart.Text = "Button1"
        Me.bn1Schnellstart.UseVisualStyleBackColor = False
        '
        'cms1Schnellstartbutton
        '
        Me.cms1Schnellstartbutton.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Zuordnen})
        Me.cms1Schnellstartbutton.Name = "cmsSchnellstartbutton"
        Me.cms1Schnellstartbutton.Size = New System.Drawing.Size(127, 26)
        '
        'Zuordnen
        '
        Me.Zuordnen.Name = "Zuordnen"
        Me.Zuordnen.Size = New System.Drawing.Size(126, 22)
        Me.Zuordnen.Text = "Zuordnen"
        '
        'bn2Schnellstart
        '
        Me.bn2Schnellstart.BackColor = System.Drawing.Color.Yellow
        Me.bn2Schnellstart.ContextMenuStrip = Me.cms2Schnellstartbutton
        Me.bn2Schnellstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bn2Schnellstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bn2Schnellstart.Location = New System.Drawing.Point(163, 19)
        Me.bn2Schnellstart.Name = "bn2Schnellstart"
        Me.bn2Schnellstart.Size = New System.Drawing.Size(151, 38)
        Me.bn2Schnellstart.TabIndex = 108
        Me.bn2Schnellstart.Text = "Button2"
        Me.bn2Schnellstart.UseVisualStyleBackColor = False
        '
        'cms2Schnellstartbutton
        '
        Me.cms2Schnellstartbutton.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem28})
        Me.cms2Schnellstartbutton.Name = "cmsSchnellstartbutton"
        Me.cms2Schnellstartbutton.Size = New System.Drawing.Size(127, 26)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem28.Text = "Zuordnen"
        '
        'bn3Schnellstart
        '
        Me.bn3Schnellstart.BackColor = System.Drawing.Color.Yellow
        Me.bn3Schnellstart.ContextMenuStrip = Me.cms3Schnellstartbutton
        Me.bn3Schnellstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bn3Schnellstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bn3Schnellstart.Location = New System.Drawing.Point(320, 19)
        Me.bn3Schnellstart.Name = "bn3Schnellstart"
        Me.bn3Schnellstart.Size = New System.Drawing.Size(151, 38)
        Me.bn3Schnellstart.TabIndex = 109
        Me.bn3Schnellstart.Text = "Button3"
        Me.bn3Schnellstart.UseVisualStyleBackColor = False
        '
        'cms3Schnellstartbutton
        '
        Me.cms3Schnellstartbutton.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem29})
        Me.cms3Schnellstartbutton.Name = "cmsSchnellstartbutton"
        Me.cms3Schnellstartbutton.Size = New System.Drawing.Size(127, 26)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem29.Text = "Zuordnen"
        '
        'bn4Schnellstart
        '
        Me.bn4Schnellstart.BackColor = System.Drawing.Color.Yellow
        Me.bn4Schnellstart.ContextMenuStrip = Me.cms4schnellstartbutton
    End Sub
End Class
