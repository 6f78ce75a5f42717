Partial Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.gbLadung_F13.Controls.Add(Me.Label30)
        Me.gbLadung_F13.Controls.Add(Me.txtLadung_F13)
        Me.gbLadung_F13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F13.Location = New System.Drawing.Point(163, 786)
        Me.gbLadung_F13.Name = "gbLadung_F13"
        Me.gbLadung_F13.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F13.TabIndex = 90
        Me.gbLadung_F13.TabStop = False
        Me.gbLadung_F13.Text = "Ladung (to)"
        Me.gbLadung_F13.Visible = False
        '
        'clbF13
        '
        Me.clbF13.FormattingEnabled = True
        Me.clbF13.Items.AddRange(New Object() {""})
        Me.clbF13.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF13.Name = "clbF13"
        Me.clbF13.Size = New System.Drawing.Size(110, 34)
        Me.clbF13.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 47)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Assitent"
        '
        'gbLadung_F11
        '
        Me.gbLadung_F11.Controls.Add(Me.clbF11)
        Me.gbLadung_F11.Controls.Add(Me.Label28)
        Me.gbLadung_F11.Controls.Add(Me.txtLadung_F11)
        Me.gbLadung_F11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F11.Location = New System.Drawing.Point(501, 851)
        Me.gbLadung_F11.Name = "gbLadung_F11"
        Me.gbLadung_F11.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F11.TabIndex = 11
        Me.gbLadung_F11.TabStop = False
        Me.gbLadung_F11.Text = "Ladung (to)"
        Me.gbLadung_F11.Visible = False
        '
        'clbF11
        '
        Me.clbF11.FormattingEnabled = True
        Me.clbF11.Items.AddRange(New Object() {""})
        Me.clbF11.Location = New System.Drawing.Point(6, MOUSEEVENTF_MIDDLEUP)
        Me.clbF11.Name = "clbF11"
        Me.clbF11.Size = New System.Drawing.Size(110, 34)
        Me.clbF11.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 47)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Assitent"
        '
        'pbF50
        '
        Me.pbF50.Location = New System.Drawing.Point(3, 309)
        Me.pbF50.Name = "pbF50"
        Me.pbF50.Size = New System.Drawing.Size(100, 50)
        Me.pbF50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF50.TabIndex = 185
        Me.pbF50.TabStop = False
        '
        'pbF49
        '
        Me.pbF49.Location = New System.Drawing.Point(14, 309)
        Me.pbF49.Name = "pbF49"
        Me.pbF49.Size = New System.Drawing.Size(100, 50)
        Me.pbF49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF49.TabIndex = 184
        Me.pbF49.TabStop = False
        '
        'pbF41
        '
        Me.pbF41.Location = New System.Drawing.Point(-2, 309)
        Me.pbF41.Name = "pbF41"
        Me.pbF41.Size = New System.Drawing.Size(100, 50)
        Me.pbF41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF41.TabIndex = 183
        Me.pbF41.TabStop = False
        '
        'pbF48
        '
        Me.pbF48.Location = New System.Drawing.Point(3, 309)
        Me.pbF48.Name = "pbF48"
        Me.pbF48.Size = New System.Drawing.Size(100, 50)
        Me.pbF48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF48.TabIndex = 182
        Me.pbF48.TabStop = False
        '
        'pbF47
        '
        Me.pbF47.Location = New System.Drawing.Point(17, 309)
        Me.pbF47.Name = "pbF47"
        Me.pbF47.Size = New System.Drawing.Size(100, 50)
        Me.pbF47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF47.TabIndex = 181
        Me.pbF47.TabStop = False
        '
        'pbF46
        '
        Me.pbF46.Location = New System.Drawing.Point(3, 309)
        Me.pbF46.Name = "pbF46"
        Me.pbF46.Size = New System.Drawing.Size(100, 50)
        Me.pbF46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF46.TabIndex = 180
        Me.pbF46.TabStop = False
        '
        'pbF45
        '
        Me.pbF45.Location = New System.Drawing.Point(3, 310)
        Me.pbF45.Name = "pbF45"
        Me.pbF45.Size = New System.Drawing.Size(100, 50)
        Me.pbF45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF45.TabIndex = 179
        Me.pbF45.TabStop = False
        '
        'pbF44
        '
        Me.pbF44.Location = New System.Drawing.Point(23, 309)
        Me.pbF44.Name = "pbF44"
        Me.pbF44.Size = New System.Drawing.Size(100, 50)
        Me.pbF44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF44.TabIndex = 178
        Me.pbF44.TabStop = False
        '
        'pbF43
        '
        Me.pbF43.Location = New System.Drawing.Point(17, 310)
        Me.pbF43.Name = "pbF43"
        Me.pbF43.Size = New System.Drawing.Size(100, 50)
        Me.pbF43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF43.TabIndex = 177
        Me.pbF43.TabStop = False
        '
        'pbF42
        '
        Me.pbF42.Location = New System.Drawing.Point(3, 310)
        Me.pbF42.Name = "pbF42"
        Me.pbF42.Size = New System.Drawing.Size(100, 50)
        Me.pbF42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF42.TabIndex = 176
        Me.pbF42.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(9, 309)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 175
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(9, 309)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 174
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(9, 309)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 173
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(9, 309)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 172
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(9, 309)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 171
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(3, 309)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 170
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(17, 309)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 169
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(9, 309)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 168
        Me.PictureBox20.TabStop = False
        '
        'pbF33
        '
        Me.pbF33.Location = New System.Drawing.Point(10, 310)
        Me.pbF33.Name = "pbF33"
        Me.pbF33.Size = New System.Drawing.Size(100, 50)
        Me.pbF33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF33.TabIndex = 167
        Me.pbF33.TabStop = False
        '
        'pbF40
        '
        Me.pbF40.Location = New System.Drawing.Point(3, 309)
        Me.pbF40.Name = "pbF40"
        Me.pbF40.Size = New System.Drawing.Size(100, 50)
        Me.pbF40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF40.TabIndex = 166
        Me.pbF40.TabStop = False
        '
        'pbF39
        '
        Me.pbF39.Location = New System.Drawing.Point(17, 309)
        Me.pbF39.Name = "pbF39"
        Me.pbF39.Size = New System.Drawing.Size(100, 50)
        Me.pbF39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF39.TabIndex = 165
        Me.pbF39.TabStop = False
        '
        'pbF38
        '
        Me.pbF38.Location = New System.Drawing.Point(9, 310)
        Me.pbF38.Name = "pbF38"
        Me.pbF38.Size = New System.Drawing.Size(100, 50)
        Me.pbF38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF38.TabIndex = 164
        Me.pbF38.TabStop = False
        '
        'pbF37
        '
        Me.pbF37.Location = New System.Drawing.Point(12, 309)
        Me.pbF37.Name = "pbF37"
        Me.pbF37.Size = New System.Drawing.Size(100, 50)
        Me.pbF37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF37.TabIndex = 163
        Me.pbF37.TabStop = False
        '
        'pbF36
        '
        Me.pbF36.Location = New System.Drawing.Point(17, 310)
        Me.pbF36.Name = "pbF36"
        Me.pbF36.Size = New System.Drawing.Size(100, 50)
        Me.pbF36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF36.TabIndex = 162
        Me.pbF36.TabStop = False
        '
        'pbF35
        '
        Me.pbF35.Location = New System.Drawing.Point(7, 310)
        Me.pbF35.Name = "pbF35"
        Me.pbF35.Size = New System.Drawing.Size(100, 50)
        Me.pbF35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF35.TabIndex = 161
        Me.pbF35.TabStop = False
        '
        'pbF34
        '
        Me.pbF34.Location = New System.Drawing.Point(12, 310)
        Me.pbF34.Name = "pbF34"
        Me.pbF34.Size = New System.Drawing.Size(100, 50)
        Me.pbF34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF34.TabIndex = 160
        Me.pbF34.TabStop = False
        '
        'pbF32
        '
        Me.pbF32.Location = New System.Drawing.Point(10, 310)
        Me.pbF32.Name = "pbF32"
        Me.pbF32.Size = New System.Drawing.Size(100, 50)
        Me.pbF32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF32.TabIndex = 159
        Me.pbF32.TabStop = False
        '
        'pbF24
        '
        Me.pbF24.Location = New System.Drawing.Point(14, 309)
        Me.pbF24.Name = "pbF24"
        Me.pbF24.Size = New System.Drawing.Size(100, 50)
        Me.pbF24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF24.TabIndex = 158
        Me.pbF24.TabStop = False
        '
        'pbF23
        '
        Me.pbF23.Location = New System.Drawing.Point(3, 310)
        Me.pbF23.Name = "pbF23"
        Me.pbF23.Size = New System.Drawing.Size(100, 50)
        Me.pbF23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF23.TabIndex = 157
        Me.pbF23.TabStop = False
        '
        'pbF22
        '
        Me.pbF22.Location = New System.Drawing.Point(-7, 309)
        Me.pbF22.Name = "pbF22"
        Me.pbF22.Size = New System.Drawing.Size(100, 50)
        Me.pbF22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF22.TabIndex = 156
        Me.pbF22.TabStop = False
        '
        'pbF21
        '
        Me.pbF21.Location = New System.Drawing.Point(9, 310)
        Me.pbF21.Name = "pbF21"
        Me.pbF21.Size = New System.Drawing.Size(100, 50)
        Me.pbF21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF21.TabIndex = 155
        Me.pbF21.TabStop = False
        '
        'pbF20
        '
        Me.pbF20.Location = New System.Drawing.Point(12, 310)
        Me.pbF20.Name = "pbF20"
        Me.pbF20.Size = New System.Drawing.Size(100, 50)
        Me.pbF20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF20.TabIndex = 154
        Me.pbF20.TabStop = False
        '
        'pbF19
        '
        Me.pbF19.Location = New System.Drawing.Point(-7, 310)
        Me.pbF19.Name = "pbF19"
        Me.pbF19.Size = New System.Drawing.Size(100, 50)
        Me.pbF19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF19.TabIndex = 153
        Me.pbF19.TabStop = False
        '
        'pbF18
        '
        Me.pbF18.Location = New System.Drawing.Point(7, 310)
        Me.pbF18.Name = "pbF18"
        Me.pbF18.Size = New System.Drawing.Size(100, 50)
        Me.pbF18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF18.TabIndex = 152
        Me.pbF18.TabStop = False
        '
        'pbF31
        '
        Me.pbF31.Location = New System.Drawing.Point(3, 309)
        Me.pbF31.Name = "pbF31"
        Me.pbF31.Size = New System.Drawing.Size(100, 50)
        Me.pbF31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF31.TabIndex = 151
        Me.pbF31.TabStop = False
        '
        'pbF30
        '
        Me.pbF30.Location = New System.Drawing.Point(-2, 309)
        Me.pbF30.Name = "pbF30"
        Me.pbF30.Size = New System.Drawing.Size(100, 50)
        Me.pbF30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF30.TabIndex = 150
        Me.pbF30.TabStop = False
        '
        'pbF29
        '
        Me.pbF29.Location = New System.Drawing.Point(3, 309)
        Me.pbF29.Name = "pbF29"
        Me.pbF29.Size = New System.Drawing.Size(100, 50)
        Me.pbF29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF29.TabIndex = 149
        Me.pbF29.TabStop = False
        '
        'pbF28
        '
        Me.pbF28.Location = New System.Drawing.Point(3, 309)
        Me.pbF28.Name = "pbF28"
        Me.pbF28.Size = New System.Drawing.Size(100, 50)
        Me.pbF28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF28.TabIndex = 148
        Me.pbF28.TabStop = False
        '
        'pbF27
        '
        Me.pbF27.Location = New System.Drawing.Point(3, 309)
        Me.pbF27.Name = "pbF27"
        Me.pbF27.Size = New System.Drawing.Size(100, 50)
        Me.pbF27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF27.TabIndex = 147
        Me.pbF27.TabStop = False
        '
        'pbF26
        '
        Me.pbF26.Location = New System.Drawing.Point(3, 309)
        Me.pbF26.Name = "pbF26"
        Me.pbF26.Size = New System.Drawing.Size(100, 50)
        Me.pbF26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF26.TabIndex = 146
        Me.pbF26.TabStop = False
        '
        'pbF25
        '
        Me.pbF25.Location = New System.Drawing.Point(3, 309)
        Me.pbF25.Name = "pbF25"
        Me.pbF25.Size = New System.Drawing.Size(100, 50)
        Me.pbF25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF25.TabIndex = 145
        Me.pbF25.TabStop = False
        '
        'pbF17
        '
        Me.pbF17.Location = New System.Drawing.Point(9, 309)
        Me.pbF17.Name = "pbF17"
        Me.pbF17.Size = New System.Drawing.Size(100, 50)
        Me.pbF17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF17.TabIndex = 144
        Me.pbF17.TabStop = False
        '
        'pbF16
        '
        Me.pbF16.Location = New System.Drawing.Point(-2, 309)
        Me.pbF16.Name = "pbF16"
        Me.pbF16.Size = New System.Drawing.Size(100, 50)
        Me.pbF16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF16.TabIndex = 143
        Me.pbF16.TabStop = False
        '
        'pbF15
        '
        Me.pbF15.Location = New System.Drawing.Point(14, 309)
        Me.pbF15.Name = "pbF15"
        Me.pbF15.Size = New System.Drawing.Size(100, 50)
        Me.pbF15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF15.TabIndex = 142
        Me.pbF15.TabStop = False
        '
        'pbF14
        '
        Me.pbF14.Location = New System.Drawing.Point(23, 309)
        Me.pbF14.Name = "pbF14"
        Me.pbF14.Size = New System.Drawing.Size(100, 50)
        Me.pbF14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF14.TabIndex = 141
        Me.pbF14.TabStop = False
        '
        'pbF13
        '
        Me.pbF13.Location = New System.Drawing.Point(-2, 309)
        Me.pbF13.Name = "pbF13"
        Me.pbF13.Size = New System.Drawing.Size(100, 50)
        Me.pbF13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF13.TabIndex = 140
        Me.pbF13.TabStop = False
        '
        'pbF12
        '
        Me.pbF12.Location = New System.Drawing.Point(-2, 309)
        Me.pbF12.Name = "pbF12"
        Me.pbF12.Size = New System.Drawing.Size(100, 50)
        Me.pbF12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF12.TabIndex = 139
        Me.pbF12.TabStop = False
        '
        'pbF11
        '
        Me.pbF11.Location = New System.Drawing.Point(10, 309)
        Me.pbF11.Name = "pbF11"
        Me.pbF11.Size = New System.Drawing.Size(100, 50)
        Me.pbF11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbF11.TabIndex = 138
        Me.pbF11.TabStop = False
        '
        'gbBremse_F40
        '
        Me.gbBremse_F40.Controls.Add(Me.lbl_F40_Bremsgewicht_voll)
        Me.gbBremse_F40.Controls.Add(Me.lbl_F40_Bremsgewicht_leer)
        Me.gbBremse_F40.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F40.Name = "gbBremse_F40"
        Me.gbBremse_F40.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F40.TabIndex = 104
        Me.gbBremse_F40.TabStop = False
        Me.gbBremse_F40.Text = "Bremse"
        Me.gbBremse_F40.Visible = False
        '
        'lbl_F40_Bremsgewicht_voll
        '
        Me.lbl_F40_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F40_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F40_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F40_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F40_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F40_Bremsgewicht_voll.Name = "lbl_F40_Bremsgewicht_voll"
        Me.lbl_F40_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F40_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F40_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F40_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F40_Bremsgewicht_leer
        '
        Me.lbl_F40_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F40_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F40_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F40_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F40_Bremsgewicht_leer.Name = "lbl_F40_Bremsgewicht_leer"
        Me.lbl_F40_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F40_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F40_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F38
        '
        Me.gbBremse_F38.Controls.Add(Me.lbl_F38_Bremsgewicht_voll)
        Me.gbBremse_F38.Controls.Add(Me.lbl_F38_Bremsgewicht_leer)
        Me.gbBremse_F38.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F38.Name = "gbBremse_F38"
        Me.gbBremse_F38.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F38.TabIndex = 106
        Me.gbBremse_F38.TabStop = False
        Me.gbBremse_F38.Text = "Bremse"
        Me.gbBremse_F38.Visible = False
        '
        'lbl_F38_Bremsgewicht_voll
        '
        Me.lbl_F38_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F38_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F38_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F38_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F38_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F38_Bremsgewicht_voll.Name = "lbl_F38_Bremsgewicht_voll"
        Me.lbl_F38_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F38_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F38_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F38_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F38_Bremsgewicht_leer
        '
        Me.lbl_F38_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F38_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F38_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F38_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F38_Bremsgewicht_leer.Name = "lbl_F38_Bremsgewicht_leer"
        Me.lbl_F38_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F38_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F38_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F33
        '
        Me.gbBremse_F33.Controls.Add(Me.lbl_F33_Bremsgewicht_voll)
        Me.gbBremse_F33.Controls.Add(Me.lbl_F33_Bremsgewicht_leer)
        Me.gbBremse_F33.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F33.Name = "gbBremse_F33"
        Me.gbBremse_F33.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F33.TabIndex = 136
        Me.gbBremse_F33.TabStop = False
        Me.gbBremse_F33.Text = "Bremse"
        Me.gbBremse_F33.Visible = False
        '
        'lbl_F33_Bremsgewicht_voll
        '
        Me.lbl_F33_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F33_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F33_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F33_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F33_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F33_Bremsgewicht_voll.Name = "lbl_F33_Bremsgewicht_voll"
        Me.lbl_F33_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F33_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F33_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F33_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F33_Bremsgewicht_leer
        '
        Me.lbl_F33_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F33_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F33_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F33_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F33_Bremsgewicht_leer.Name = "lbl_F33_Bremsgewicht_leer"
        Me.lbl_F33_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F33_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F33_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F36
        '
        Me.gbBremse_F36.Controls.Add(Me.lbl_F36_Bremsgewicht_voll)
        Me.gbBremse_F36.Controls.Add(Me.lbl_F36_Bremsgewicht_leer)
        Me.gbBremse_F36.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F36.Name = "gbBremse_F36"
        Me.gbBremse_F36.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F36.TabIndex = 107
        Me.gbBremse_F36.TabStop = False
        Me.gbBremse_F36.Text = "Bremse"
        Me.gbBremse_F36.Visible = False
        '
        'lbl_F36_Bremsgewicht_voll
        '
        Me.lbl_F36_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F36_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F36_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F36_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F36_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F36_Bremsgewicht_voll.Name = "lbl_F36_Bremsgewicht_voll"
        Me.lbl_F36_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F36_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F36_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F36_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F36_Bremsgewicht_leer
        '
        Me.lbl_F36_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F36_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F36_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F36_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F36_Bremsgewicht_leer.Name = "lbl_F36_Bremsgewicht_leer"
        Me.lbl_F36_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F36_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F36_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F32
        '
        Me.gbBremse_F32.Controls.Add(Me.lbl_F32_Bremsgewicht_voll)
        Me.gbBremse_F32.Controls.Add(Me.lbl_F32_Bremsgewicht_leer)
        Me.gbBremse_F32.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F32.Name = "gbBremse_F32"
        Me.gbBremse_F32.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F32.TabIndex = 133
        Me.gbBremse_F32.TabStop = False
        Me.gbBremse_F32.Text = "Bremse"
        Me.gbBremse_F32.Visible = False
        '
        'lbl_F32_Bremsgewicht_voll
        '
        Me.lbl_F32_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F32_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F32_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F32_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F32_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F32_Bremsgewicht_voll.Name = "lbl_F32_Bremsgewicht_voll"
        Me.lbl_F32_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F32_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F32_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F32_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F32_Bremsgewicht_leer
        '
        Me.lbl_F32_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F32_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F32_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F32_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F32_Bremsgewicht_leer.Name = "lbl_F32_Bremsgewicht_leer"
        Me.lbl_F32_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F32_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F32_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F31
        '
        Me.gbBremse_F31.Controls.Add(Me.lbl_F31_Bremsgewicht_voll)
        Me.gbBremse_F31.Controls.Add(Me.lbl_F31_Bremsgewicht_leer)
        Me.gbBremse_F31.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F31.Name = "gbBremse_F31"
        Me.gbBremse_F31.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F31.TabIndex = 137
        Me.gbBremse_F31.TabStop = False
        Me.gbBremse_F31.Text = "Bremse"
        Me.gbBremse_F31.Visible = False
        '
        'lbl_F31_Bremsgewicht_voll
        '
        Me.lbl_F31_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F31_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F31_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F31_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F31_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F31_Bremsgewicht_voll.Name = "lbl_F31_Bremsgewicht_voll"
        Me.lbl_F31_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F31_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F31_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F31_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F31_Bremsgewicht_leer
        '
        Me.lbl_F31_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F31_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F31_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F31_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F31_Bremsgewicht_leer.Name = "lbl_F31_Bremsgewicht_leer"
        Me.lbl_F31_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F31_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F31_Bremsgewicht_leer.Text = "XX"
        '
        'lblName_F23
        '
        Me.lblName_F23.AutoSize = True
        Me.lblName_F23.Location = New System.Drawing.Point(866, 371)
        Me.lblName_F23.Name = "lblName_F23"
        Me.lblName_F23.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F23.TabIndex = 123
        Me.lblName_F23.Text = "Label6"
        Me.lblName_F23.Visible = False
        '
        'gbBremse_F15
        '
        Me.gbBremse_F15.Controls.Add(Me.lbl_F15_Bremsgewicht_voll)
        Me.gbBremse_F15.Controls.Add(Me.lbl_F15_Bremsgewicht_leer)
        Me.gbBremse_F15.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F15.Name = "gbBremse_F15"
        Me.gbBremse_F15.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F15.TabIndex = 99
        Me.gbBremse_F15.TabStop = False
        Me.gbBremse_F15.Text = "Bremse"
        Me.gbBremse_F15.Visible = False
        '
        'lbl_F15_Bremsgewicht_voll
        '
        Me.lbl_F15_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F15_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F15_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F15_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F15_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F15_Bremsgewicht_voll.Name = "lbl_F15_Bremsgewicht_voll"
        Me.lbl_F15_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F15_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F15_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F15_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F15_Bremsgewicht_leer
        '
        Me.lbl_F15_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F15_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F15_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F15_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F15_Bremsgewicht_leer.Name = "lbl_F15_Bremsgewicht_leer"
        Me.lbl_F15_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F15_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F15_Bremsgewicht_leer.Text = "XX"
        '
        'lblName_F29
        '
        Me.lblName_F29.AutoSize = True
        Me.lblName_F29.Location = New System.Drawing.Point(866, 373)
        Me.lblName_F29.Name = "lblName_F29"
        Me.lblName_F29.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F29.TabIndex = 131
        Me.lblName_F29.Text = "Label6"
        Me.lblName_F29.Visible = False
        '
        'lblName_F30
        '
        Me.lblName_F30.AutoSize = True
        Me.lblName_F30.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F30.Name = "lblName_F30"
        Me.lblName_F30.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F30.TabIndex = 132
        Me.lblName_F30.Text = "Label6"
        Me.lblName_F30.Visible = False
        '
        'gbBremse_F22
        '
        Me.gbBremse_F22.Controls.Add(Me.lbl_F22_Bremsgewicht_voll)
        Me.gbBremse_F22.Controls.Add(Me.lbl_F22_Bremsgewicht_leer)
        Me.gbBremse_F22.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F22.Name = "gbBremse_F22"
        Me.gbBremse_F22.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F22.TabIndex = 93
        Me.gbBremse_F22.TabStop = False
        Me.gbBremse_F22.Text = "Bremse"
        Me.gbBremse_F22.Visible = False
        '
        'lbl_F22_Bremsgewicht_voll
        '
        Me.lbl_F22_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F22_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F22_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F22_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F22_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F22_Bremsgewicht_voll.Name = "lbl_F22_Bremsgewicht_voll"
        Me.lbl_F22_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F22_Bremsgewicht_voll.TabIndex = 5
        Me.lbl_F22_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F22_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F22_Bremsgewicht_leer
        '
        Me.lbl_F22_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F22_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F22_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F22_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F22_Bremsgewicht_leer.Name = "lbl_F22_Bremsgewicht_leer"
        Me.lbl_F22_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F22_Bremsgewicht_leer.TabIndex = 4
        Me.lbl_F22_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F23
        '
        Me.gbBremse_F23.Controls.Add(Me.lbl_F23_Bremsgewicht_voll)
        Me.gbBremse_F23.Controls.Add(Me.lbl_F23_Bremsgewicht_leer)
        Me.gbBremse_F23.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F23.Name = "gbBremse_F23"
        Me.gbBremse_F23.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F23.TabIndex = 94
        Me.gbBremse_F23.TabStop = False
        Me.gbBremse_F23.Text = "Bremse"
        Me.gbBremse_F23.Visible = False
        '
        'lbl_F23_Bremsgewicht_voll
        '
        Me.lbl_F23_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F23_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F23_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F23_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F23_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F23_Bremsgewicht_voll.Name = "lbl_F23_Bremsgewicht_voll"
        Me.lbl_F23_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F23_Bremsgewicht_voll.TabIndex = 7
        Me.lbl_F23_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F23_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F23_Bremsgewicht_leer
        '
        Me.lbl_F23_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F23_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F23_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F23_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F23_Bremsgewicht_leer.Name = "lbl_F23_Bremsgewicht_leer"
        Me.lbl_F23_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F23_Bremsgewicht_leer.TabIndex = 6
        Me.lbl_F23_Bremsgewicht_leer.Text = "XX"
        '
        'lblName_F18
        '
        Me.lblName_F18.AutoSize = True
        Me.lblName_F18.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F18.Name = "lblName_F18"
        Me.lblName_F18.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F18.TabIndex = 130
        Me.lblName_F18.Text = "Label6"
        Me.lblName_F18.Visible = False
        '
        'gbBremse_F21
        '
        Me.gbBremse_F21.Controls.Add(Me.lbl_F21_Bremsgewicht_voll)
        Me.gbBremse_F21.Controls.Add(Me.lbl_F21_Bremsgewicht_leer)
        Me.gbBremse_F21.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F21.Name = "gbBremse_F21"
        Me.gbBremse_F21.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F21.TabIndex = 95
        Me.gbBremse_F21.TabStop = False
        Me.gbBremse_F21.Text = "Bremse"
        Me.gbBremse_F21.Visible = False
        '
        'lbl_F21_Bremsgewicht_voll
        '
        Me.lbl_F21_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F21_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F21_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F21_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F21_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F21_Bremsgewicht_voll.Name = "lbl_F21_Bremsgewicht_voll"
        Me.lbl_F21_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F21_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F21_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F21_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F21_Bremsgewicht_leer
        '
        Me.lbl_F21_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F21_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F21_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F21_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F21_Bremsgewicht_leer.Name = "lbl_F21_Bremsgewicht_leer"
        Me.lbl_F21_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F21_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F21_Bremsgewicht_leer.Text = "XX"
        '
        'lblName_F24
        '
        Me.lblName_F24.AutoSize = True
        Me.lblName_F24.Location = New System.Drawing.Point(866, 386)
        Me.lblName_F24.Name = "lblName_F24"
        Me.lblName_F24.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F24.TabIndex = 124
        Me.lblName_F24.Text = "Label6"
        Me.lblName_F24.Visible = False
        '
        'lblName_F17
        '
        Me.lblName_F17.AutoSize = True
        Me.lblName_F17.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F17.Name = "lblName_F17"
        Me.lblName_F17.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F17.TabIndex = 129
        Me.lblName_F17.Text = "Label6"
        Me.lblName_F17.Visible = False
        '
        'lblName_F25
        '
        Me.lblName_F25.AutoSize = True
        Me.lblName_F25.Location = New System.Drawing.Point(866, 399)
        Me.lblName_F25.Name = "lblName_F25"
        Me.lblName_F25.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F25.TabIndex = 125
        Me.lblName_F25.Text = "Label6"
        Me.lblName_F25.Visible = False
        '
        'gbBremse_F12
        '
        Me.gbBremse_F12.Controls.Add(Me.lbl_F12_Bremsgewicht_voll)
        Me.gbBremse_F12.Controls.Add(Me.lbl_F12_Bremsgewicht_leer)
        Me.gbBremse_F12.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F12.Name = "gbBremse_F12"
        Me.gbBremse_F12.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F12.TabIndex = 93
        Me.gbBremse_F12.TabStop = False
        Me.gbBremse_F12.Text = "Bremse"
        Me.gbBremse_F12.Visible = False
        '
        'lbl_F12_Bremsgewicht_voll
        '
        Me.lbl_F12_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F12_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F12_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F12_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F12_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F12_Bremsgewicht_voll.Name = "lbl_F12_Bremsgewicht_voll"
        Me.lbl_F12_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F12_Bremsgewicht_voll.TabIndex = 5
        Me.lbl_F12_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F12_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F12_Bremsgewicht_leer
        '
        Me.lbl_F12_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F12_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F12_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F12_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F12_Bremsgewicht_leer.Name = "lbl_F12_Bremsgewicht_leer"
        Me.lbl_F12_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F12_Bremsgewicht_leer.TabIndex = 4
        Me.lbl_F12_Bremsgewicht_leer.Text = "XX"
        '
        'lblName_F26
        '
        Me.lblName_F26.AutoSize = True
        Me.lblName_F26.Location = New System.Drawing.Point(866, 412)
        Me.lblName_F26.Name = "lblName_F26"
        Me.lblName_F26.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F26.TabIndex = 126
        Me.lblName_F26.Text = "Label6"
        Me.lblName_F26.Visible = False
        '
        'gbBremse_F13
        '
        Me.gbBremse_F13.Controls.Add(Me.lbl_F13_Bremsgewicht_voll)
        Me.gbBremse_F13.Controls.Add(Me.lbl_F13_Bremsgewicht_leer)
        Me.gbBremse_F13.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F13.Name = "gbBremse_F13"
        Me.gbBremse_F13.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F13.TabIndex = 94
        Me.gbBremse_F13.TabStop = False
        Me.gbBremse_F13.Text = "Bremse"
        Me.gbBremse_F13.Visible = False
        '
        'lbl_F13_Bremsgewicht_voll
        '
        Me.lbl_F13_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F13_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F13_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F13_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F13_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F13_Bremsgewicht_voll.Name = "lbl_F13_Bremsgewicht_voll"
        Me.lbl_F13_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F13_Bremsgewicht_voll.TabIndex = 7
        Me.lbl_F13_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F13_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F13_Bremsgewicht_leer
        '
        Me.lbl_F13_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F13_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F13_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F13_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F13_Bremsgewicht_leer.Name = "lbl_F13_Bremsgewicht_leer"
        Me.lbl_F13_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F13_Bremsgewicht_leer.TabIndex = 6
        Me.lbl_F13_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F11
        '
        Me.gbBremse_F11.Controls.Add(Me.lbl_F11_Bremsgewicht_voll)
        Me.gbBremse_F11.Controls.Add(Me.lbl_F11_Bremsgewicht_leer)
        Me.gbBremse_F11.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F11.Name = "gbBremse_F11"
        Me.gbBremse_F11.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F11.TabIndex = 95
        Me.gbBremse_F11.TabStop = False
        Me.gbBremse_F11.Text = "Bremse"
        Me.gbBremse_F11.Visible = False
        '
        'lbl_F11_Bremsgewicht_voll
        '
        Me.lbl_F11_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F11_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F11_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F11_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F11_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F11_Bremsgewicht_voll.Name = "lbl_F11_Bremsgewicht_voll"
        Me.lbl_F11_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F11_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F11_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F11_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F11_Bremsgewicht_leer
        '
        Me.lbl_F11_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F11_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F11_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F11_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F11_Bremsgewicht_leer.Name = "lbl_F11_Bremsgewicht_leer"
    End Sub
End Class
