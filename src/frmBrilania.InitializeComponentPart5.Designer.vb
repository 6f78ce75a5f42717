Partial Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.clbF16.Location = New System.Drawing.Point(6, 64)
        Me.clbF16.Name = "clbF16"
        Me.clbF16.Size = New System.Drawing.Size(110, 34)
        Me.clbF16.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 47)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Assitent"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Location = New System.Drawing.Point(1, 700)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(90, 30)
        Me.GroupBox3.TabIndex = 108
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bremse"
        Me.GroupBox3.Visible = False
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(65, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "XX"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(1, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "XX"
        '
        'gbBremse_F50
        '
        Me.gbBremse_F50.Controls.Add(Me.lbl_F50_Bremsgewicht_voll)
        Me.gbBremse_F50.Controls.Add(Me.lbl_F50_Bremsgewicht_leer)
        Me.gbBremse_F50.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F50.Name = "gbBremse_F50"
        Me.gbBremse_F50.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F50.TabIndex = 104
        Me.gbBremse_F50.TabStop = False
        Me.gbBremse_F50.Text = "Bremse"
        Me.gbBremse_F50.Visible = False
        '
        'lbl_F50_Bremsgewicht_voll
        '
        Me.lbl_F50_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F50_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F50_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F50_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F50_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F50_Bremsgewicht_voll.Name = "lbl_F50_Bremsgewicht_voll"
        Me.lbl_F50_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F50_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F50_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F50_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F50_Bremsgewicht_leer
        '
        Me.lbl_F50_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F50_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F50_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F50_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F50_Bremsgewicht_leer.Name = "lbl_F50_Bremsgewicht_leer"
        Me.lbl_F50_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F50_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F50_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F39
        '
        Me.gbBremse_F39.Controls.Add(Me.lbl_F39_Bremsgewicht_voll)
        Me.gbBremse_F39.Controls.Add(Me.lbl_F39_Bremsgewicht_leer)
        Me.gbBremse_F39.Location = New System.Drawing.Point(374, 68)
        Me.gbBremse_F39.Name = "gbBremse_F39"
        Me.gbBremse_F39.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F39.TabIndex = 105
        Me.gbBremse_F39.TabStop = False
        Me.gbBremse_F39.Text = "Bremse"
        Me.gbBremse_F39.Visible = False
        '
        'lbl_F39_Bremsgewicht_voll
        '
        Me.lbl_F39_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F39_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F39_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F39_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F39_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F39_Bremsgewicht_voll.Name = "lbl_F39_Bremsgewicht_voll"
        Me.lbl_F39_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F39_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F39_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F39_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F39_Bremsgewicht_leer
        '
        Me.lbl_F39_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F39_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F39_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F39_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F39_Bremsgewicht_leer.Name = "lbl_F39_Bremsgewicht_leer"
        Me.lbl_F39_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F39_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F39_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F31
        '
        Me.gbLadung_F31.Controls.Add(Me.clbF31)
        Me.gbLadung_F31.Controls.Add(Me.Label57)
        Me.gbLadung_F31.Controls.Add(Me.txtLadung_F31)
        Me.gbLadung_F31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F31.Location = New System.Drawing.Point(642, 481)
        Me.gbLadung_F31.Name = "gbLadung_F31"
        Me.gbLadung_F31.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F31.TabIndex = 199
        Me.gbLadung_F31.TabStop = False
        Me.gbLadung_F31.Text = "Ladung (to)"
        Me.gbLadung_F31.Visible = False
        '
        'clbF31
        '
        Me.clbF31.FormattingEnabled = True
        Me.clbF31.Items.AddRange(New Object() {""})
        Me.clbF31.Location = New System.Drawing.Point(6, 64)
        Me.clbF31.Name = "clbF31"
        Me.clbF31.Size = New System.Drawing.Size(110, 34)
        Me.clbF31.TabIndex = 2
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(5, 47)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(44, 13)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "Assitent"
        '
        'gbLadung_F22
        '
        Me.gbLadung_F22.Controls.Add(Me.clbF22)
        Me.gbLadung_F22.Controls.Add(Me.Label46)
        Me.gbLadung_F22.Controls.Add(Me.txtLadung_F22)
        Me.gbLadung_F22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F22.Location = New System.Drawing.Point(654, 611)
        Me.gbLadung_F22.Name = "gbLadung_F22"
        Me.gbLadung_F22.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F22.TabIndex = 190
        Me.gbLadung_F22.TabStop = False
        Me.gbLadung_F22.Text = "Ladung (to)"
        Me.gbLadung_F22.Visible = False
        '
        'clbF22
        '
        Me.clbF22.FormattingEnabled = True
        Me.clbF22.Items.AddRange(New Object() {""})
        Me.clbF22.Location = New System.Drawing.Point(6, 64)
        Me.clbF22.Name = "clbF22"
        Me.clbF22.Size = New System.Drawing.Size(110, 34)
        Me.clbF22.TabIndex = 2
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 47)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(44, 13)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Assitent"
        '
        'gbLadung_F23
        '
        Me.gbLadung_F23.Controls.Add(Me.GroupBox5)
        Me.gbLadung_F23.Controls.Add(Me.clbF23)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox6)
        Me.gbLadung_F23.Controls.Add(Me.Label45)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox7)
        Me.gbLadung_F23.Controls.Add(Me.txtLadung_F23)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox8)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox16)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox9)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox24)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox10)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox23)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox11)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox22)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox12)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox13)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox20)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox14)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox19)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox15)
        Me.gbLadung_F23.Controls.Add(Me.GroupBox17)
        Me.gbLadung_F23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F23.Location = New System.Drawing.Point(788, 571)
        Me.gbLadung_F23.Name = "gbLadung_F23"
        Me.gbLadung_F23.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F23.TabIndex = 188
        Me.gbLadung_F23.TabStop = False
        Me.gbLadung_F23.Text = "Ladung (to)"
        Me.gbLadung_F23.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(152, 118)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox5.TabIndex = 222
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ladung (to)"
        Me.GroupBox5.Visible = False
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {""})
        Me.CheckedListBox1.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox1.TabIndex = 2
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(5, 47)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(44, 13)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Assitent"
        '
        'clbF23
        '
        Me.clbF23.FormattingEnabled = True
        Me.clbF23.Items.AddRange(New Object() {""})
        Me.clbF23.Location = New System.Drawing.Point(6, 64)
        Me.clbF23.Name = "clbF23"
        Me.clbF23.Size = New System.Drawing.Size(110, 34)
        Me.clbF23.TabIndex = 2
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckedListBox2)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.TextBox2)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(156, 118)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox6.TabIndex = 212
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ladung (to)"
        Me.GroupBox6.Visible = False
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Items.AddRange(New Object() {""})
        Me.CheckedListBox2.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox2.TabIndex = 2
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(5, 47)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(44, 13)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "Assitent"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(5, 47)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(44, 13)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Assitent"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckedListBox3)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(15, 118)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox7.TabIndex = 221
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Ladung (to)"
        Me.GroupBox7.Visible = False
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.FormattingEnabled = True
        Me.CheckedListBox3.Items.AddRange(New Object() {""})
        Me.CheckedListBox3.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox3.TabIndex = 2
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(5, 47)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 13)
        Me.Label60.TabIndex = 1
        Me.Label60.Text = "Assitent"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckedListBox4)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(19, 118)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox8.TabIndex = 211
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Ladung (to)"
        Me.GroupBox8.Visible = False
        '
        'CheckedListBox4
        '
        Me.CheckedListBox4.FormattingEnabled = True
        Me.CheckedListBox4.Items.AddRange(New Object() {""})
        Me.CheckedListBox4.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox4.Name = "CheckedListBox4"
        Me.CheckedListBox4.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox4.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(5, 47)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 13)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Assitent"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckedListBox12)
        Me.GroupBox16.Controls.Add(Me.Label69)
        Me.GroupBox16.Controls.Add(Me.TextBox12)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(119, 0)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox16.TabIndex = 216
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Ladung (to)"
        Me.GroupBox16.Visible = False
        '
        'CheckedListBox12
        '
        Me.CheckedListBox12.FormattingEnabled = True
        Me.CheckedListBox12.Items.AddRange(New Object() {""})
        Me.CheckedListBox12.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox12.Name = "CheckedListBox12"
        Me.CheckedListBox12.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox12.TabIndex = 2
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(5, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(44, 13)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Assitent"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckedListBox5)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.TextBox5)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(-126, 118)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox9.TabIndex = 223
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Ladung (to)"
        Me.GroupBox9.Visible = False
        '
        'CheckedListBox5
        '
        Me.CheckedListBox5.FormattingEnabled = True
        Me.CheckedListBox5.Items.AddRange(New Object() {""})
        Me.CheckedListBox5.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox5.Name = "CheckedListBox5"
        Me.CheckedListBox5.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox5.TabIndex = 2
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(5, 47)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(44, 13)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "Assitent"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.CheckedListBox20)
        Me.GroupBox24.Controls.Add(Me.Label77)
        Me.GroupBox24.Controls.Add(Me.TextBox20)
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox24.Location = New System.Drawing.Point(-258, 0)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox24.TabIndex = 209
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Ladung (to)"
        Me.GroupBox24.Visible = False
        '
        'CheckedListBox20
        '
        Me.CheckedListBox20.FormattingEnabled = True
        Me.CheckedListBox20.Items.AddRange(New Object() {""})
        Me.CheckedListBox20.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox20.Name = "CheckedListBox20"
        Me.CheckedListBox20.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox20.TabIndex = 2
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(5, 47)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(44, 13)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "Assitent"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckedListBox6)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.TextBox6)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(-122, 118)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox10.TabIndex = 213
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Ladung (to)"
        Me.GroupBox10.Visible = False
        '
        'CheckedListBox6
        '
        Me.CheckedListBox6.FormattingEnabled = True
        Me.CheckedListBox6.Items.AddRange(New Object() {""})
        Me.CheckedListBox6.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox6.Name = "CheckedListBox6"
        Me.CheckedListBox6.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox6.TabIndex = 2
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(5, 47)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 13)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Assitent"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CheckedListBox19)
        Me.GroupBox23.Controls.Add(Me.Label76)
        Me.GroupBox23.Controls.Add(Me.TextBox19)
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox23.Location = New System.Drawing.Point(-130, 0)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox23.TabIndex = 210
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Ladung (to)"
        Me.GroupBox23.Visible = False
        '
        'CheckedListBox19
        '
        Me.CheckedListBox19.FormattingEnabled = True
        Me.CheckedListBox19.Items.AddRange(New Object() {""})
        Me.CheckedListBox19.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox19.Name = "CheckedListBox19"
        Me.CheckedListBox19.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox19.TabIndex = 2
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(5, 47)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(44, 13)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Assitent"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckedListBox7)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.TextBox7)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(501, 0)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox11.TabIndex = 225
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Ladung (to)"
        Me.GroupBox11.Visible = False
        '
        'CheckedListBox7
        '
        Me.CheckedListBox7.FormattingEnabled = True
        Me.CheckedListBox7.Items.AddRange(New Object() {""})
        Me.CheckedListBox7.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox7.Name = "CheckedListBox7"
        Me.CheckedListBox7.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox7.TabIndex = 2
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(5, 47)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(44, 13)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Assitent"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.CheckedListBox18)
        Me.GroupBox22.Controls.Add(Me.Label75)
        Me.GroupBox22.Controls.Add(Me.TextBox18)
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox22.Location = New System.Drawing.Point(-262, 0)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox22.TabIndex = 219
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Ladung (to)"
        Me.GroupBox22.Visible = False
        '
        'CheckedListBox18
        '
        Me.CheckedListBox18.FormattingEnabled = True
        Me.CheckedListBox18.Items.AddRange(New Object() {""})
        Me.CheckedListBox18.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox18.Name = "CheckedListBox18"
        Me.CheckedListBox18.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox18.TabIndex = 2
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(5, 47)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(44, 13)
        Me.Label75.TabIndex = 1
        Me.Label75.Text = "Assitent"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckedListBox8)
        Me.GroupBox12.Controls.Add(Me.Label65)
        Me.GroupBox12.Controls.Add(Me.TextBox8)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(505, 0)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox12.TabIndex = 215
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Ladung (to)"
        Me.GroupBox12.Visible = False
        '
        'CheckedListBox8
        '
        Me.CheckedListBox8.FormattingEnabled = True
        Me.CheckedListBox8.Items.AddRange(New Object() {""})
        Me.CheckedListBox8.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox8.Name = "CheckedListBox8"
        Me.CheckedListBox8.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox8.TabIndex = 2
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(5, 47)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(44, 13)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "Assitent"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckedListBox9)
        Me.GroupBox13.Controls.Add(Me.Label66)
        Me.GroupBox13.Controls.Add(Me.TextBox9)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(373, 0)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox13.TabIndex = 224
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ladung (to)"
        Me.GroupBox13.Visible = False
        '
        'CheckedListBox9
        '
        Me.CheckedListBox9.FormattingEnabled = True
        Me.CheckedListBox9.Items.AddRange(New Object() {""})
        Me.CheckedListBox9.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox9.Name = "CheckedListBox9"
        Me.CheckedListBox9.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox9.TabIndex = 2
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(5, 47)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(44, 13)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Assitent"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CheckedListBox16)
        Me.GroupBox20.Controls.Add(Me.Label73)
        Me.GroupBox20.Controls.Add(Me.TextBox16)
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox20.Location = New System.Drawing.Point(-134, 0)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox20.TabIndex = 220
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Ladung (to)"
        Me.GroupBox20.Visible = False
        '
        'CheckedListBox16
        '
        Me.CheckedListBox16.FormattingEnabled = True
        Me.CheckedListBox16.Items.AddRange(New Object() {""})
        Me.CheckedListBox16.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox16.Name = "CheckedListBox16"
        Me.CheckedListBox16.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox16.TabIndex = 2
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(5, 47)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(44, 13)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Assitent"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckedListBox10)
        Me.GroupBox14.Controls.Add(Me.Label67)
        Me.GroupBox14.Controls.Add(Me.TextBox10)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(377, 0)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox14.TabIndex = 214
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Ladung (to)"
        Me.GroupBox14.Visible = False
        '
        'CheckedListBox10
        '
        Me.CheckedListBox10.FormattingEnabled = True
        Me.CheckedListBox10.Items.AddRange(New Object() {""})
        Me.CheckedListBox10.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox10.Name = "CheckedListBox10"
        Me.CheckedListBox10.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox10.TabIndex = 2
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(5, 47)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 13)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Assitent"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.CheckedListBox15)
        Me.GroupBox19.Controls.Add(Me.Label72)
        Me.GroupBox19.Controls.Add(Me.TextBox15)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(123, 0)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox19.TabIndex = 206
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Ladung (to)"
        Me.GroupBox19.Visible = False
        '
        'CheckedListBox15
        '
        Me.CheckedListBox15.FormattingEnabled = True
        Me.CheckedListBox15.Items.AddRange(New Object() {""})
        Me.CheckedListBox15.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox15.Name = "CheckedListBox15"
        Me.CheckedListBox15.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox15.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(5, 47)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(44, 13)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Assitent"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckedListBox11)
        Me.GroupBox15.Controls.Add(Me.Label68)
        Me.GroupBox15.Controls.Add(Me.TextBox11)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(245, 0)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox15.TabIndex = 217
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Ladung (to)"
        Me.GroupBox15.Visible = False
        '
        'CheckedListBox11
        '
        Me.CheckedListBox11.FormattingEnabled = True
        Me.CheckedListBox11.Items.AddRange(New Object() {""})
        Me.CheckedListBox11.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox11.Name = "CheckedListBox11"
        Me.CheckedListBox11.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox11.TabIndex = 2
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(5, 47)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(44, 13)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "Assitent"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckedListBox13)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Controls.Add(Me.TextBox13)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox17.Location = New System.Drawing.Point(249, 0)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(122, 112)
        Me.GroupBox17.TabIndex = 207
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Ladung (to)"
        Me.GroupBox17.Visible = False
        '
        'CheckedListBox13
        '
        Me.CheckedListBox13.FormattingEnabled = True
        Me.CheckedListBox13.Items.AddRange(New Object() {""})
        Me.CheckedListBox13.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox13.Name = "CheckedListBox13"
        Me.CheckedListBox13.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox13.TabIndex = 2
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(5, 47)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(44, 13)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Assitent"
        '
        'gbLadung_F33
        '
        Me.gbLadung_F33.Controls.Add(Me.clbF33)
        Me.gbLadung_F33.Controls.Add(Me.Label55)
        Me.gbLadung_F33.Controls.Add(Me.txtLadung_F33)
        Me.gbLadung_F33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F33.Location = New System.Drawing.Point(789, 623)
        Me.gbLadung_F33.Name = "gbLadung_F33"
        Me.gbLadung_F33.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F33.TabIndex = 198
        Me.gbLadung_F33.TabStop = False
        Me.gbLadung_F33.Text = "Ladung (to)"
        Me.gbLadung_F33.Visible = False
        '
        'clbF33
        '
        Me.clbF33.FormattingEnabled = True
        Me.clbF33.Items.AddRange(New Object() {""})
        Me.clbF33.Location = New System.Drawing.Point(6, 64)
        Me.clbF33.Name = "clbF33"
        Me.clbF33.Size = New System.Drawing.Size(110, 34)
        Me.clbF33.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 47)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(44, 13)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Assitent"
        '
        'gbLadung_F35
        '
        Me.gbLadung_F35.Controls.Add(Me.clbF35)
        Me.gbLadung_F35.Controls.Add(Me.Label53)
        Me.gbLadung_F35.Controls.Add(Me.txtLadung_F35)
        Me.gbLadung_F35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F35.Location = New System.Drawing.Point(788, 462)
        Me.gbLadung_F35.Name = "gbLadung_F35"
        Me.gbLadung_F35.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F35.TabIndex = 197
        Me.gbLadung_F35.TabStop = False
        Me.gbLadung_F35.Text = "Ladung (to)"
        Me.gbLadung_F35.Visible = False
        '
        'clbF35
        '
        Me.clbF35.FormattingEnabled = True
        Me.clbF35.Items.AddRange(New Object() {""})
        Me.clbF35.Location = New System.Drawing.Point(6, 64)
        Me.clbF35.Name = "clbF35"
        Me.clbF35.Size = New System.Drawing.Size(110, 34)
        Me.clbF35.TabIndex = 2
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(5, 47)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(44, 13)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "Assitent"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckedListBox17)
        Me.GroupBox21.Controls.Add(Me.Label74)
        Me.GroupBox21.Controls.Add(Me.TextBox17)
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox21.Location = New System.Drawing.Point(195, 533)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(122, 46)
        Me.GroupBox21.TabIndex = 208
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Ladung (to)"
        Me.GroupBox21.Visible = False
        '
        'CheckedListBox17
        '
        Me.CheckedListBox17.FormattingEnabled = True
        Me.CheckedListBox17.Items.AddRange(New Object() {""})
        Me.CheckedListBox17.Location = New System.Drawing.Point(6, 64)
        Me.CheckedListBox17.Name = "CheckedListBox17"
        Me.CheckedListBox17.Size = New System.Drawing.Size(110, 34)
        Me.CheckedListBox17.TabIndex = 2
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(5, 47)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(44, 13)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Assitent"
        '
        'gbLadung_F36
        '
        Me.gbLadung_F36.Controls.Add(Me.clbF36)
        Me.gbLadung_F36.Controls.Add(Me.Label52)
        Me.gbLadung_F36.Controls.Add(Me.txtLadung_F36)
        Me.gbLadung_F36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F36.Location = New System.Drawing.Point(195, 585)
        Me.gbLadung_F36.Name = "gbLadung_F36"
        Me.gbLadung_F36.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F36.TabIndex = 204
        Me.gbLadung_F36.TabStop = False
        Me.gbLadung_F36.Text = "Ladung (to)"
        Me.gbLadung_F36.Visible = False
        '
        'clbF36
        '
        Me.clbF36.FormattingEnabled = True
        Me.clbF36.Items.AddRange(New Object() {""})
        Me.clbF36.Location = New System.Drawing.Point(6, 64)
        Me.clbF36.Name = "clbF36"
        Me.clbF36.Size = New System.Drawing.Size(110, 34)
        Me.clbF36.TabIndex = 2
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(5, 47)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(44, 13)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Assitent"
        '
        'gbLadung_F27
        '
        Me.gbLadung_F27.Controls.Add(Me.clbF27)
        Me.gbLadung_F27.Controls.Add(Me.Label41)
        Me.gbLadung_F27.Controls.Add(Me.txtLadung_F27)
        Me.gbLadung_F27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F27.Location = New System.Drawing.Point(165, 687)
        Me.gbLadung_F27.Name = "gbLadung_F27"
        Me.gbLadung_F27.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F27.TabIndex = 195
        Me.gbLadung_F27.TabStop = False
        Me.gbLadung_F27.Text = "Ladung (to)"
        Me.gbLadung_F27.Visible = False
        '
        'clbF27
        '
        Me.clbF27.FormattingEnabled = True
        Me.clbF27.Items.AddRange(New Object() {""})
        Me.clbF27.Location = New System.Drawing.Point(6, 64)
        Me.clbF27.Name = "clbF27"
        Me.clbF27.Size = New System.Drawing.Size(110, 34)
        Me.clbF27.TabIndex = 2
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 47)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 13)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Assitent"
        '
        'gbLadung_F38
        '
        Me.gbLadung_F38.Controls.Add(Me.clbF38)
        Me.gbLadung_F38.Controls.Add(Me.Label50)
        Me.gbLadung_F38.Controls.Add(Me.txtLadung_F38)
        Me.gbLadung_F38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F38.Location = New System.Drawing.Point(323, 684)
        Me.gbLadung_F38.Name = "gbLadung_F38"
        Me.gbLadung_F38.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F38.TabIndex = 203
        Me.gbLadung_F38.TabStop = False
        Me.gbLadung_F38.Text = "Ladung (to)"
        Me.gbLadung_F38.Visible = False
        '
        'clbF38
        '
        Me.clbF38.FormattingEnabled = True
        Me.clbF38.Items.AddRange(New Object() {""})
        Me.clbF38.Location = New System.Drawing.Point(6, 64)
        Me.clbF38.Name = "clbF38"
        Me.clbF38.Size = New System.Drawing.Size(110, 34)
        Me.clbF38.TabIndex = 2
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(5, 47)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 13)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Assitent"
        '
        'gbLadung_F21
        '
        Me.gbLadung_F21.Controls.Add(Me.clbF21)
        Me.gbLadung_F21.Controls.Add(Me.Label47)
        Me.gbLadung_F21.Controls.Add(Me.txtLadung_F21)
        Me.gbLadung_F21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F21.Location = New System.Drawing.Point(506, 684)
        Me.gbLadung_F21.Name = "gbLadung_F21"
        Me.gbLadung_F21.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F21.TabIndex = 189
        Me.gbLadung_F21.TabStop = False
        Me.gbLadung_F21.Text = "Ladung (to)"
        Me.gbLadung_F21.Visible = False
        '
        'clbF21
        '
        Me.clbF21.FormattingEnabled = True
        Me.clbF21.Items.AddRange(New Object() {""})
        Me.clbF21.Location = New System.Drawing.Point(6, 64)
        Me.clbF21.Name = "clbF21"
        Me.clbF21.Size = New System.Drawing.Size(110, 34)
        Me.clbF21.TabIndex = 2
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 47)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 13)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Assitent"
        '
        'gbLadung_F24
        '
        Me.gbLadung_F24.Controls.Add(Me.clbF24)
        Me.gbLadung_F24.Controls.Add(Me.Label44)
        Me.gbLadung_F24.Controls.Add(Me.txtLadung_F24)
        Me.gbLadung_F24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F24.Location = New System.Drawing.Point(650, 681)
        Me.gbLadung_F24.Name = "gbLadung_F24"
        Me.gbLadung_F24.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F24.TabIndex = 186
        Me.gbLadung_F24.TabStop = False
        Me.gbLadung_F24.Text = "Ladung (to)"
        Me.gbLadung_F24.Visible = False
        '
        'clbF24
        '
        Me.clbF24.FormattingEnabled = True
        Me.clbF24.Items.AddRange(New Object() {""})
        Me.clbF24.Location = New System.Drawing.Point(6, 64)
        Me.clbF24.Name = "clbF24"
    End Sub
End Class
