<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatenbank_Transportgut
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
        Me.label1 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtBreite = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtHöhe = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtGewicht = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbArt = New System.Windows.Forms.ComboBox()
        Me.bnHinzufügen = New System.Windows.Forms.Button()
        Me.bnListe = New System.Windows.Forms.Button()
        Me.bnAbbrechen = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtLänge = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(30, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(35, 13)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(84, 6)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(173, 20)
        Me.txtName.TabIndex = 0
        '
        'txtBreite
        '
        Me.txtBreite.Location = New System.Drawing.Point(84, 113)
        Me.txtBreite.Name = "txtBreite"
        Me.txtBreite.Size = New System.Drawing.Size(173, 20)
        Me.txtBreite.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Breite"
        '
        'txtHöhe
        '
        Me.txtHöhe.Location = New System.Drawing.Point(84, 80)
        Me.txtHöhe.Name = "txtHöhe"
        Me.txtHöhe.Size = New System.Drawing.Size(173, 20)
        Me.txtHöhe.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(39, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Höhe"
        '
        'txtGewicht
        '
        Me.txtGewicht.Location = New System.Drawing.Point(84, 191)
        Me.txtGewicht.Name = "txtGewicht"
        Me.txtGewicht.Size = New System.Drawing.Size(173, 20)
        Me.txtGewicht.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 198)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Gewicht"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Art"
        '
        'cbArt
        '
        Me.cbArt.FormattingEnabled = True
        Me.cbArt.Items.AddRange(New Object() {"Schwellen", "Schienen", "Schotter", "Großteile", "Schüttgut", "Maschienen"})
        Me.cbArt.Location = New System.Drawing.Point(84, 43)
        Me.cbArt.Name = "cbArt"
        Me.cbArt.Size = New System.Drawing.Size(173, 21)
        Me.cbArt.TabIndex = 1
        '
        'bnHinzufügen
        '
        Me.bnHinzufügen.Location = New System.Drawing.Point(4, 222)
        Me.bnHinzufügen.Name = "bnHinzufügen"
        Me.bnHinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.bnHinzufügen.TabIndex = 8
        Me.bnHinzufügen.Text = "Hinzufügen"
        Me.bnHinzufügen.UseVisualStyleBackColor = True
        '
        'bnListe
        '
        Me.bnListe.Location = New System.Drawing.Point(93, 222)
        Me.bnListe.Name = "bnListe"
        Me.bnListe.Size = New System.Drawing.Size(75, 23)
        Me.bnListe.TabIndex = 9
        Me.bnListe.Text = "Liste"
        Me.bnListe.UseVisualStyleBackColor = True
        '
        'bnAbbrechen
        '
        Me.bnAbbrechen.Location = New System.Drawing.Point(182, 222)
        Me.bnAbbrechen.Name = "bnAbbrechen"
        Me.bnAbbrechen.Size = New System.Drawing.Size(75, 23)
        Me.bnAbbrechen.TabIndex = 10
        Me.bnAbbrechen.Text = "Beenden"
        Me.bnAbbrechen.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 252)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(284, 22)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'txtLänge
        '
        Me.txtLänge.Location = New System.Drawing.Point(84, 150)
        Me.txtLänge.Name = "txtLänge"
        Me.txtLänge.Size = New System.Drawing.Size(173, 20)
        Me.txtLänge.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Länge"
        '
        'frmDatenbank_Transportgut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 274)
        Me.Controls.Add(Me.txtLänge)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.bnAbbrechen)
        Me.Controls.Add(Me.bnListe)
        Me.Controls.Add(Me.bnHinzufügen)
        Me.Controls.Add(Me.cbArt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtGewicht)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtHöhe)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtBreite)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmDatenbank_Transportgut"
        Me.Text = "frmDatenbank_Transportgut"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtBreite As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHöhe As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtGewicht As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbArt As System.Windows.Forms.ComboBox
    Friend WithEvents bnHinzufügen As System.Windows.Forms.Button
    Friend WithEvents bnListe As System.Windows.Forms.Button
    Friend WithEvents bnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtLänge As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
