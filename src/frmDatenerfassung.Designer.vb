<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatenerfassung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtMasse = New System.Windows.Forms.TextBox()
        Me.txtLüP = New System.Windows.Forms.TextBox()
        Me.txtVmax = New System.Windows.Forms.TextBox()
        Me.txtAchsen = New System.Windows.Forms.TextBox()
        Me.cboStreckenklasse = New System.Windows.Forms.ComboBox()
        Me.txtBrilaNia = New System.Windows.Forms.TextBox()
        Me.txtLeer = New System.Windows.Forms.TextBox()
        Me.txtvoll = New System.Windows.Forms.TextBox()
        Me.txtZugkraft = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblBrilaNia = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblleer = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnPic_suche = New System.Windows.Forms.Button()
        Me.bnAbbrechen = New System.Windows.Forms.Button()
        Me.cboGattung = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnDaten_einfügen = New System.Windows.Forms.Button()
        Me.ofdWagenauswahl = New System.Windows.Forms.OpenFileDialog()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pbVorschau = New System.Windows.Forms.PictureBox()
        Me.lblDatensatz = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtmaxMasse = New System.Windows.Forms.TextBox()
        Me.clbLadung = New System.Windows.Forms.CheckedListBox()
        Me.gbKupplung = New System.Windows.Forms.GroupBox()
        Me.rbAndere = New System.Windows.Forms.RadioButton()
        Me.rbDBStandart = New System.Windows.Forms.RadioButton()
        Me.cbBZA = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.pbVorschau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKupplung.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(273, 78)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(175, 29)
        Me.txtName.TabIndex = 2
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMasse
        '
        Me.txtMasse.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasse.Location = New System.Drawing.Point(12, 131)
        Me.txtMasse.Name = "txtMasse"
        Me.txtMasse.Size = New System.Drawing.Size(74, 26)
        Me.txtMasse.TabIndex = 3
        Me.txtMasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLüP
        '
        Me.txtLüP.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLüP.Location = New System.Drawing.Point(171, 132)
        Me.txtLüP.Name = "txtLüP"
        Me.txtLüP.Size = New System.Drawing.Size(47, 26)
        Me.txtLüP.TabIndex = 5
        Me.txtLüP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVmax
        '
        Me.txtVmax.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVmax.Location = New System.Drawing.Point(235, 132)
        Me.txtVmax.Name = "txtVmax"
        Me.txtVmax.Size = New System.Drawing.Size(62, 26)
        Me.txtVmax.TabIndex = 6
        Me.txtVmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAchsen
        '
        Me.txtAchsen.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAchsen.Location = New System.Drawing.Point(317, 132)
        Me.txtAchsen.Name = "txtAchsen"
        Me.txtAchsen.Size = New System.Drawing.Size(40, 26)
        Me.txtAchsen.TabIndex = 7
        Me.txtAchsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboStreckenklasse
        '
        Me.cboStreckenklasse.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStreckenklasse.FormattingEnabled = True
        Me.cboStreckenklasse.Items.AddRange(New Object() {"A1", "B1", "B2", "C2", "C3", "CE", "CM2", "CM3", "CM4", "D4"})
        Me.cboStreckenklasse.Location = New System.Drawing.Point(371, 131)
        Me.cboStreckenklasse.MaxDropDownItems = 10
        Me.cboStreckenklasse.Name = "cboStreckenklasse"
        Me.cboStreckenklasse.Size = New System.Drawing.Size(77, 27)
        Me.cboStreckenklasse.TabIndex = 9
        Me.cboStreckenklasse.Text = "ohne"
        '
        'txtBrilaNia
        '
        Me.txtBrilaNia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrilaNia.Location = New System.Drawing.Point(273, 188)
        Me.txtBrilaNia.Name = "txtBrilaNia"
        Me.txtBrilaNia.Size = New System.Drawing.Size(53, 26)
        Me.txtBrilaNia.TabIndex = 11
        Me.txtBrilaNia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLeer
        '
        Me.txtLeer.Location = New System.Drawing.Point(241, 258)
        Me.txtLeer.Name = "txtLeer"
        Me.txtLeer.Size = New System.Drawing.Size(40, 20)
        Me.txtLeer.TabIndex = 12
        Me.txtLeer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvoll
        '
        Me.txtvoll.Location = New System.Drawing.Point(317, 258)
        Me.txtvoll.Name = "txtvoll"
        Me.txtvoll.Size = New System.Drawing.Size(40, 20)
        Me.txtvoll.TabIndex = 13
        Me.txtvoll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZugkraft
        '
        Me.txtZugkraft.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZugkraft.Location = New System.Drawing.Point(472, 132)
        Me.txtZugkraft.Name = "txtZugkraft"
        Me.txtZugkraft.Size = New System.Drawing.Size(61, 26)
        Me.txtZugkraft.TabIndex = 10
        Me.txtZugkraft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(270, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Fahrzeugbezeichnung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Eigenmasse to"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(168, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "LüP m"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 293)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Grafik Einfügen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(233, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Vmax km/h"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(314, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Achsen"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(368, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Streckenklasse"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(469, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Leistung PS"
        '
        'lblBrilaNia
        '
        Me.lblBrilaNia.AutoSize = True
        Me.lblBrilaNia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrilaNia.Location = New System.Drawing.Point(232, 193)
        Me.lblBrilaNia.Name = "lblBrilaNia"
        Me.lblBrilaNia.Size = New System.Drawing.Size(35, 16)
        Me.lblBrilaNia.TabIndex = 21
        Me.lblBrilaNia.Text = "Brilania "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(258, 242)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Bremsgewicht"
        '
        'lblleer
        '
        Me.lblleer.AutoSize = True
        Me.lblleer.Location = New System.Drawing.Point(211, 261)
        Me.lblleer.Name = "lblleer"
        Me.lblleer.Size = New System.Drawing.Size(24, 13)
        Me.lblleer.TabIndex = 23
        Me.lblleer.Text = "leer"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(287, 261)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "voll"
        '
        'btnPic_suche
        '
        Me.btnPic_suche.Location = New System.Drawing.Point(595, 354)
        Me.btnPic_suche.Name = "btnPic_suche"
        Me.btnPic_suche.Size = New System.Drawing.Size(88, 48)
        Me.btnPic_suche.TabIndex = 25
        Me.btnPic_suche.Text = "Neus Bild Laden"
        Me.btnPic_suche.UseVisualStyleBackColor = True
        '
        'bnAbbrechen
        '
        Me.bnAbbrechen.Location = New System.Drawing.Point(595, 423)
        Me.bnAbbrechen.Name = "bnAbbrechen"
        Me.bnAbbrechen.Size = New System.Drawing.Size(88, 30)
        Me.bnAbbrechen.TabIndex = 26
        Me.bnAbbrechen.Text = "Beenden"
        Me.bnAbbrechen.UseVisualStyleBackColor = True
        '
        'cboGattung
        '
        Me.cboGattung.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboGattung.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGattung.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGattung.FormattingEnabled = True
        Me.cboGattung.Items.AddRange(New Object() {"Baumaschiene", "Tfz", "Wagen"})
        Me.cboGattung.Location = New System.Drawing.Point(86, 77)
        Me.cboGattung.Name = "cboGattung"
        Me.cboGattung.Size = New System.Drawing.Size(132, 29)
        Me.cboGattung.Sorted = True
        Me.cboGattung.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(83, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Fahrzeugart"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(206, 36)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Datenerfassung"
        '
        'btnDaten_einfügen
        '
        Me.btnDaten_einfügen.Location = New System.Drawing.Point(595, 309)
        Me.btnDaten_einfügen.Name = "btnDaten_einfügen"
        Me.btnDaten_einfügen.Size = New System.Drawing.Size(88, 39)
        Me.btnDaten_einfügen.TabIndex = 14
        Me.btnDaten_einfügen.Text = "Einfügen"
        Me.btnDaten_einfügen.UseVisualStyleBackColor = True
        '
        'ofdWagenauswahl
        '
        Me.ofdWagenauswahl.FileName = "OpenFileDialog1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label18.Location = New System.Drawing.Point(546, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 13)
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "Ladungsinformation"
        '
        'pbVorschau
        '
        Me.pbVorschau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVorschau.Image = My.Resources.Fcas
        Me.pbVorschau.Location = New System.Drawing.Point(12, 309)
        Me.pbVorschau.Name = "pbVorschau"
        Me.pbVorschau.Size = New System.Drawing.Size(564, 144)
        Me.pbVorschau.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVorschau.TabIndex = 11
        Me.pbVorschau.TabStop = False
        '
        'lblDatensatz
        '
        Me.lblDatensatz.AutoSize = True
        Me.lblDatensatz.Location = New System.Drawing.Point(592, 293)
        Me.lblDatensatz.Name = "lblDatensatz"
        Me.lblDatensatz.Size = New System.Drawing.Size(55, 13)
        Me.lblDatensatz.TabIndex = 53
        Me.lblDatensatz.Text = "Datensatz"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(92, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "maxMasse to"
        '
        'txtmaxMasse
        '
        Me.txtmaxMasse.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmaxMasse.Location = New System.Drawing.Point(95, 132)
        Me.txtmaxMasse.Name = "txtmaxMasse"
        Me.txtmaxMasse.Size = New System.Drawing.Size(66, 26)
        Me.txtmaxMasse.TabIndex = 4
        Me.txtmaxMasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'clbLadung
        '
        Me.clbLadung.FormattingEnabled = True
        Me.clbLadung.Items.AddRange(New Object() {"Großteile", "Schwellen", "Schienen", "Schotter", "Schüttgut", "Maschienen"})
        Me.clbLadung.Location = New System.Drawing.Point(549, 131)
        Me.clbLadung.Name = "clbLadung"
        Me.clbLadung.Size = New System.Drawing.Size(134, 94)
        Me.clbLadung.TabIndex = 57
        '
        'gbKupplung
        '
        Me.gbKupplung.Controls.Add(Me.rbAndere)
        Me.gbKupplung.Controls.Add(Me.rbDBStandart)
        Me.gbKupplung.Location = New System.Drawing.Point(12, 170)
        Me.gbKupplung.Name = "gbKupplung"
        Me.gbKupplung.Size = New System.Drawing.Size(126, 63)
        Me.gbKupplung.TabIndex = 58
        Me.gbKupplung.TabStop = False
        Me.gbKupplung.Text = "Kupplung"
        '
        'rbAndere
        '
        Me.rbAndere.AutoSize = True
        Me.rbAndere.Location = New System.Drawing.Point(6, 39)
        Me.rbAndere.Name = "rbAndere"
        Me.rbAndere.Size = New System.Drawing.Size(59, 17)
        Me.rbAndere.TabIndex = 1
        Me.rbAndere.Text = "Andere"
        Me.rbAndere.UseVisualStyleBackColor = True
        '
        'rbDBStandart
        '
        Me.rbDBStandart.AutoSize = True
        Me.rbDBStandart.Checked = True
        Me.rbDBStandart.Location = New System.Drawing.Point(6, 16)
        Me.rbDBStandart.Name = "rbDBStandart"
        Me.rbDBStandart.Size = New System.Drawing.Size(83, 17)
        Me.rbDBStandart.TabIndex = 0
        Me.rbDBStandart.TabStop = True
        Me.rbDBStandart.Text = "DB-Standart"
        Me.rbDBStandart.UseVisualStyleBackColor = True
        '
        'cbBZA
        '
        Me.cbBZA.AutoSize = True
        Me.cbBZA.Location = New System.Drawing.Point(422, 261)
        Me.cbBZA.Name = "cbBZA"
        Me.cbBZA.Size = New System.Drawing.Size(111, 17)
        Me.cbBZA.TabIndex = 59
        Me.cbBZA.Text = "BZA erforderlich? "
        Me.cbBZA.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.LogoTrassenguide
        Me.PictureBox2.Location = New System.Drawing.Point(488, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(195, 95)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 52
        Me.PictureBox2.TabStop = False
        '
        'frmDatenerfassung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 465)
        Me.Controls.Add(Me.cbBZA)
        Me.Controls.Add(Me.gbKupplung)
        Me.Controls.Add(Me.clbLadung)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtmaxMasse)
        Me.Controls.Add(Me.lblDatensatz)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnDaten_einfügen)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboGattung)
        Me.Controls.Add(Me.bnAbbrechen)
        Me.Controls.Add(Me.btnPic_suche)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblleer)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblBrilaNia)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbVorschau)
        Me.Controls.Add(Me.txtZugkraft)
        Me.Controls.Add(Me.txtvoll)
        Me.Controls.Add(Me.txtLeer)
        Me.Controls.Add(Me.txtBrilaNia)
        Me.Controls.Add(Me.cboStreckenklasse)
        Me.Controls.Add(Me.txtAchsen)
        Me.Controls.Add(Me.txtVmax)
        Me.Controls.Add(Me.txtLüP)
        Me.Controls.Add(Me.txtMasse)
        Me.Controls.Add(Me.txtName)
        Me.KeyPreview = True
        Me.Name = "frmDatenerfassung"
        Me.Text = "Dateneingabe"
        CType(Me.pbVorschau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKupplung.ResumeLayout(False)
        Me.gbKupplung.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtMasse As System.Windows.Forms.TextBox
    Friend WithEvents txtLüP As System.Windows.Forms.TextBox
    Friend WithEvents txtVmax As System.Windows.Forms.TextBox
    Friend WithEvents txtAchsen As System.Windows.Forms.TextBox
    Friend WithEvents cboStreckenklasse As System.Windows.Forms.ComboBox
    Friend WithEvents txtBrilaNia As System.Windows.Forms.TextBox
    Friend WithEvents txtLeer As System.Windows.Forms.TextBox
    Friend WithEvents txtvoll As System.Windows.Forms.TextBox
    Friend WithEvents txtZugkraft As System.Windows.Forms.TextBox
    Friend WithEvents pbVorschau As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblBrilaNia As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblleer As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnPic_suche As System.Windows.Forms.Button
    Friend WithEvents bnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents cboGattung As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnDaten_einfügen As System.Windows.Forms.Button
    Friend WithEvents ofdWagenauswahl As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblDatensatz As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtmaxMasse As System.Windows.Forms.TextBox
    Friend WithEvents clbLadung As System.Windows.Forms.CheckedListBox
    Friend WithEvents gbKupplung As System.Windows.Forms.GroupBox
    Friend WithEvents rbAndere As System.Windows.Forms.RadioButton
    Friend WithEvents rbDBStandart As System.Windows.Forms.RadioButton
    Friend WithEvents cbBZA As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
