<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEinstellung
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
        Me.cbDaten_ins_TPN = New System.Windows.Forms.CheckBox()
        Me.bnKoordinaten = New System.Windows.Forms.Button()
        Me.bnSchließen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.nud_Ps_Reduktion = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nud_Streckenneigung = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbSchnellstart = New System.Windows.Forms.GroupBox()
        Me.cbSchnellstart = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbFensterposMerken = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nud_Ps_Reduktion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Streckenneigung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSchnellstart.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbDaten_ins_TPN)
        Me.GroupBox1.Controls.Add(Me.bnKoordinaten)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TPN Übername"
        '
        'cbDaten_ins_TPN
        '
        Me.cbDaten_ins_TPN.AutoSize = True
        Me.cbDaten_ins_TPN.Location = New System.Drawing.Point(9, 48)
        Me.cbDaten_ins_TPN.Name = "cbDaten_ins_TPN"
        Me.cbDaten_ins_TPN.Size = New System.Drawing.Size(142, 17)
        Me.cbDaten_ins_TPN.TabIndex = 4
        Me.cbDaten_ins_TPN.Text = "Daten ins TPN anzeigen"
        Me.cbDaten_ins_TPN.UseVisualStyleBackColor = True
        '
        'bnKoordinaten
        '
        Me.bnKoordinaten.Location = New System.Drawing.Point(6, 19)
        Me.bnKoordinaten.Name = "bnKoordinaten"
        Me.bnKoordinaten.Size = New System.Drawing.Size(257, 23)
        Me.bnKoordinaten.TabIndex = 3
        Me.bnKoordinaten.Text = "Neue koordinaten"
        Me.bnKoordinaten.UseVisualStyleBackColor = True
        '
        'bnSchließen
        '
        Me.bnSchließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnSchließen.Location = New System.Drawing.Point(218, 311)
        Me.bnSchließen.Name = "bnSchließen"
        Me.bnSchließen.Size = New System.Drawing.Size(132, 23)
        Me.bnSchließen.TabIndex = 2
        Me.bnSchließen.Text = "Beenden"
        Me.bnSchließen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nud_Ps_Reduktion)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.nud_Streckenneigung)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(269, 94)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vmax Berechnung"
        '
        'nud_Ps_Reduktion
        '
        Me.nud_Ps_Reduktion.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_Ps_Reduktion.Location = New System.Drawing.Point(224, 40)
        Me.nud_Ps_Reduktion.Name = "nud_Ps_Reduktion"
        Me.nud_Ps_Reduktion.Size = New System.Drawing.Size(39, 20)
        Me.nud_Ps_Reduktion.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Sicherheitsreduktion PS in %"
        '
        'nud_Streckenneigung
        '
        Me.nud_Streckenneigung.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nud_Streckenneigung.Location = New System.Drawing.Point(224, 14)
        Me.nud_Streckenneigung.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nud_Streckenneigung.Name = "nud_Streckenneigung"
        Me.nud_Streckenneigung.Size = New System.Drawing.Size(39, 20)
        Me.nud_Streckenneigung.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Durchschnittliche Streckenneigung"
        '
        'gbSchnellstart
        '
        Me.gbSchnellstart.Controls.Add(Me.cbSchnellstart)
        Me.gbSchnellstart.Location = New System.Drawing.Point(12, 283)
        Me.gbSchnellstart.Name = "gbSchnellstart"
        Me.gbSchnellstart.Size = New System.Drawing.Size(200, 43)
        Me.gbSchnellstart.TabIndex = 4
        Me.gbSchnellstart.TabStop = False
        Me.gbSchnellstart.Text = "Schnellstartbutton"
        '
        'cbSchnellstart
        '
        Me.cbSchnellstart.AutoSize = True
        Me.cbSchnellstart.Location = New System.Drawing.Point(6, 19)
        Me.cbSchnellstart.Name = "cbSchnellstart"
        Me.cbSchnellstart.Size = New System.Drawing.Size(157, 17)
        Me.cbSchnellstart.TabIndex = 0
        Me.cbSchnellstart.Text = "Schnellstartbutton anzeigen"
        Me.cbSchnellstart.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbFensterposMerken)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(263, 79)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fenster"
        '
        'cbFensterposMerken
        '
        Me.cbFensterposMerken.AutoSize = True
        Me.cbFensterposMerken.Location = New System.Drawing.Point(6, 19)
        Me.cbFensterposMerken.Name = "cbFensterposMerken"
        Me.cbFensterposMerken.Size = New System.Drawing.Size(135, 17)
        Me.cbFensterposMerken.TabIndex = 0
        Me.cbFensterposMerken.Text = "Fensterposition merken"
        Me.cbFensterposMerken.UseVisualStyleBackColor = True
        '
        'frmEinstellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(355, 344)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gbSchnellstart)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.bnSchließen)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmEinstellung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellung"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nud_Ps_Reduktion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Streckenneigung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSchnellstart.ResumeLayout(False)
        Me.gbSchnellstart.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bnKoordinaten As System.Windows.Forms.Button
    Friend WithEvents bnSchließen As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents nud_Streckenneigung As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nud_Ps_Reduktion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbDaten_ins_TPN As System.Windows.Forms.CheckBox
    Friend WithEvents gbSchnellstart As System.Windows.Forms.GroupBox
    Friend WithEvents cbSchnellstart As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbFensterposMerken As System.Windows.Forms.CheckBox
End Class
