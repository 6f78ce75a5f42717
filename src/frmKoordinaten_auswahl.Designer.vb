<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKoordinaten_auswahl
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
        Me.lblKoordinaten = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBeschreibung = New System.Windows.Forms.TextBox()
        Me.bnSchließen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblKoordinaten
        '
        Me.lblKoordinaten.AutoSize = True
        Me.lblKoordinaten.Location = New System.Drawing.Point(82, 68)
        Me.lblKoordinaten.Name = "lblKoordinaten"
        Me.lblKoordinaten.Size = New System.Drawing.Size(39, 13)
        Me.lblKoordinaten.TabIndex = 5
        Me.lblKoordinaten.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Koordinaten:"
        '
        'txtBeschreibung
        '
        Me.txtBeschreibung.Enabled = False
        Me.txtBeschreibung.Location = New System.Drawing.Point(12, 5)
        Me.txtBeschreibung.Multiline = True
        Me.txtBeschreibung.Name = "txtBeschreibung"
        Me.txtBeschreibung.Size = New System.Drawing.Size(257, 60)
        Me.txtBeschreibung.TabIndex = 3
        Me.txtBeschreibung.Text = "Bitte TPN öffnen, Auf Register Zugcharaktaristiker Navigieren und mit Maus über Zu" & _
            "ggattungshaupnummer fahren. Danach mittere Maustaste drücken"
        '
        'bnSchließen
        '
        Me.bnSchließen.Location = New System.Drawing.Point(197, 71)
        Me.bnSchließen.Name = "bnSchließen"
        Me.bnSchließen.Size = New System.Drawing.Size(75, 23)
        Me.bnSchließen.TabIndex = 6
        Me.bnSchließen.Text = "schließen"
        Me.bnSchließen.UseVisualStyleBackColor = True
        '
        'frmKoordinaten_auswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 98)
        Me.Controls.Add(Me.bnSchließen)
        Me.Controls.Add(Me.lblKoordinaten)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBeschreibung)
        Me.KeyPreview = True
        Me.Name = "frmKoordinaten_auswahl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Koordinaten auswählen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblKoordinaten As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBeschreibung As System.Windows.Forms.TextBox
    Friend WithEvents bnSchließen As System.Windows.Forms.Button
End Class
