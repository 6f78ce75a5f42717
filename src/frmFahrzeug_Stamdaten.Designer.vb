<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFahrzeug_Stamdaten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFahrzeug_Stamdaten))
        Me.bnDatenSpeichern = New System.Windows.Forms.Button()
        Me.bnSchließen = New System.Windows.Forms.Button()
        Me.bnFahrzeugErstellen = New System.Windows.Forms.Button()
        Me.bnEinlesen = New System.Windows.Forms.Button()
        Me.bnListeanzeigen = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.bnÄndern = New System.Windows.Forms.Button()
        Me.bnFahrzeug_löschen = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bnDatenSpeichern
        '
        Me.bnDatenSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnDatenSpeichern.BackgroundImage = Global.TalmeRia.My.Resources.Resources.Diskette
        Me.bnDatenSpeichern.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnDatenSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnDatenSpeichern.Location = New System.Drawing.Point(531, 55)
        Me.bnDatenSpeichern.Name = "bnDatenSpeichern"
        Me.bnDatenSpeichern.Size = New System.Drawing.Size(48, 48)
        Me.bnDatenSpeichern.TabIndex = 2
        Me.bnDatenSpeichern.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bnDatenSpeichern.UseVisualStyleBackColor = True
        '
        'bnSchließen
        '
        Me.bnSchließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bnSchließen.Location = New System.Drawing.Point(531, 219)
        Me.bnSchließen.Name = "bnSchließen"
        Me.bnSchließen.Size = New System.Drawing.Size(66, 23)
        Me.bnSchließen.TabIndex = 3
        Me.bnSchließen.Text = "Schließen"
        Me.bnSchließen.UseVisualStyleBackColor = True
        '
        'bnFahrzeugErstellen
        '
        Me.bnFahrzeugErstellen.BackgroundImage = Global.TalmeRia.My.Resources.Resources.Neu
        Me.bnFahrzeugErstellen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnFahrzeugErstellen.Location = New System.Drawing.Point(34, 55)
        Me.bnFahrzeugErstellen.Name = "bnFahrzeugErstellen"
        Me.bnFahrzeugErstellen.Size = New System.Drawing.Size(48, 48)
        Me.bnFahrzeugErstellen.TabIndex = 0
        Me.bnFahrzeugErstellen.UseVisualStyleBackColor = True
        '
        'bnEinlesen
        '
        Me.bnEinlesen.BackgroundImage = Global.TalmeRia.My.Resources.Resources.CD
        Me.bnEinlesen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnEinlesen.Location = New System.Drawing.Point(438, 55)
        Me.bnEinlesen.Name = "bnEinlesen"
        Me.bnEinlesen.Size = New System.Drawing.Size(48, 48)
        Me.bnEinlesen.TabIndex = 1
        Me.bnEinlesen.UseVisualStyleBackColor = True
        '
        'bnListeanzeigen
        '
        Me.bnListeanzeigen.BackgroundImage = Global.TalmeRia.My.Resources.Resources.Liste
        Me.bnListeanzeigen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnListeanzeigen.Location = New System.Drawing.Point(356, 55)
        Me.bnListeanzeigen.Name = "bnListeanzeigen"
        Me.bnListeanzeigen.Size = New System.Drawing.Size(48, 48)
        Me.bnListeanzeigen.TabIndex = 55
        Me.bnListeanzeigen.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Fahrzeug"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Fahrzeug"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 26)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Fahrzeugstammdaten"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 245)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(608, 22)
        Me.StatusStrip1.TabIndex = 59
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'bnÄndern
        '
        Me.bnÄndern.BackgroundImage = Global.TalmeRia.My.Resources.Resources.openforedit
        Me.bnÄndern.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnÄndern.Location = New System.Drawing.Point(133, 55)
        Me.bnÄndern.Name = "bnÄndern"
        Me.bnÄndern.Size = New System.Drawing.Size(48, 48)
        Me.bnÄndern.TabIndex = 60
        Me.bnÄndern.UseVisualStyleBackColor = True
        '
        'bnFahrzeug_löschen
        '
        Me.bnFahrzeug_löschen.BackgroundImage = Global.TalmeRia.My.Resources.Resources.Mülleimer
        Me.bnFahrzeug_löschen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bnFahrzeug_löschen.Location = New System.Drawing.Point(263, 55)
        Me.bnFahrzeug_löschen.Name = "bnFahrzeug_löschen"
        Me.bnFahrzeug_löschen.Size = New System.Drawing.Size(49, 48)
        Me.bnFahrzeug_löschen.TabIndex = 61
        Me.bnFahrzeug_löschen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(511, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Daten speichern"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(420, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Daten einlesen"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(340, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Liste anzeigen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(243, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Fahrzeug löschen"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(106, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Fahrzeug bearbeiten"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Neues Fahrzeug"
        '
        'frmFahrzeug_Stamdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 267)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.bnFahrzeug_löschen)
        Me.Controls.Add(Me.bnÄndern)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bnListeanzeigen)
        Me.Controls.Add(Me.bnEinlesen)
        Me.Controls.Add(Me.bnFahrzeugErstellen)
        Me.Controls.Add(Me.bnSchließen)
        Me.Controls.Add(Me.bnDatenSpeichern)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFahrzeug_Stamdaten"
        Me.Text = "Stammdaten Bearbeiten "
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnDatenSpeichern As System.Windows.Forms.Button
    Friend WithEvents bnSchließen As System.Windows.Forms.Button
    Friend WithEvents bnFahrzeugErstellen As System.Windows.Forms.Button
    Friend WithEvents bnEinlesen As System.Windows.Forms.Button
    Friend WithEvents bnListeanzeigen As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bnÄndern As System.Windows.Forms.Button
    Friend WithEvents bnFahrzeug_löschen As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
