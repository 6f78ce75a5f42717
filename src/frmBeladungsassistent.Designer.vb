<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBeladungsassistent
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nudGroßteile = New System.Windows.Forms.NumericUpDown()
        Me.cbGroßteile = New System.Windows.Forms.ComboBox()
        Me.bnGroßteile_hinzufügen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nudSchwellen = New System.Windows.Forms.NumericUpDown()
        Me.cbSchwellen = New System.Windows.Forms.ComboBox()
        Me.bn_Schwellen_hinzufügen = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nudSchienen = New System.Windows.Forms.NumericUpDown()
        Me.cbSchienen = New System.Windows.Forms.ComboBox()
        Me.bn_Schienen_hinzufügen = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudMaschienen = New System.Windows.Forms.NumericUpDown()
        Me.cboMaschienen = New System.Windows.Forms.ComboBox()
        Me.bnMaschienen_hinzufügen = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblGesamtgewicht = New System.Windows.Forms.Label()
        Me.bnOk = New System.Windows.Forms.Button()
        Me.bnAbbrechen = New System.Windows.Forms.Button()
        Me.bnDatenbank = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtBeladung = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.nudSchüttgut = New System.Windows.Forms.NumericUpDown()
        Me.cbSchüttgut = New System.Windows.Forms.ComboBox()
        Me.bnSchüttgut_hinzufügen = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.nudSchotter = New System.Windows.Forms.NumericUpDown()
        Me.cbSchotter = New System.Windows.Forms.ComboBox()
        Me.bnSchotter_hinzufügen = New System.Windows.Forms.Button()
        Me.bnNeu = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudGroßteile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudSchwellen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSchienen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudMaschienen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSchüttgut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSchotter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.nudGroßteile)
        Me.GroupBox1.Controls.Add(Me.cbGroßteile)
        Me.GroupBox1.Controls.Add(Me.bnGroßteile_hinzufügen)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(302, 86)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Großteile"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(227, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Anzahl"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Art"
        '
        'nudGroßteile
        '
        Me.nudGroßteile.Location = New System.Drawing.Point(228, 31)
        Me.nudGroßteile.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudGroßteile.Name = "nudGroßteile"
        Me.nudGroßteile.Size = New System.Drawing.Size(68, 20)
        Me.nudGroßteile.TabIndex = 5
        Me.nudGroßteile.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbGroßteile
        '
        Me.cbGroßteile.FormattingEnabled = True
        Me.cbGroßteile.Location = New System.Drawing.Point(6, 30)
        Me.cbGroßteile.MaxDropDownItems = 20
        Me.cbGroßteile.Name = "cbGroßteile"
        Me.cbGroßteile.Size = New System.Drawing.Size(216, 21)
        Me.cbGroßteile.TabIndex = 4
        '
        'bnGroßteile_hinzufügen
        '
        Me.bnGroßteile_hinzufügen.Location = New System.Drawing.Point(109, 57)
        Me.bnGroßteile_hinzufügen.Name = "bnGroßteile_hinzufügen"
        Me.bnGroßteile_hinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bnGroßteile_hinzufügen.TabIndex = 4
        Me.bnGroßteile_hinzufügen.Text = "Hinzufügen"
        Me.bnGroßteile_hinzufügen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.nudSchwellen)
        Me.GroupBox2.Controls.Add(Me.cbSchwellen)
        Me.GroupBox2.Controls.Add(Me.bn_Schwellen_hinzufügen)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(302, 86)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Schwellen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(227, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Anzahl"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Art"
        '
        'nudSchwellen
        '
        Me.nudSchwellen.Location = New System.Drawing.Point(228, 31)
        Me.nudSchwellen.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudSchwellen.Name = "nudSchwellen"
        Me.nudSchwellen.Size = New System.Drawing.Size(68, 20)
        Me.nudSchwellen.TabIndex = 5
        Me.nudSchwellen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbSchwellen
        '
        Me.cbSchwellen.FormattingEnabled = True
        Me.cbSchwellen.Location = New System.Drawing.Point(6, 30)
        Me.cbSchwellen.MaxDropDownItems = 10
        Me.cbSchwellen.Name = "cbSchwellen"
        Me.cbSchwellen.Size = New System.Drawing.Size(216, 21)
        Me.cbSchwellen.TabIndex = 4
        '
        'bn_Schwellen_hinzufügen
        '
        Me.bn_Schwellen_hinzufügen.Location = New System.Drawing.Point(109, 57)
        Me.bn_Schwellen_hinzufügen.Name = "bn_Schwellen_hinzufügen"
        Me.bn_Schwellen_hinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bn_Schwellen_hinzufügen.TabIndex = 4
        Me.bn_Schwellen_hinzufügen.Text = "Hinzufügen"
        Me.bn_Schwellen_hinzufügen.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.nudSchienen)
        Me.GroupBox3.Controls.Add(Me.cbSchienen)
        Me.GroupBox3.Controls.Add(Me.bn_Schienen_hinzufügen)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 196)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(302, 86)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Schienen"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Location = New System.Drawing.Point(0, 86)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(272, 86)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Schienen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(227, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Anzahl"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Art"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(228, 31)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown1.TabIndex = 5
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(99, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Hinzufügen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(227, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Anzahl"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Art"
        '
        'nudSchienen
        '
        Me.nudSchienen.Location = New System.Drawing.Point(228, 31)
        Me.nudSchienen.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudSchienen.Name = "nudSchienen"
        Me.nudSchienen.Size = New System.Drawing.Size(68, 20)
        Me.nudSchienen.TabIndex = 5
        Me.nudSchienen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbSchienen
        '
        Me.cbSchienen.FormattingEnabled = True
        Me.cbSchienen.Location = New System.Drawing.Point(6, 30)
        Me.cbSchienen.MaxDropDownItems = 20
        Me.cbSchienen.Name = "cbSchienen"
        Me.cbSchienen.Size = New System.Drawing.Size(216, 21)
        Me.cbSchienen.TabIndex = 4
        '
        'bn_Schienen_hinzufügen
        '
        Me.bn_Schienen_hinzufügen.Location = New System.Drawing.Point(109, 57)
        Me.bn_Schienen_hinzufügen.Name = "bn_Schienen_hinzufügen"
        Me.bn_Schienen_hinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bn_Schienen_hinzufügen.TabIndex = 4
        Me.bn_Schienen_hinzufügen.Text = "Hinzufügen"
        Me.bn_Schienen_hinzufügen.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.nudMaschienen)
        Me.GroupBox4.Controls.Add(Me.cboMaschienen)
        Me.GroupBox4.Controls.Add(Me.bnMaschienen_hinzufügen)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 472)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(302, 86)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Geräte/Maschienen"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(227, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Anzahl"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Art"
        '
        'nudMaschienen
        '
        Me.nudMaschienen.Location = New System.Drawing.Point(228, 31)
        Me.nudMaschienen.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudMaschienen.Name = "nudMaschienen"
        Me.nudMaschienen.Size = New System.Drawing.Size(68, 20)
        Me.nudMaschienen.TabIndex = 5
        Me.nudMaschienen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cboMaschienen
        '
        Me.cboMaschienen.FormattingEnabled = True
        Me.cboMaschienen.Location = New System.Drawing.Point(6, 30)
        Me.cboMaschienen.MaxDropDownItems = 20
        Me.cboMaschienen.Name = "cboMaschienen"
        Me.cboMaschienen.Size = New System.Drawing.Size(216, 21)
        Me.cboMaschienen.TabIndex = 4
        '
        'bnMaschienen_hinzufügen
        '
        Me.bnMaschienen_hinzufügen.Location = New System.Drawing.Point(109, 57)
        Me.bnMaschienen_hinzufügen.Name = "bnMaschienen_hinzufügen"
        Me.bnMaschienen_hinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bnMaschienen_hinzufügen.TabIndex = 4
        Me.bnMaschienen_hinzufügen.Text = "Hinzufügen"
        Me.bnMaschienen_hinzufügen.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1, 665)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Gesamtgewicht"
        '
        'lblGesamtgewicht
        '
        Me.lblGesamtgewicht.AutoSize = True
        Me.lblGesamtgewicht.Location = New System.Drawing.Point(102, 665)
        Me.lblGesamtgewicht.Name = "lblGesamtgewicht"
        Me.lblGesamtgewicht.Size = New System.Drawing.Size(69, 13)
        Me.lblGesamtgewicht.TabIndex = 10
        Me.lblGesamtgewicht.Text = "Gewicht in to"
        '
        'bnOk
        '
        Me.bnOk.Location = New System.Drawing.Point(0, 692)
        Me.bnOk.Name = "bnOk"
        Me.bnOk.Size = New System.Drawing.Size(75, 23)
        Me.bnOk.TabIndex = 11
        Me.bnOk.Text = "Beladen"
        Me.bnOk.UseVisualStyleBackColor = True
        '
        'bnAbbrechen
        '
        Me.bnAbbrechen.Location = New System.Drawing.Point(227, 692)
        Me.bnAbbrechen.Name = "bnAbbrechen"
        Me.bnAbbrechen.Size = New System.Drawing.Size(75, 23)
        Me.bnAbbrechen.TabIndex = 12
        Me.bnAbbrechen.Text = "Abbrechen"
        Me.bnAbbrechen.UseVisualStyleBackColor = True
        '
        'bnDatenbank
        '
        Me.bnDatenbank.Location = New System.Drawing.Point(81, 692)
        Me.bnDatenbank.Name = "bnDatenbank"
        Me.bnDatenbank.Size = New System.Drawing.Size(75, 23)
        Me.bnDatenbank.TabIndex = 13
        Me.bnDatenbank.Text = "Datenbank"
        Me.bnDatenbank.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 718)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(315, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'txtBeladung
        '
        Me.txtBeladung.Location = New System.Drawing.Point(5, 564)
        Me.txtBeladung.Multiline = True
        Me.txtBeladung.Name = "txtBeladung"
        Me.txtBeladung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBeladung.Size = New System.Drawing.Size(303, 98)
        Me.txtBeladung.TabIndex = 15
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.nudSchüttgut)
        Me.GroupBox6.Controls.Add(Me.cbSchüttgut)
        Me.GroupBox6.Controls.Add(Me.bnSchüttgut_hinzufügen)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 380)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(302, 86)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Schüttgut"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Location = New System.Drawing.Point(0, 86)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(272, 86)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Schienen"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(227, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Anzahl"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Art"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(228, 31)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown2.TabIndex = 5
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(6, 30)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox2.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(99, 57)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Hinzufügen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(227, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Tonnen"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Art"
        '
        'nudSchüttgut
        '
        Me.nudSchüttgut.DecimalPlaces = 1
        Me.nudSchüttgut.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudSchüttgut.Location = New System.Drawing.Point(228, 31)
        Me.nudSchüttgut.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudSchüttgut.Name = "nudSchüttgut"
        Me.nudSchüttgut.Size = New System.Drawing.Size(68, 20)
        Me.nudSchüttgut.TabIndex = 5
        Me.nudSchüttgut.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'cbSchüttgut
        '
        Me.cbSchüttgut.FormattingEnabled = True
        Me.cbSchüttgut.Location = New System.Drawing.Point(6, 30)
        Me.cbSchüttgut.Name = "cbSchüttgut"
        Me.cbSchüttgut.Size = New System.Drawing.Size(216, 21)
        Me.cbSchüttgut.TabIndex = 4
        '
        'bnSchüttgut_hinzufügen
        '
        Me.bnSchüttgut_hinzufügen.Location = New System.Drawing.Point(109, 57)
        Me.bnSchüttgut_hinzufügen.Name = "bnSchüttgut_hinzufügen"
        Me.bnSchüttgut_hinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bnSchüttgut_hinzufügen.TabIndex = 4
        Me.bnSchüttgut_hinzufügen.Text = "Hinzufügen"
        Me.bnSchüttgut_hinzufügen.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.nudSchotter)
        Me.GroupBox8.Controls.Add(Me.cbSchotter)
        Me.GroupBox8.Controls.Add(Me.bnSchotter_hinzufügen)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 288)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(302, 86)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Schotter"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.Button3)
        Me.GroupBox9.Location = New System.Drawing.Point(0, 86)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(272, 86)
        Me.GroupBox9.TabIndex = 9
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Schienen"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(227, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Anzahl"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Art"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(228, 31)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown3.TabIndex = 5
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(6, 30)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox3.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(99, 57)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Hinzufügen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(227, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Tonnen"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Art"
        '
        'nudSchotter
        '
        Me.nudSchotter.DecimalPlaces = 1
        Me.nudSchotter.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudSchotter.Location = New System.Drawing.Point(228, 31)
        Me.nudSchotter.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudSchotter.Name = "nudSchotter"
        Me.nudSchotter.Size = New System.Drawing.Size(68, 20)
        Me.nudSchotter.TabIndex = 5
        Me.nudSchotter.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'cbSchotter
        '
        Me.cbSchotter.FormattingEnabled = True
        Me.cbSchotter.Location = New System.Drawing.Point(6, 30)
        Me.cbSchotter.Name = "cbSchotter"
        Me.cbSchotter.Size = New System.Drawing.Size(216, 21)
        Me.cbSchotter.TabIndex = 4
        '
        'bnSchotter_hinzufügen
        '
        Me.bnSchotter_hinzufügen.Location = New System.Drawing.Point(109, 57)
        Me.bnSchotter_hinzufügen.Name = "bnSchotter_hinzufügen"
        Me.bnSchotter_hinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bnSchotter_hinzufügen.TabIndex = 4
        Me.bnSchotter_hinzufügen.Text = "Hinzufügen"
        Me.bnSchotter_hinzufügen.UseVisualStyleBackColor = True
        '
        'bnNeu
        '
        Me.bnNeu.Location = New System.Drawing.Point(162, 692)
        Me.bnNeu.Name = "bnNeu"
        Me.bnNeu.Size = New System.Drawing.Size(59, 23)
        Me.bnNeu.TabIndex = 16
        Me.bnNeu.Text = "Neu"
        Me.bnNeu.UseVisualStyleBackColor = True
        '
        'frmBeladungsassistent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(315, 740)
        Me.Controls.Add(Me.bnNeu)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.txtBeladung)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.bnDatenbank)
        Me.Controls.Add(Me.bnAbbrechen)
        Me.Controls.Add(Me.bnOk)
        Me.Controls.Add(Me.lblGesamtgewicht)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBeladungsassistent"
        Me.Text = "Beladungsassistent"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudGroßteile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudSchwellen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSchienen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudMaschienen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSchüttgut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSchotter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nudGroßteile As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbGroßteile As System.Windows.Forms.ComboBox
    Friend WithEvents bnGroßteile_hinzufügen As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nudSchwellen As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbSchwellen As System.Windows.Forms.ComboBox
    Friend WithEvents bn_Schwellen_hinzufügen As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nudSchienen As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbSchienen As System.Windows.Forms.ComboBox
    Friend WithEvents bn_Schienen_hinzufügen As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nudMaschienen As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboMaschienen As System.Windows.Forms.ComboBox
    Friend WithEvents bnMaschienen_hinzufügen As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblGesamtgewicht As System.Windows.Forms.Label
    Friend WithEvents bnOk As System.Windows.Forms.Button
    Friend WithEvents bnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents bnDatenbank As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtBeladung As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents nudSchüttgut As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbSchüttgut As System.Windows.Forms.ComboBox
    Friend WithEvents bnSchüttgut_hinzufügen As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents nudSchotter As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbSchotter As System.Windows.Forms.ComboBox
    Friend WithEvents bnSchotter_hinzufügen As System.Windows.Forms.Button
    Friend WithEvents bnNeu As System.Windows.Forms.Button
End Class
