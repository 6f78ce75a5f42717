Partial Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrilania))
        'ACHTUNG Dokumentenreihenfolge beibehalten!
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Gesamtlänge"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Masse"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 121)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 17)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Achsen"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(40, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(359, 36)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Berechnung der Br100tel"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(945, 749)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 27)
        Me.Button7.TabIndex = 36
        Me.Button7.Text = "Beenden"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.ErrorProvider1.SetIconAlignment(Me.Button12, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Button12.Image = My.Resources.Resources.add_24
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(32, 313)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(99, 34)
        Me.Button12.TabIndex = 15
        Me.Button12.TabStop = False
        Me.Button12.Text = "Zug beladen"
        Me.Button12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button12.UseVisualStyleBackColor = True
        '
        'cboBaumaschienen
        '
        Me.cboBaumaschienen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboBaumaschienen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboBaumaschienen.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBaumaschienen.FormattingEnabled = True
        Me.cboBaumaschienen.Location = New System.Drawing.Point(14, 78)
        Me.cboBaumaschienen.MaxDropDownItems = 20
        Me.cboBaumaschienen.Name = "cboBaumaschienen"
        Me.cboBaumaschienen.Size = New System.Drawing.Size(206, 27)
        Me.cboBaumaschienen.Sorted = True
        Me.cboBaumaschienen.TabIndex = 9
        Me.cboBaumaschienen.Text = "Baumaschine"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "Baumaschine"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.bnWagen_abkoppeln)
        Me.GroupBox2.Controls.Add(Me.bnBaumaschiene_ankoppeln)
        Me.GroupBox2.Controls.Add(Me.bnWagen_ankoppeln)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.cboWagen)
        Me.GroupBox2.Controls.Add(Me.cboBaumaschienen)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.bnTfz_eingleisen)
        Me.GroupBox2.Controls.Add(Me.cboTfz)
        Me.GroupBox2.Location = New System.Drawing.Point(32, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(345, 164)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fahrzeug"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(294, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 13)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "AB"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(234, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 13)
        Me.Label24.TabIndex = 104
        Me.Label24.Text = "ZU"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 108)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 13)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Wagon"
        '
        'bnWagen_abkoppeln
        '
        Me.bnWagen_abkoppeln.BackgroundImage = My.Resources.Resources.delete_32
        Me.bnWagen_abkoppeln.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnWagen_abkoppeln.Location = New System.Drawing.Point(275, 30)
        Me.bnWagen_abkoppeln.Name = "bnWagen_abkoppeln"
        Me.bnWagen_abkoppeln.Size = New System.Drawing.Size(54, 122)
        Me.bnWagen_abkoppeln.TabIndex = 13
        Me.bnWagen_abkoppeln.TabStop = False
        Me.bnWagen_abkoppeln.UseVisualStyleBackColor = True
        '
        'bnBaumaschiene_ankoppeln
        '
        Me.bnBaumaschiene_ankoppeln.BackgroundImage = CType(resources.GetObject("bnBaumaschiene_ankoppeln.BackgroundImage"), System.Drawing.Image)
        Me.bnBaumaschiene_ankoppeln.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnBaumaschiene_ankoppeln.Location = New System.Drawing.Point(231, 75)
        Me.bnBaumaschiene_ankoppeln.Name = "bnBaumaschiene_ankoppeln"
        Me.bnBaumaschiene_ankoppeln.Size = New System.Drawing.Size(30, 30)
        Me.bnBaumaschiene_ankoppeln.TabIndex = 10
        Me.bnBaumaschiene_ankoppeln.TabStop = False
        Me.bnBaumaschiene_ankoppeln.UseVisualStyleBackColor = True
        '
        'bnWagen_ankoppeln
        '
        Me.bnWagen_ankoppeln.BackColor = System.Drawing.Color.Transparent
        Me.bnWagen_ankoppeln.BackgroundImage = CType(resources.GetObject("bnWagen_ankoppeln.BackgroundImage"), System.Drawing.Image)
        Me.bnWagen_ankoppeln.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnWagen_ankoppeln.Location = New System.Drawing.Point(230, 119)
        Me.bnWagen_ankoppeln.Name = "bnWagen_ankoppeln"
        Me.bnWagen_ankoppeln.Size = New System.Drawing.Size(31, 30)
        Me.bnWagen_ankoppeln.TabIndex = 12
        Me.bnWagen_ankoppeln.TabStop = False
        Me.bnWagen_ankoppeln.UseVisualStyleBackColor = False
        '
        'bnTfz_eingleisen
        '
        Me.bnTfz_eingleisen.BackgroundImage = My.Resources.Resources.add_16
        Me.bnTfz_eingleisen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bnTfz_eingleisen.Location = New System.Drawing.Point(231, 29)
        Me.bnTfz_eingleisen.Name = "bnTfz_eingleisen"
        Me.bnTfz_eingleisen.Size = New System.Drawing.Size(30, 30)
        Me.bnTfz_eingleisen.TabIndex = 8
        Me.bnTfz_eingleisen.TabStop = False
        Me.bnTfz_eingleisen.UseVisualStyleBackColor = True
        '
        'lblStreckenklasse
        '
        Me.lblStreckenklasse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStreckenklasse.AutoSize = True
        Me.lblStreckenklasse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStreckenklasse.Font = New System.Drawing.Font("Bookman Old Style", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStreckenklasse.Location = New System.Drawing.Point(434, 165)
        Me.lblStreckenklasse.Name = "lblStreckenklasse"
        Me.lblStreckenklasse.Size = New System.Drawing.Size(2, 20)
        Me.lblStreckenklasse.TabIndex = 29
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(261, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "max Streckekl."
        '
        'lblV_max
        '
        Me.lblV_max.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblV_max.AutoSize = True
        Me.lblV_max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV_max.Font = New System.Drawing.Font("Bookman Old Style", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV_max.Location = New System.Drawing.Point(126, 165)
        Me.lblV_max.Name = "lblV_max"
        Me.lblV_max.Size = New System.Drawing.Size(2, 20)
        Me.lblV_max.TabIndex = 27
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 17)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Vmax"
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(261, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 17)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Wagenzuglänge"
        '
        'lblAchsen_ohne_Tfz
        '
        Me.lblAchsen_ohne_Tfz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAchsen_ohne_Tfz.AutoSize = True
        Me.lblAchsen_ohne_Tfz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAchsen_ohne_Tfz.Font = New System.Drawing.Font("Bookman Old Style", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAchsen_ohne_Tfz.Location = New System.Drawing.Point(434, 121)
        Me.lblAchsen_ohne_Tfz.Name = "lblAchsen_ohne_Tfz"
        Me.lblAchsen_ohne_Tfz.Size = New System.Drawing.Size(56, 20)
        Me.lblAchsen_ohne_Tfz.TabIndex = 30
        Me.lblAchsen_ohne_Tfz.Text = "Stück"
        Me.tpAnzeige.SetToolTip(Me.lblAchsen_ohne_Tfz, "Anzahl der Achsen ohne Zuglok(s)")
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(261, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(127, 17)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Achsen Wagenzug"
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(261, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 17)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Wagenzuglast"
        '
        'lblAnhängelast
        '
        Me.lblAnhängelast.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAnhängelast.AutoSize = True
        Me.lblAnhängelast.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnhängelast.Font = New System.Drawing.Font("Bookman Old Style", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnhängelast.Location = New System.Drawing.Point(434, 73)
        Me.lblAnhängelast.Name = "lblAnhängelast"
        Me.lblAnhängelast.Size = New System.Drawing.Size(69, 20)
        Me.lblAnhängelast.TabIndex = 29
        Me.lblAnhängelast.Text = "Tonnen"
        Me.tpAnzeige.SetToolTip(Me.lblAnhängelast, "Tonnage des Zugverbands ohne Zuglok(s)")
        '
        'lblLänge_ohne_Tfz
        '
        Me.lblLänge_ohne_Tfz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLänge_ohne_Tfz.AutoSize = True
        Me.lblLänge_ohne_Tfz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLänge_ohne_Tfz.Font = New System.Drawing.Font("Bookman Old Style", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLänge_ohne_Tfz.Location = New System.Drawing.Point(434, 29)
        Me.lblLänge_ohne_Tfz.Name = "lblLänge_ohne_Tfz"
        Me.lblLänge_ohne_Tfz.Size = New System.Drawing.Size(57, 20)
        Me.lblLänge_ohne_Tfz.TabIndex = 28
        Me.lblLänge_ohne_Tfz.Text = "Meter"
        Me.tpAnzeige.SetToolTip(Me.lblLänge_ohne_Tfz, "Länge des Zugverbands ohne Zuglok(s)")
        '
        'lblName_F1
        '
        Me.lblName_F1.AutoSize = True
        Me.lblName_F1.Location = New System.Drawing.Point(866, 369)
        Me.lblName_F1.Name = "lblName_F1"
        Me.lblName_F1.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F1.TabIndex = 70
        Me.lblName_F1.Text = "Label6"
        Me.lblName_F1.Visible = False
        '
        'lblName_F2
        '
        Me.lblName_F2.AutoSize = True
        Me.lblName_F2.Location = New System.Drawing.Point(866, 384)
        Me.lblName_F2.Name = "lblName_F2"
        Me.lblName_F2.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F2.TabIndex = 71
        Me.lblName_F2.Text = "Label6"
        Me.lblName_F2.Visible = False
        '
        'lblName_F3
        '
        Me.lblName_F3.AutoSize = True
        Me.lblName_F3.Location = New System.Drawing.Point(866, 397)
        Me.lblName_F3.Name = "lblName_F3"
        Me.lblName_F3.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F3.TabIndex = 72
        Me.lblName_F3.Text = "Label6"
        Me.lblName_F3.Visible = False
        '
        'lblName_F4
        '
        Me.lblName_F4.AutoSize = True
        Me.lblName_F4.Location = New System.Drawing.Point(866, 410)
        Me.lblName_F4.Name = "lblName_F4"
        Me.lblName_F4.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F4.TabIndex = 73
        Me.lblName_F4.Text = "Label6"
        Me.lblName_F4.Visible = False
        '
        'lblName_F5
        '
        Me.lblName_F5.AutoSize = True
        Me.lblName_F5.Location = New System.Drawing.Point(866, 370)
        Me.lblName_F5.Name = "lblName_F5"
        Me.lblName_F5.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F5.TabIndex = 74
        Me.lblName_F5.Text = "Label6"
        Me.lblName_F5.Visible = False
        '
        'lblName_F6
        '
        Me.lblName_F6.AutoSize = True
        Me.lblName_F6.Location = New System.Drawing.Point(866, 383)
        Me.lblName_F6.Name = "lblName_F6"
        Me.lblName_F6.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F6.TabIndex = 75
        Me.lblName_F6.Text = "Label6"
        Me.lblName_F6.Visible = False
        '
        'lblName_F7
        '
        Me.lblName_F7.AutoSize = True
        Me.lblName_F7.Location = New System.Drawing.Point(866, 396)
        Me.lblName_F7.Name = "lblName_F7"
        Me.lblName_F7.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F7.TabIndex = 76
        Me.lblName_F7.Text = "Label6"
        Me.lblName_F7.Visible = False
        '
        'lblName_F8
        '
        Me.lblName_F8.AutoSize = True
        Me.lblName_F8.Location = New System.Drawing.Point(866, 409)
        Me.lblName_F8.Name = "lblName_F8"
        Me.lblName_F8.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F8.TabIndex = 77
        Me.lblName_F8.Text = "Label6"
        Me.lblName_F8.Visible = False
        '
        'lblName_F9
        '
        Me.lblName_F9.AutoSize = True
        Me.lblName_F9.Location = New System.Drawing.Point(866, 371)
        Me.lblName_F9.Name = "lblName_F9"
        Me.lblName_F9.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F9.TabIndex = 78
        Me.lblName_F9.Text = "Label6"
        Me.lblName_F9.Visible = False
        '
        'lblName_F10
        '
        Me.lblName_F10.AutoSize = True
        Me.lblName_F10.Location = New System.Drawing.Point(866, 384)
        Me.lblName_F10.Name = "lblName_F10"
        Me.lblName_F10.Size = New System.Drawing.Size(39, 13)
        Me.lblName_F10.TabIndex = 79
        Me.lblName_F10.Text = "Label6"
        Me.lblName_F10.Visible = False
        '
        'gbBremse_F2
        '
        Me.gbBremse_F2.Controls.Add(Me.lbl_F2_Bremsgewicht_voll)
        Me.gbBremse_F2.Controls.Add(Me.lbl_F2_Bremsgewicht_leer)
        Me.gbBremse_F2.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F2.Name = "gbBremse_F2"
        Me.gbBremse_F2.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F2.TabIndex = 80
        Me.gbBremse_F2.TabStop = False
        Me.gbBremse_F2.Text = "Bremse"
        Me.gbBremse_F2.Visible = False
        '
        'lbl_F2_Bremsgewicht_voll
        '
        Me.lbl_F2_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F2_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F2_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F2_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F2_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F2_Bremsgewicht_voll.Name = "lbl_F2_Bremsgewicht_voll"
        Me.lbl_F2_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F2_Bremsgewicht_voll.TabIndex = 5
        Me.lbl_F2_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F2_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F2_Bremsgewicht_leer
        '
        Me.lbl_F2_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F2_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F2_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F2_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F2_Bremsgewicht_leer.Name = "lbl_F2_Bremsgewicht_leer"
        Me.lbl_F2_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F2_Bremsgewicht_leer.TabIndex = 4
        Me.lbl_F2_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F37
        '
        Me.gbBremse_F37.Controls.Add(Me.lbl_F37_Bremsgewicht_voll)
        Me.gbBremse_F37.Controls.Add(Me.lbl_F37_Bremsgewicht_leer)
        Me.gbBremse_F37.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F37.Name = "gbBremse_F37"
        Me.gbBremse_F37.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F37.TabIndex = 103
        Me.gbBremse_F37.TabStop = False
        Me.gbBremse_F37.Text = "Bremse"
        Me.gbBremse_F37.Visible = False
        '
        'lbl_F37_Bremsgewicht_voll
        '
        Me.lbl_F37_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F37_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F37_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F37_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F37_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F37_Bremsgewicht_voll.Name = "lbl_F37_Bremsgewicht_voll"
        Me.lbl_F37_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F37_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F37_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F37_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F37_Bremsgewicht_leer
        '
        Me.lbl_F37_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F37_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F37_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F37_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F37_Bremsgewicht_leer.Name = "lbl_F37_Bremsgewicht_leer"
        Me.lbl_F37_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F37_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F37_Bremsgewicht_leer.Text = "XX"
        '
        'gbBremse_F1
        '
        Me.gbBremse_F1.Controls.Add(Me.lbl_F1_Bremsgewicht_voll)
        Me.gbBremse_F1.Controls.Add(Me.lbl_F1_Bremsgewicht_leer)
        Me.gbBremse_F1.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F1.Name = "gbBremse_F1"
        Me.gbBremse_F1.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F1.TabIndex = 81
        Me.gbBremse_F1.TabStop = False
        Me.gbBremse_F1.Text = "Bremse"
        Me.gbBremse_F1.Visible = False
        '
        'lbl_F1_Bremsgewicht_voll
        '
        Me.lbl_F1_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F1_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F1_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F1_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F1_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F1_Bremsgewicht_voll.Name = "lbl_F1_Bremsgewicht_voll"
        Me.lbl_F1_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F1_Bremsgewicht_voll.TabIndex = 7
        Me.lbl_F1_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F1_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F1_Bremsgewicht_leer
        '
        Me.lbl_F1_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F1_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F1_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F1_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F1_Bremsgewicht_leer.Name = "lbl_F1_Bremsgewicht_leer"
        Me.lbl_F1_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F1_Bremsgewicht_leer.TabIndex = 6
        Me.lbl_F1_Bremsgewicht_leer.Text = "XX"
        '
        'cms_F1_Ladung
        '
        Me.cms_F1_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmWgnr, Me.ToolStripSeparator1, Me.VollToolStripMenuItem, Me.HalbvollToolStripMenuItem, Me.LeerToolStripMenuItem})
        Me.cms_F1_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F1_Ladung.Size = New System.Drawing.Size(190, 98)
        '
        'tsmWgnr
        '
        Me.tsmWgnr.Enabled = False
        Me.tsmWgnr.Name = "tsmWgnr"
        Me.tsmWgnr.Size = New System.Drawing.Size(189, 22)
        Me.tsmWgnr.Text = "ToolStripMenuItem28"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        '
        'VollToolStripMenuItem
        '
        Me.VollToolStripMenuItem.Name = "VollToolStripMenuItem"
        Me.VollToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.VollToolStripMenuItem.Text = "Voll"
        '
        'HalbvollToolStripMenuItem
        '
        Me.HalbvollToolStripMenuItem.Name = "HalbvollToolStripMenuItem"
        Me.HalbvollToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.HalbvollToolStripMenuItem.Text = "Halbvoll"
        '
        'LeerToolStripMenuItem
        '
        Me.LeerToolStripMenuItem.Name = "LeerToolStripMenuItem"
        Me.LeerToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LeerToolStripMenuItem.Text = "Leer"
        '
        'gbBremse_F3
        '
        Me.gbBremse_F3.Controls.Add(Me.lbl_F3_Bremsgewicht_voll)
        Me.gbBremse_F3.Controls.Add(Me.lbl_F3_Bremsgewicht_leer)
        Me.gbBremse_F3.Location = New System.Drawing.Point(1, 700)
        Me.gbBremse_F3.Name = "gbBremse_F3"
        Me.gbBremse_F3.Size = New System.Drawing.Size(90, 30)
        Me.gbBremse_F3.TabIndex = 81
        Me.gbBremse_F3.TabStop = False
        Me.gbBremse_F3.Text = "Bremse"
        Me.gbBremse_F3.Visible = False
        '
        'lbl_F3_Bremsgewicht_voll
        '
        Me.lbl_F3_Bremsgewicht_voll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_F3_Bremsgewicht_voll.AutoSize = True
        Me.lbl_F3_Bremsgewicht_voll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F3_Bremsgewicht_voll.ForeColor = System.Drawing.Color.Red
        Me.lbl_F3_Bremsgewicht_voll.Location = New System.Drawing.Point(65, 11)
        Me.lbl_F3_Bremsgewicht_voll.Name = "lbl_F3_Bremsgewicht_voll"
        Me.lbl_F3_Bremsgewicht_voll.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F3_Bremsgewicht_voll.TabIndex = 8
        Me.lbl_F3_Bremsgewicht_voll.Text = "XX"
        Me.lbl_F3_Bremsgewicht_voll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_F3_Bremsgewicht_leer
        '
        Me.lbl_F3_Bremsgewicht_leer.AutoSize = True
        Me.lbl_F3_Bremsgewicht_leer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F3_Bremsgewicht_leer.ForeColor = System.Drawing.Color.Red
        Me.lbl_F3_Bremsgewicht_leer.Location = New System.Drawing.Point(1, 11)
        Me.lbl_F3_Bremsgewicht_leer.Name = "lbl_F3_Bremsgewicht_leer"
        Me.lbl_F3_Bremsgewicht_leer.Size = New System.Drawing.Size(23, 13)
        Me.lbl_F3_Bremsgewicht_leer.TabIndex = 7
        Me.lbl_F3_Bremsgewicht_leer.Text = "XX"
        '
        'gbLadung_F1
        '
        Me.gbLadung_F1.Controls.Add(Me.clbF1)
        Me.gbLadung_F1.Controls.Add(Me.Label2)
        Me.gbLadung_F1.Controls.Add(Me.txtLadung_F1)
        Me.gbLadung_F1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLadung_F1.Location = New System.Drawing.Point(5, 841)
        Me.gbLadung_F1.Name = "gbLadung_F1"
        Me.gbLadung_F1.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F1.TabIndex = 0
        Me.gbLadung_F1.TabStop = False
        Me.gbLadung_F1.Text = "Ladung (to)"
        Me.gbLadung_F1.Visible = False
        '
        'clbF1
        '
        Me.clbF1.CheckOnClick = True
        Me.clbF1.FormattingEnabled = True
        Me.clbF1.Items.AddRange(New Object() {""})
        Me.clbF1.Location = New System.Drawing.Point(6, 64)
        Me.clbF1.Name = "clbF1"
        Me.clbF1.Size = New System.Drawing.Size(110, 34)
        Me.clbF1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Assitent"
        '
        'txtLadung_F1
        '
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F1, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F1.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F1.MaxLength = 5
        Me.txtLadung_F1.Name = "txtLadung_F1"
        Me.txtLadung_F1.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F1.TabIndex = 40
        Me.txtLadung_F1.Text = "0"
        Me.txtLadung_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbLadung_F3
        '
        Me.gbLadung_F3.Controls.Add(Me.clbF3)
        Me.gbLadung_F3.Controls.Add(Me.Label6)
        Me.gbLadung_F3.Controls.Add(Me.txtLadung_F3)
        Me.gbLadung_F3.Location = New System.Drawing.Point(514, 396)
        Me.gbLadung_F3.Name = "gbLadung_F3"
        Me.gbLadung_F3.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F3.TabIndex = 3
        Me.gbLadung_F3.TabStop = False
        Me.gbLadung_F3.Text = "Ladung (to)"
        Me.gbLadung_F3.Visible = False
        '
        'clbF3
        '
        Me.clbF3.FormattingEnabled = True
        Me.clbF3.Items.AddRange(New Object() {""})
        Me.clbF3.Location = New System.Drawing.Point(4, 64)
        Me.clbF3.Name = "clbF3"
        Me.clbF3.Size = New System.Drawing.Size(110, 34)
        Me.clbF3.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Assitent"
        '
        'txtLadung_F3
        '
        Me.txtLadung_F3.ContextMenuStrip = Me.cms_F3_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F3, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F3.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F3.MaxLength = 5
        Me.txtLadung_F3.Name = "txtLadung_F3"
        Me.txtLadung_F3.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F3.TabIndex = 0
        Me.txtLadung_F3.Text = "0"
        Me.txtLadung_F3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F3_Ladung
        '
        Me.cms_F3_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.cms_F3_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F3_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem4.Text = "Voll"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem5.Text = "Halbvoll"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem6.Text = "Leer"
        '
        'gbLadung_F2
        '
        Me.gbLadung_F2.Controls.Add(Me.clbF2)
        Me.gbLadung_F2.Controls.Add(Me.Label4)
        Me.gbLadung_F2.Controls.Add(Me.txtLadung_F2)
        Me.gbLadung_F2.Location = New System.Drawing.Point(308, 846)
        Me.gbLadung_F2.Name = "gbLadung_F2"
        Me.gbLadung_F2.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F2.TabIndex = 2
        Me.gbLadung_F2.TabStop = False
        Me.gbLadung_F2.Text = "Ladung (to)"
        Me.gbLadung_F2.Visible = False
        '
        'clbF2
        '
        Me.clbF2.FormattingEnabled = True
        Me.clbF2.Items.AddRange(New Object() {"Großteile", "Schwellen", "Schienen", "Schüttgut", "Maschienen", ""})
        Me.clbF2.Location = New System.Drawing.Point(7, 62)
        Me.clbF2.Name = "clbF2"
        Me.clbF2.Size = New System.Drawing.Size(110, 34)
        Me.clbF2.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Assitent"
        '
        'txtLadung_F2
        '
        Me.txtLadung_F2.ContextMenuStrip = Me.cms_F2_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F2, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F2.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F2.MaxLength = 5
        Me.txtLadung_F2.Name = "txtLadung_F2"
        Me.txtLadung_F2.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F2.TabIndex = 42
        Me.txtLadung_F2.Text = "0"
        Me.txtLadung_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F2_Ladung
        '
        Me.cms_F2_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.cms_F2_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F2_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem1.Text = "Voll"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem2.Text = "Halbvoll"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem3.Text = "Leer"
        '
        'gbLadung_F4
        '
        Me.gbLadung_F4.Controls.Add(Me.clbF4)
        Me.gbLadung_F4.Controls.Add(Me.Label11)
        Me.gbLadung_F4.Controls.Add(Me.txtLadung_F4)
        Me.gbLadung_F4.Location = New System.Drawing.Point(660, 800)
        Me.gbLadung_F4.Name = "gbLadung_F4"
        Me.gbLadung_F4.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F4.TabIndex = 4
        Me.gbLadung_F4.TabStop = False
        Me.gbLadung_F4.Text = "Ladung (to)"
        Me.gbLadung_F4.Visible = False
        '
        'clbF4
        '
        Me.clbF4.FormattingEnabled = True
        Me.clbF4.Items.AddRange(New Object() {""})
        Me.clbF4.Location = New System.Drawing.Point(7, 63)
        Me.clbF4.Name = "clbF4"
        Me.clbF4.Size = New System.Drawing.Size(110, 34)
        Me.clbF4.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Assitent"
        '
        'txtLadung_F4
        '
        Me.txtLadung_F4.ContextMenuStrip = Me.cms_F4_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F4, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F4.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F4.MaxLength = 5
        Me.txtLadung_F4.Name = "txtLadung_F4"
        Me.txtLadung_F4.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F4.TabIndex = 43
        Me.txtLadung_F4.Text = "0"
        Me.txtLadung_F4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F4_Ladung
        '
        Me.cms_F4_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.cms_F4_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F4_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem7.Text = "Voll"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem8.Text = "Halbvoll"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem9.Text = "Leer"
        '
        'gbLadung_F5
        '
        Me.gbLadung_F5.Controls.Add(Me.clbF5)
        Me.gbLadung_F5.Controls.Add(Me.Label14)
        Me.gbLadung_F5.Controls.Add(Me.txtLadung_F5)
        Me.gbLadung_F5.Location = New System.Drawing.Point(514, 481)
        Me.gbLadung_F5.Name = "gbLadung_F5"
        Me.gbLadung_F5.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F5.TabIndex = 91
        Me.gbLadung_F5.TabStop = False
        Me.gbLadung_F5.Text = "Ladung (to)"
        Me.gbLadung_F5.Visible = False
        '
        'clbF5
        '
        Me.clbF5.FormattingEnabled = True
        Me.clbF5.Items.AddRange(New Object() {""})
        Me.clbF5.Location = New System.Drawing.Point(4, 64)
        Me.clbF5.Name = "clbF5"
        Me.clbF5.Size = New System.Drawing.Size(110, 34)
        Me.clbF5.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Assitent"
        '
        'txtLadung_F5
        '
        Me.txtLadung_F5.ContextMenuStrip = Me.cms_F5_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F5, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F5.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F5.MaxLength = 5
        Me.txtLadung_F5.Name = "txtLadung_F5"
        Me.txtLadung_F5.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F5.TabIndex = 44
        Me.txtLadung_F5.Text = "0"
        Me.txtLadung_F5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F5_Ladung
        '
        Me.cms_F5_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.cms_F5_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F5_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem10.Text = "Voll"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem11.Text = "Halbvoll"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem12.Text = "Leer"
        '
        'gbLadung_F6
        '
        Me.gbLadung_F6.Controls.Add(Me.clbF6)
        Me.gbLadung_F6.Controls.Add(Me.Label16)
        Me.gbLadung_F6.Controls.Add(Me.txtLadung_F6)
        Me.gbLadung_F6.Location = New System.Drawing.Point(308, 793)
        Me.gbLadung_F6.Name = "gbLadung_F6"
        Me.gbLadung_F6.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F6.TabIndex = 91
        Me.gbLadung_F6.TabStop = False
        Me.gbLadung_F6.Text = "Ladung (to)"
        Me.gbLadung_F6.Visible = False
        '
        'clbF6
        '
        Me.clbF6.FormattingEnabled = True
        Me.clbF6.Items.AddRange(New Object() {""})
        Me.clbF6.Location = New System.Drawing.Point(4, 63)
        Me.clbF6.Name = "clbF6"
        Me.clbF6.Size = New System.Drawing.Size(110, 34)
        Me.clbF6.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Assitent"
        '
        'txtLadung_F6
        '
        Me.txtLadung_F6.ContextMenuStrip = Me.cms_F6_ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F6, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F6.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F6.MaxLength = 5
        Me.txtLadung_F6.Name = "txtLadung_F6"
        Me.txtLadung_F6.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F6.TabIndex = 47
        Me.txtLadung_F6.Text = "0"
        Me.txtLadung_F6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F6_ladung
        '
        Me.cms_F6_ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15})
        Me.cms_F6_ladung.Name = "cms_F1_Ladung"
        Me.cms_F6_ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem13.Text = "Voll"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem14.Text = "Halbvoll"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem15.Text = "Leer"
        '
        'gbLadung_F7
        '
        Me.gbLadung_F7.Controls.Add(Me.clbF7)
        Me.gbLadung_F7.Controls.Add(Me.Label19)
        Me.gbLadung_F7.Controls.Add(Me.txtLadung_F7)
        Me.gbLadung_F7.Location = New System.Drawing.Point(514, 533)
        Me.gbLadung_F7.Name = "gbLadung_F7"
        Me.gbLadung_F7.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F7.TabIndex = 91
        Me.gbLadung_F7.TabStop = False
        Me.gbLadung_F7.Text = "Ladung (to)"
        Me.gbLadung_F7.Visible = False
        '
        'clbF7
        '
        Me.clbF7.FormattingEnabled = True
        Me.clbF7.Items.AddRange(New Object() {""})
        Me.clbF7.Location = New System.Drawing.Point(7, 63)
        Me.clbF7.Name = "clbF7"
        Me.clbF7.Size = New System.Drawing.Size(110, 34)
        Me.clbF7.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Assitent"
        '
        'txtLadung_F7
        '
        Me.txtLadung_F7.ContextMenuStrip = Me.cms_F7_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F7, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F7.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F7.MaxLength = 5
        Me.txtLadung_F7.Name = "txtLadung_F7"
        Me.txtLadung_F7.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F7.TabIndex = 0
        Me.txtLadung_F7.Text = "0"
        Me.txtLadung_F7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F7_Ladung
        '
        Me.cms_F7_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18})
        Me.cms_F7_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F7_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem16.Text = "Voll"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem17.Text = "Halbvoll"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem18.Text = "Leer"
        '
        'gbLadung_F8
        '
        Me.gbLadung_F8.Controls.Add(Me.clbF8)
        Me.gbLadung_F8.Controls.Add(Me.Label20)
        Me.gbLadung_F8.Controls.Add(Me.txtLadung_F8)
        Me.gbLadung_F8.Location = New System.Drawing.Point(165, 734)
        Me.gbLadung_F8.Name = "gbLadung_F8"
        Me.gbLadung_F8.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F8.TabIndex = 91
        Me.gbLadung_F8.TabStop = False
        Me.gbLadung_F8.Text = "Ladung (to)"
        Me.gbLadung_F8.Visible = False
        '
        'clbF8
        '
        Me.clbF8.FormattingEnabled = True
        Me.clbF8.Items.AddRange(New Object() {""})
    End Sub

End Class
