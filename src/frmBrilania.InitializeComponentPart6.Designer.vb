Partial Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.clbF24.Size = New System.Drawing.Size(110, 34)
        Me.clbF24.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 47)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 13)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Assitent"
        '
        'gbLadung_F25
        '
        Me.gbLadung_F25.Controls.Add(Me.clbF25)
        Me.gbLadung_F25.Controls.Add(Me.Label43)
        Me.gbLadung_F25.Controls.Add(Me.txtLadung_F25)
        Me.gbLadung_F25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F25.Location = New System.Drawing.Point(789, 677)
        Me.gbLadung_F25.Name = "gbLadung_F25"
        Me.gbLadung_F25.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F25.TabIndex = 187
        Me.gbLadung_F25.TabStop = False
        Me.gbLadung_F25.Text = "Ladung (to)"
        Me.gbLadung_F25.Visible = False
        '
        'clbF25
        '
        Me.clbF25.FormattingEnabled = True
        Me.clbF25.Items.AddRange(New Object() {""})
        Me.clbF25.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF25.Name = "clbF25"
        Me.clbF25.Size = New System.Drawing.Size(110, 34)
        Me.clbF25.TabIndex = 2
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(5, 47)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 13)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Assitent"
        '
        'gbLadung_F26
        '
        Me.gbLadung_F26.Controls.Add(Me.clbF26)
        Me.gbLadung_F26.Controls.Add(Me.Label42)
        Me.gbLadung_F26.Controls.Add(Me.txtLadung_F26)
        Me.gbLadung_F26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F26.Location = New System.Drawing.Point(10, 415)
        Me.gbLadung_F26.Name = "gbLadung_F26"
        Me.gbLadung_F26.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F26.TabIndex = 194
        Me.gbLadung_F26.TabStop = False
        Me.gbLadung_F26.Text = "Ladung (to)"
        Me.gbLadung_F26.Visible = False
        '
        'clbF26
        '
        Me.clbF26.FormattingEnabled = True
        Me.clbF26.Items.AddRange(New Object() {""})
        Me.clbF26.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF26.Name = "clbF26"
        Me.clbF26.Size = New System.Drawing.Size(110, 34)
        Me.clbF26.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(44, 13)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Assitent"
        '
        'gbLadung_F34
        '
        Me.gbLadung_F34.Controls.Add(Me.clbF34)
        Me.gbLadung_F34.Controls.Add(Me.Label54)
        Me.gbLadung_F34.Controls.Add(Me.txtLadung_F34)
        Me.gbLadung_F34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F34.Location = New System.Drawing.Point(186, 415)
        Me.gbLadung_F34.Name = "gbLadung_F34"
        Me.gbLadung_F34.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F34.TabIndex = 196
        Me.gbLadung_F34.TabStop = False
        Me.gbLadung_F34.Text = "Ladung (to)"
        Me.gbLadung_F34.Visible = False
        '
        'clbF34
        '
        Me.clbF34.FormattingEnabled = True
        Me.clbF34.Items.AddRange(New Object() {""})
        Me.clbF34.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF34.Name = "clbF34"
        Me.clbF34.Size = New System.Drawing.Size(110, 34)
        Me.clbF34.TabIndex = 2
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(5, 47)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 13)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "Assitent"
        '
        'gbLadung_F29
        '
        Me.gbLadung_F29.Controls.Add(Me.clbF29)
        Me.gbLadung_F29.Controls.Add(Me.Label39)
        Me.gbLadung_F29.Controls.Add(Me.txtLadung_F29)
        Me.gbLadung_F29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F29.Location = New System.Drawing.Point(346, 415)
        Me.gbLadung_F29.Name = "gbLadung_F29"
        Me.gbLadung_F29.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F29.TabIndex = 191
        Me.gbLadung_F29.TabStop = False
        Me.gbLadung_F29.Text = "Ladung (to)"
        Me.gbLadung_F29.Visible = False
        '
        'clbF29
        '
        Me.clbF29.FormattingEnabled = True
        Me.clbF29.Items.AddRange(New Object() {""})
        Me.clbF29.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF29.Name = "clbF29"
        Me.clbF29.Size = New System.Drawing.Size(110, 34)
        Me.clbF29.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 47)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 13)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Assitent"
        '
        'gbLadung_F39
        '
        Me.gbLadung_F39.Controls.Add(Me.clbF39)
        Me.gbLadung_F39.Controls.Add(Me.Label49)
        Me.gbLadung_F39.Controls.Add(Me.txtLadung_F39)
        Me.gbLadung_F39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F39.Location = New System.Drawing.Point(650, 408)
        Me.gbLadung_F39.Name = "gbLadung_F39"
        Me.gbLadung_F39.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F39.TabIndex = 201
        Me.gbLadung_F39.TabStop = False
        Me.gbLadung_F39.Text = "Ladung (to)"
        Me.gbLadung_F39.Visible = False
        '
        'clbF39
        '
        Me.clbF39.FormattingEnabled = True
        Me.clbF39.Items.AddRange(New Object() {""})
        Me.clbF39.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF39.Name = "clbF39"
        Me.clbF39.Size = New System.Drawing.Size(110, 34)
        Me.clbF39.TabIndex = 2
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(5, 47)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(44, 13)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Assitent"
        '
        'gbBremse_F34
        '
        Me.gbBremse_F34.Controls.Add(Me.lbl_F34_Bremsgewicht_voll)
        Me.gbBremse_F34.Controls.Add(Me.lbl_F34_Bremsgewicht_leer)
        Me.gbBremse_F34.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F34.Name = "gbBremse_F34"
        Me.gbBremse_F34.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F34.TabIndex = 135
        Me.gbBremse_F34.TabStop = False
        Me.gbBremse_F34.Text = "Bremse"
        Me.gbBremse_F34.Visible = False
        '
        'lbl_F34_Bremsgewicht_voll
        '
        Me.lbl_F34_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F34_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F34_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F34_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F34_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F34_Bremsgewicht_voll.Name = "lbl_F34_Bremsgewicht_voll"
        Me.lbl_F34_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F34_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F34_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F34_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F34_Bremsgewicht_leer
        '
        Me.lbl_F34_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F34_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F34_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F34_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F34_Bremsgewicht_leer.Name = "lbl_F34_Bremsgewicht_leer"
        Me.lbl_F34_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F34_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F34_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F14
        '
        Me.gbBremse_F14.Controls.Add(Me.lbl_F14_Bremsgewicht_voll)
        Me.gbBremse_F14.Controls.Add(Me.lbl_F14_Bremsgewicht_leer)
        Me.gbBremse_F14.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F14.Name = "gbBremse_F14"
        Me.gbBremse_F14.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F14.TabIndex = 100
        Me.gbBremse_F14.TabStop = False
        Me.gbBremse_F14.Text = "Bremse"
        Me.gbBremse_F14.Visible = False
        '
        'lbl_F14_Bremsgewicht_voll
        '
        Me.lbl_F14_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F14_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F14_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F14_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F14_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F14_Bremsgewicht_voll.Name = "lbl_F14_Bremsgewicht_voll"
        Me.lbl_F14_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F14_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F14_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F14_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F14_Bremsgewicht_leer
        '
        Me.lbl_F14_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F14_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F14_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F14_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F14_Bremsgewicht_leer.Name = "lbl_F14_Bremsgewicht_leer"
        Me.lbl_F14_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F14_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F14_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F24
        '
        Me.gbBremse_F24.Controls.Add(Me.lbl_F24_Bremsgewicht_voll)
        Me.gbBremse_F24.Controls.Add(Me.lbl_F24_Bremsgewicht_leer)
        Me.gbBremse_F24.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F24.Name = "gbBremse_F24"
        Me.gbBremse_F24.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F24.TabIndex = 100
        Me.gbBremse_F24.TabStop = False
        Me.gbBremse_F24.Text = "Bremse"
        Me.gbBremse_F24.Visible = False
        '
        'lbl_F24_Bremsgewicht_voll
        '
        Me.lbl_F24_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F24_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F24_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F24_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F24_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F24_Bremsgewicht_voll.Name = "lbl_F24_Bremsgewicht_voll"
        Me.lbl_F24_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F24_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F24_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F24_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F24_Bremsgewicht_leer
        '
        Me.lbl_F24_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F24_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F24_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F24_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F24_Bremsgewicht_leer.Name = "lbl_F24_Bremsgewicht_leer"
        Me.lbl_F24_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F24_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F24_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F29
        '
        Me.gbBremse_F29.Controls.Add(Me.lbl_F29_Bremsgewicht_voll)
        Me.gbBremse_F29.Controls.Add(Me.lbl_F29_Bremsgewicht_leer)
        Me.gbBremse_F29.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F29.Name = "gbBremse_F29"
        Me.gbBremse_F29.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F29.TabIndex = 98
        Me.gbBremse_F29.TabStop = False
        Me.gbBremse_F29.Text = "Bremse"
        Me.gbBremse_F29.Visible = False
        '
        'lbl_F29_Bremsgewicht_voll
        '
        Me.lbl_F29_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F29_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F29_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F29_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F29_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F29_Bremsgewicht_voll.Name = "lbl_F29_Bremsgewicht_voll"
        Me.lbl_F29_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F29_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F29_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F29_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F29_Bremsgewicht_leer
        '
        Me.lbl_F29_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F29_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F29_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F29_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F29_Bremsgewicht_leer.Name = "lbl_F29_Bremsgewicht_leer"
        Me.lbl_F29_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F29_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F29_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F25
        '
        Me.gbBremse_F25.Controls.Add(Me.lbl_F25_Bremsgewicht_voll)
        Me.gbBremse_F25.Controls.Add(Me.lbl_F25_Bremsgewicht_leer)
        Me.gbBremse_F25.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F25.Name = "gbBremse_F25"
        Me.gbBremse_F25.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F25.TabIndex = 99
        Me.gbBremse_F25.TabStop = False
        Me.gbBremse_F25.Text = "Bremse"
        Me.gbBremse_F25.Visible = False
        '
        'lbl_F25_Bremsgewicht_voll
        '
        Me.lbl_F25_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F25_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F25_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F25_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F25_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F25_Bremsgewicht_voll.Name = "lbl_F25_Bremsgewicht_voll"
        Me.lbl_F25_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F25_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F25_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F25_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F25_Bremsgewicht_leer
        '
        Me.lbl_F25_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F25_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F25_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F25_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F25_Bremsgewicht_leer.Name = "lbl_F25_Bremsgewicht_leer"
        Me.lbl_F25_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F25_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F25_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F35
        '
        Me.gbBremse_F35.Controls.Add(Me.lbl_F35_Bremsgewicht_voll)
        Me.gbBremse_F35.Controls.Add(Me.lbl_F35_Bremsgewicht_leer)
        Me.gbBremse_F35.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F35.Name = "gbBremse_F35"
        Me.gbBremse_F35.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F35.TabIndex = 134
        Me.gbBremse_F35.TabStop = False
        Me.gbBremse_F35.Text = "Bremse"
        Me.gbBremse_F35.Visible = False
        '
        'lbl_F35_Bremsgewicht_voll
        '
        Me.lbl_F35_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F35_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F35_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F35_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F35_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F35_Bremsgewicht_voll.Name = "lbl_F35_Bremsgewicht_voll"
        Me.lbl_F35_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F35_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F35_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F35_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F35_Bremsgewicht_leer
        '
        Me.lbl_F35_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F35_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F35_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F35_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F35_Bremsgewicht_leer.Name = "lbl_F35_Bremsgewicht_leer"
        Me.lbl_F35_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F35_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F35_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F49
        '
        Me.gbBremse_F49.Controls.Add(Me.lbl_F49_Bremsgewicht_voll)
        Me.gbBremse_F49.Controls.Add(Me.lbl_F49_Bremsgewicht_leer)
        Me.gbBremse_F49.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F49.Name = "gbBremse_F49"
        Me.gbBremse_F49.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F49.TabIndex = 105
        Me.gbBremse_F49.TabStop = False
        Me.gbBremse_F49.Text = "Bremse"
        Me.gbBremse_F49.Visible = False
        '
        'lbl_F49_Bremsgewicht_voll
        '
        Me.lbl_F49_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F49_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F49_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F49_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F49_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F49_Bremsgewicht_voll.Name = "lbl_F49_Bremsgewicht_voll"
        Me.lbl_F49_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F49_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F49_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F49_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F49_Bremsgewicht_leer
        '
        Me.lbl_F49_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F49_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F49_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F49_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F49_Bremsgewicht_leer.Name = "lbl_F49_Bremsgewicht_leer"
        Me.lbl_F49_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F49_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F49_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F48
        '
        Me.gbLadung_F48.Controls.Add(Me.clbF48)
        Me.gbLadung_F48.Controls.Add(Me.Label85)
        Me.gbLadung_F48.Controls.Add(Me.txtLadung_F48)
        Me.gbLadung_F48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F48.Location = New System.Drawing.Point(100, 92)
        Me.gbLadung_F48.Name = "gbLadung_F48"
        Me.gbLadung_F48.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F48.TabIndex = 0
        Me.gbLadung_F48.TabStop = False
        Me.gbLadung_F48.Text = "Ladung (to)"
        Me.gbLadung_F48.Visible = False
        '
        'clbF48
        '
        Me.clbF48.FormattingEnabled = True
        Me.clbF48.Items.AddRange(New Object() {""})
        Me.clbF48.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF48.Name = "clbF48"
        Me.clbF48.Size = New System.Drawing.Size(110, 34)
        Me.clbF48.TabIndex = 2
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(5, 47)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(44, 13)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "Assitent"
        '
        'gbBremse_F47
        '
        Me.gbBremse_F47.Controls.Add(Me.lbl_F47_Bremsgewicht_voll)
        Me.gbBremse_F47.Controls.Add(Me.lbl_F47_Bremsgewicht_leer)
        Me.gbBremse_F47.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F47.Name = "gbBremse_F47"
        Me.gbBremse_F47.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F47.TabIndex = 103
        Me.gbBremse_F47.TabStop = False
        Me.gbBremse_F47.Text = "Bremse"
        Me.gbBremse_F47.Visible = False
        '
        'lbl_F47_Bremsgewicht_voll
        '
        Me.lbl_F47_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F47_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F47_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F47_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F47_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F47_Bremsgewicht_voll.Name = "lbl_F47_Bremsgewicht_voll"
        Me.lbl_F47_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F47_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F47_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F47_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F47_Bremsgewicht_leer
        '
        Me.lbl_F47_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F47_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F47_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F47_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F47_Bremsgewicht_leer.Name = "lbl_F47_Bremsgewicht_leer"
        Me.lbl_F47_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F47_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F47_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F45
        '
        Me.gbBremse_F45.Controls.Add(Me.lbl_F45_Bremsgewicht_voll)
        Me.gbBremse_F45.Controls.Add(Me.lbl_F45_Bremsgewicht_leer)
        Me.gbBremse_F45.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F45.Name = "gbBremse_F45"
        Me.gbBremse_F45.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F45.TabIndex = 104
        Me.gbBremse_F45.TabStop = False
        Me.gbBremse_F45.Text = "Bremse"
        Me.gbBremse_F45.Visible = False
        '
        'lbl_F45_Bremsgewicht_voll
        '
        Me.lbl_F45_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F45_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F45_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F45_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F45_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F45_Bremsgewicht_voll.Name = "lbl_F45_Bremsgewicht_voll"
        Me.lbl_F45_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F45_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F45_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F45_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F45_Bremsgewicht_leer
        '
        Me.lbl_F45_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F45_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F45_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F45_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F45_Bremsgewicht_leer.Name = "lbl_F45_Bremsgewicht_leer"
        Me.lbl_F45_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F45_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F45_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F50
        '
        Me.gbLadung_F50.Controls.Add(Me.clbF50)
        Me.gbLadung_F50.Controls.Add(Me.Label87)
        Me.gbLadung_F50.Controls.Add(Me.txtLadung_F50)
        Me.gbLadung_F50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F50.Location = New System.Drawing.Point(10, 646)
        Me.gbLadung_F50.Name = "gbLadung_F50"
        Me.gbLadung_F50.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F50.TabIndex = 90
        Me.gbLadung_F50.TabStop = False
        Me.gbLadung_F50.Text = "Ladung (to)"
        Me.gbLadung_F50.Visible = False
        '
        'clbF50
        '
        Me.clbF50.FormattingEnabled = True
        Me.clbF50.Items.AddRange(New Object() {""})
        Me.clbF50.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF50.Name = "clbF50"
        Me.clbF50.Size = New System.Drawing.Size(110, 34)
        Me.clbF50.TabIndex = 2
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(5, 47)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(44, 13)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "Assitent"
        '
        'gbLadung_F49
        '
        Me.gbLadung_F49.Controls.Add(Me.clbF49)
        Me.gbLadung_F49.Controls.Add(Me.Label86)
        Me.gbLadung_F49.Controls.Add(Me.txtLadung_F49)
        Me.gbLadung_F49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F49.Location = New System.Drawing.Point(10, 595)
        Me.gbLadung_F49.Name = "gbLadung_F49"
        Me.gbLadung_F49.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F49.TabIndex = 0
        Me.gbLadung_F49.TabStop = False
        Me.gbLadung_F49.Text = "Ladung (to)"
        Me.gbLadung_F49.Visible = False
        '
        'clbF49
        '
        Me.clbF49.FormattingEnabled = True
        Me.clbF49.Items.AddRange(New Object() {""})
        Me.clbF49.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF49.Name = "clbF49"
        Me.clbF49.Size = New System.Drawing.Size(110, 34)
        Me.clbF49.TabIndex = 2
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(5, 47)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(44, 13)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "Assitent"
        '
        'gbBremse_F8
        '
        Me.gbBremse_F8.Controls.Add(Me.lbl_F8_Bremsgewicht_voll)
        Me.gbBremse_F8.Controls.Add(Me.lbl_F8_Bremsgewicht_leer)
        Me.gbBremse_F8.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F8.Name = "gbBremse_F8"
        Me.gbBremse_F8.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F8.TabIndex = 82
        Me.gbBremse_F8.TabStop = False
        Me.gbBremse_F8.Text = "Bremse"
        Me.gbBremse_F8.Visible = False
        '
        'lbl_F8_Bremsgewicht_voll
        '
        Me.lbl_F8_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F8_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F8_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F8_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F8_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F8_Bremsgewicht_voll.Name = "lbl_F8_Bremsgewicht_voll"
        Me.lbl_F8_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F8_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F8_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F8_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F8_Bremsgewicht_leer
        '
        Me.lbl_F8_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F8_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F8_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F8_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F8_Bremsgewicht_leer.Name = "lbl_F8_Bremsgewicht_leer"
        Me.lbl_F8_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F8_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F8_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F47
        '
        Me.gbLadung_F47.Controls.Add(Me.clbF47)
        Me.gbLadung_F47.Controls.Add(Me.Label84)
        Me.gbLadung_F47.Controls.Add(Me.txtLadung_F47)
        Me.gbLadung_F47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F47.Location = New System.Drawing.Point(10, 462)
        Me.gbLadung_F47.Name = "gbLadung_F47"
        Me.gbLadung_F47.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F47.TabIndex = 90
        Me.gbLadung_F47.TabStop = False
        Me.gbLadung_F47.Text = "Ladung (to)"
        Me.gbLadung_F47.Visible = False
        '
        'clbF47
        '
        Me.clbF47.FormattingEnabled = True
        Me.clbF47.Items.AddRange(New Object() {""})
        Me.clbF47.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF47.Name = "clbF47"
        Me.clbF47.Size = New System.Drawing.Size(110, 34)
        Me.clbF47.TabIndex = 2
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(5, 47)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(44, 13)
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "Assitent"
        '
        'gbLadung_F46
        '
        Me.gbLadung_F46.Controls.Add(Me.clbF46)
        Me.gbLadung_F46.Controls.Add(Me.Label83)
        Me.gbLadung_F46.Controls.Add(Me.txtLadung_F46)
        Me.gbLadung_F46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F46.Location = New System.Drawing.Point(149, 476)
        Me.gbLadung_F46.Name = "gbLadung_F46"
        Me.gbLadung_F46.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F46.TabIndex = 90
        Me.gbLadung_F46.TabStop = False
        Me.gbLadung_F46.Text = "Ladung (to)"
        Me.gbLadung_F46.Visible = False
        '
        'clbF46
        '
        Me.clbF46.FormattingEnabled = True
        Me.clbF46.Items.AddRange(New Object() {""})
        Me.clbF46.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF46.Name = "clbF46"
        Me.clbF46.Size = New System.Drawing.Size(110, 34)
        Me.clbF46.TabIndex = 2
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(5, 47)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(44, 13)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "Assitent"
        '
        'gbLadung_F45
        '
        Me.gbLadung_F45.Controls.Add(Me.clbF45)
        Me.gbLadung_F45.Controls.Add(Me.Label82)
        Me.gbLadung_F45.Controls.Add(Me.txtLadung_F45)
        Me.gbLadung_F45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F45.Location = New System.Drawing.Point(10, 389)
        Me.gbLadung_F45.Name = "gbLadung_F45"
        Me.gbLadung_F45.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F45.TabIndex = 90
        Me.gbLadung_F45.TabStop = False
        Me.gbLadung_F45.Text = "Ladung (to)"
        Me.gbLadung_F45.Visible = False
        '
        'clbF45
        '
        Me.clbF45.FormattingEnabled = True
        Me.clbF45.Items.AddRange(New Object() {""})
        Me.clbF45.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF45.Name = "clbF45"
        Me.clbF45.Size = New System.Drawing.Size(110, 34)
        Me.clbF45.TabIndex = 2
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(5, 47)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(44, 13)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "Assitent"
        '
        'gbLadung_F44
        '
        Me.gbLadung_F44.Controls.Add(Me.clbF44)
        Me.gbLadung_F44.Controls.Add(Me.Label81)
        Me.gbLadung_F44.Controls.Add(Me.txtLadung_F44)
        Me.gbLadung_F44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F44.Location = New System.Drawing.Point(163, 386)
        Me.gbLadung_F44.Name = "gbLadung_F44"
        Me.gbLadung_F44.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F44.TabIndex = 90
        Me.gbLadung_F44.TabStop = False
        Me.gbLadung_F44.Text = "Ladung (to)"
        Me.gbLadung_F44.Visible = False
        '
        'clbF44
        '
        Me.clbF44.FormattingEnabled = True
        Me.clbF44.Items.AddRange(New Object() {""})
        Me.clbF44.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF44.Name = "clbF44"
        Me.clbF44.Size = New System.Drawing.Size(110, 34)
        Me.clbF44.TabIndex = 2
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(5, 47)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(44, 13)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Assitent"
        '
        'gbLadung_F43
        '
        Me.gbLadung_F43.Controls.Add(Me.clbF43)
        Me.gbLadung_F43.Controls.Add(Me.Label80)
        Me.gbLadung_F43.Controls.Add(Me.txtLadung_F43)
        Me.gbLadung_F43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F43.Location = New System.Drawing.Point(314, 386)
        Me.gbLadung_F43.Name = "gbLadung_F43"
        Me.gbLadung_F43.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F43.TabIndex = 90
        Me.gbLadung_F43.TabStop = False
        Me.gbLadung_F43.Text = "Ladung (to)"
        Me.gbLadung_F43.Visible = False
        '
        'clbF43
        '
        Me.clbF43.FormattingEnabled = True
        Me.clbF43.Items.AddRange(New Object() {""})
        Me.clbF43.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF43.Name = "clbF43"
        Me.clbF43.Size = New System.Drawing.Size(110, 34)
        Me.clbF43.TabIndex = 2
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(5, 47)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(44, 13)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Assitent"
        '
        'gbLadung_F42
        '
        Me.gbLadung_F42.Controls.Add(Me.clbF42)
        Me.gbLadung_F42.Controls.Add(Me.Label79)
        Me.gbLadung_F42.Controls.Add(Me.txtLadung_F42)
        Me.gbLadung_F42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F42.Location = New System.Drawing.Point(469, 386)
        Me.gbLadung_F42.Name = "gbLadung_F42"
        Me.gbLadung_F42.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F42.TabIndex = 90
        Me.gbLadung_F42.TabStop = False
        Me.gbLadung_F42.Text = "Ladung (to)"
        Me.gbLadung_F42.Visible = False
        '
        'clbF42
        '
        Me.clbF42.FormattingEnabled = True
        Me.clbF42.Items.AddRange(New Object() {""})
        Me.clbF42.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF42.Name = "clbF42"
        Me.clbF42.Size = New System.Drawing.Size(110, 34)
        Me.clbF42.TabIndex = 2
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(5, 47)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(44, 13)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Assitent"
        '
        'gbLadung_F41
        '
        Me.gbLadung_F41.Controls.Add(Me.clbF41)
        Me.gbLadung_F41.Controls.Add(Me.Label78)
        Me.gbLadung_F41.Controls.Add(Me.txtLadung_F41)
        Me.gbLadung_F41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F41.Location = New System.Drawing.Point(644, 389)
        Me.gbLadung_F41.Name = "gbLadung_F41"
        Me.gbLadung_F41.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F41.TabIndex = 206
        Me.gbLadung_F41.TabStop = False
        Me.gbLadung_F41.Text = "Ladung (to)"
        Me.gbLadung_F41.Visible = False
        '
        'clbF41
        '
        Me.clbF41.FormattingEnabled = True
        Me.clbF41.Items.AddRange(New Object() {""})
        Me.clbF41.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF41.Name = "clbF41"
        Me.clbF41.Size = New System.Drawing.Size(110, 34)
        Me.clbF41.TabIndex = 2
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(5, 47)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(44, 13)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "Assitent"
        '
        'gbLadung_F30
        '
        Me.gbLadung_F30.Controls.Add(Me.clbF30)
        Me.gbLadung_F30.Controls.Add(Me.Label38)
        Me.gbLadung_F30.Controls.Add(Me.txtLadung_F30)
        Me.gbLadung_F30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F30.Location = New System.Drawing.Point(5, 741)
        Me.gbLadung_F30.Name = "gbLadung_F30"
        Me.gbLadung_F30.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F30.TabIndex = 192
        Me.gbLadung_F30.TabStop = False
        Me.gbLadung_F30.Text = "Ladung (to)"
        Me.gbLadung_F30.Visible = False
        '
        'clbF30
        '
        Me.clbF30.FormattingEnabled = True
        Me.clbF30.Items.AddRange(New Object() {""})
        Me.clbF30.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF30.Name = "clbF30"
        Me.clbF30.Size = New System.Drawing.Size(110, 34)
        Me.clbF30.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 47)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 13)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Assitent"
        '
        'gbLadung_F28
        '
        Me.gbLadung_F28.Controls.Add(Me.clbF28)
        Me.gbLadung_F28.Controls.Add(Me.Label40)
        Me.gbLadung_F28.Controls.Add(Me.txtLadung_F28)
        Me.gbLadung_F28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F28.Location = New System.Drawing.Point(500, 1)
        Me.gbLadung_F28.Name = "gbLadung_F28"
        Me.gbLadung_F28.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F28.TabIndex = 193
        Me.gbLadung_F28.TabStop = False
        Me.gbLadung_F28.Text = "Ladung (to)"
        Me.gbLadung_F28.Visible = False
        '
        'clbF28
        '
        Me.clbF28.FormattingEnabled = True
        Me.clbF28.Items.AddRange(New Object() {""})
        Me.clbF28.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF28.Name = "clbF28"
        Me.clbF28.Size = New System.Drawing.Size(110, 34)
        Me.clbF28.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 47)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 13)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Assitent"
        '
        'gbLadung_F37
        '
        Me.gbLadung_F37.Controls.Add(Me.clbF37)
        Me.gbLadung_F37.Controls.Add(Me.Label51)
        Me.gbLadung_F37.Controls.Add(Me.txtLadung_F37)
        Me.gbLadung_F37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F37.Location = New System.Drawing.Point(506, 743)
        Me.gbLadung_F37.Name = "gbLadung_F37"
        Me.gbLadung_F37.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F37.TabIndex = 37
        Me.gbLadung_F37.TabStop = False
        Me.gbLadung_F37.Text = "Ladung (to)"
        Me.gbLadung_F37.Visible = False
        '
        'clbF37
        '
        Me.clbF37.FormattingEnabled = True
        Me.clbF37.Items.AddRange(New Object() {""})
        Me.clbF37.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF37.Name = "clbF37"
        Me.clbF37.Size = New System.Drawing.Size(110, 34)
        Me.clbF37.TabIndex = 2
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(5, 47)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 13)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "Assitent"
        '
        'gbLadung_F32
        '
        Me.gbLadung_F32.Controls.Add(Me.clbF32)
        Me.gbLadung_F32.Controls.Add(Me.Label56)
        Me.gbLadung_F32.Controls.Add(Me.txtLadung_F32)
        Me.gbLadung_F32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F32.Location = New System.Drawing.Point(660, 748)
        Me.gbLadung_F32.Name = "gbLadung_F32"
        Me.gbLadung_F32.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F32.TabIndex = MOUSEEVENTF_MIDDLEDOWN
        Me.gbLadung_F32.TabStop = False
        Me.gbLadung_F32.Text = "Ladung (to)"
        Me.gbLadung_F32.Visible = False
        '
        'clbF32
        '
        Me.clbF32.FormattingEnabled = True
        Me.clbF32.Items.AddRange(New Object() {""})
        Me.clbF32.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF32.Name = "clbF32"
        Me.clbF32.Size = New System.Drawing.Size(110, 34)
        Me.clbF32.TabIndex = 2
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(5, 47)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 13)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Assitent"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckedListBox14)
        Me.GroupBox18.Controls.Add(Me.Label71)
        Me.GroupBox18.Controls.Add(Me.TextBox14)
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox18.Location = New System.Drawing.Point(803, 790)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(122, 46)
        Me.GroupBox18.TabIndex = 218
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Ladung (to)"
        Me.GroupBox18.Visible = False
        '
        'CheckedListBox14
        '
        Me.CheckedListBox14.FormattingEnabled = True
        Me.CheckedListBox14.Items.AddRange(New Object() {""})
        Me.CheckedListBox14.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.CheckedListBox14.Name = "CheckedListBox14"
        Me.CheckedListBox14.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox14.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(5, 47)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(44, 13)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Assitent"
        '
        'gbLadung_F13
        '
        Me.gbLadung_F13.Controls.Add(Me.clbF13)
    End Sub

End Class
