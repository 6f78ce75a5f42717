<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFahrzeugÜbersicht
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
        Me.components = New System.ComponentModel.Container()
        Me.Schließen = New System.Windows.Forms.Button()
        Me.cmd_nach_Art = New System.Windows.Forms.Button()
        Me.dbFahrzeugTabelle = New System.Windows.Forms.DataGridView()
        Me.Beladungsgewicht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bremsstellungleer = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaxMasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LüPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VmaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AchsenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StreckenklasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrLeerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrVollDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrilaNiaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LadungsArtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KupplungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildpfadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FahrzeugBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dbFahrzeugTabelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FahrzeugBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Schließen
        '
        Me.Schließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Schließen.Location = New System.Drawing.Point(117, 577)
        Me.Schließen.Name = "Schließen"
        Me.Schließen.Size = New System.Drawing.Size(96, 36)
        Me.Schließen.TabIndex = 1
        Me.Schließen.Text = "Schließen"
        Me.Schließen.UseVisualStyleBackColor = True
        '
        'cmd_nach_Art
        '
        Me.cmd_nach_Art.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmd_nach_Art.Location = New System.Drawing.Point(12, 577)
        Me.cmd_nach_Art.Name = "cmd_nach_Art"
        Me.cmd_nach_Art.Size = New System.Drawing.Size(99, 36)
        Me.cmd_nach_Art.TabIndex = 2
        Me.cmd_nach_Art.Text = "sortieren nach Art"
        Me.cmd_nach_Art.UseVisualStyleBackColor = True
        '
        'dbFahrzeugTabelle
        '
        Me.dbFahrzeugTabelle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbFahrzeugTabelle.AutoGenerateColumns = False
        Me.dbFahrzeugTabelle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbFahrzeugTabelle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.ArtDataGridViewTextBoxColumn, Me.MasseDataGridViewTextBoxColumn, Me.MaxMasseDataGridViewTextBoxColumn, Me.LüPDataGridViewTextBoxColumn, Me.VmaxDataGridViewTextBoxColumn, Me.AchsenDataGridViewTextBoxColumn, Me.StreckenklasseDataGridViewTextBoxColumn, Me.BrLeerDataGridViewTextBoxColumn, Me.BrVollDataGridViewTextBoxColumn, Me.BrilaNiaDataGridViewTextBoxColumn, Me.PsDataGridViewTextBoxColumn, Me.LadungsArtDataGridViewTextBoxColumn, Me.KupplungDataGridViewTextBoxColumn, Me.BildpfadDataGridViewTextBoxColumn, Me.Beladungsgewicht, Me.Bremsstellungleer})
        Me.dbFahrzeugTabelle.DataSource = Me.FahrzeugBindingSource
        Me.dbFahrzeugTabelle.Location = New System.Drawing.Point(12, 12)
        Me.dbFahrzeugTabelle.Name = "dbFahrzeugTabelle"
        Me.dbFahrzeugTabelle.Size = New System.Drawing.Size(948, 548)
        Me.dbFahrzeugTabelle.TabIndex = 0
        '
        'Beladungsgewicht
        '
        Me.Beladungsgewicht.DataPropertyName = "Beladungsgewicht"
        Me.Beladungsgewicht.HeaderText = "Beladungsgewicht"
        Me.Beladungsgewicht.Name = "Beladungsgewicht"
        '
        'Bremsstellungleer
        '
        Me.Bremsstellungleer.DataPropertyName = "Bremsstellungleer"
        Me.Bremsstellungleer.HeaderText = "Bremsstellungleer"
        Me.Bremsstellungleer.Name = "Bremsstellungleer"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'ArtDataGridViewTextBoxColumn
        '
        Me.ArtDataGridViewTextBoxColumn.DataPropertyName = "Art"
        Me.ArtDataGridViewTextBoxColumn.HeaderText = "Art"
        Me.ArtDataGridViewTextBoxColumn.Name = "ArtDataGridViewTextBoxColumn"
        '
        'MasseDataGridViewTextBoxColumn
        '
        Me.MasseDataGridViewTextBoxColumn.DataPropertyName = "Masse"
        Me.MasseDataGridViewTextBoxColumn.HeaderText = "Masse"
        Me.MasseDataGridViewTextBoxColumn.Name = "MasseDataGridViewTextBoxColumn"
        '
        'MaxMasseDataGridViewTextBoxColumn
        '
        Me.MaxMasseDataGridViewTextBoxColumn.DataPropertyName = "MaxMasse"
        Me.MaxMasseDataGridViewTextBoxColumn.HeaderText = "MaxMasse"
        Me.MaxMasseDataGridViewTextBoxColumn.Name = "MaxMasseDataGridViewTextBoxColumn"
        '
        'LüPDataGridViewTextBoxColumn
        '
        Me.LüPDataGridViewTextBoxColumn.DataPropertyName = "LüP"
        Me.LüPDataGridViewTextBoxColumn.HeaderText = "LüP"
        Me.LüPDataGridViewTextBoxColumn.Name = "LüPDataGridViewTextBoxColumn"
        '
        'VmaxDataGridViewTextBoxColumn
        '
        Me.VmaxDataGridViewTextBoxColumn.DataPropertyName = "Vmax"
        Me.VmaxDataGridViewTextBoxColumn.HeaderText = "Vmax"
        Me.VmaxDataGridViewTextBoxColumn.Name = "VmaxDataGridViewTextBoxColumn"
        '
        'AchsenDataGridViewTextBoxColumn
        '
        Me.AchsenDataGridViewTextBoxColumn.DataPropertyName = "Achsen"
        Me.AchsenDataGridViewTextBoxColumn.HeaderText = "Achsen"
        Me.AchsenDataGridViewTextBoxColumn.Name = "AchsenDataGridViewTextBoxColumn"
        '
        'StreckenklasseDataGridViewTextBoxColumn
        '
        Me.StreckenklasseDataGridViewTextBoxColumn.DataPropertyName = "Streckenklasse"
        Me.StreckenklasseDataGridViewTextBoxColumn.HeaderText = "Streckenklasse"
        Me.StreckenklasseDataGridViewTextBoxColumn.Name = "StreckenklasseDataGridViewTextBoxColumn"
        '
        'BrLeerDataGridViewTextBoxColumn
        '
        Me.BrLeerDataGridViewTextBoxColumn.DataPropertyName = "BrLeer"
        Me.BrLeerDataGridViewTextBoxColumn.HeaderText = "BrLeer"
        Me.BrLeerDataGridViewTextBoxColumn.Name = "BrLeerDataGridViewTextBoxColumn"
        '
        'BrVollDataGridViewTextBoxColumn
        '
        Me.BrVollDataGridViewTextBoxColumn.DataPropertyName = "BrVoll"
        Me.BrVollDataGridViewTextBoxColumn.HeaderText = "BrVoll"
        Me.BrVollDataGridViewTextBoxColumn.Name = "BrVollDataGridViewTextBoxColumn"
        '
        'BrilaNiaDataGridViewTextBoxColumn
        '
        Me.BrilaNiaDataGridViewTextBoxColumn.DataPropertyName = "BrilaNia"
        Me.BrilaNiaDataGridViewTextBoxColumn.HeaderText = "BrilaNia"
        Me.BrilaNiaDataGridViewTextBoxColumn.Name = "BrilaNiaDataGridViewTextBoxColumn"
        '
        'PsDataGridViewTextBoxColumn
        '
        Me.PsDataGridViewTextBoxColumn.DataPropertyName = "Ps"
        Me.PsDataGridViewTextBoxColumn.HeaderText = "Ps"
        Me.PsDataGridViewTextBoxColumn.Name = "PsDataGridViewTextBoxColumn"
        '
        'LadungsArtDataGridViewTextBoxColumn
        '
        Me.LadungsArtDataGridViewTextBoxColumn.DataPropertyName = "LadungsArt"
        Me.LadungsArtDataGridViewTextBoxColumn.HeaderText = "LadungsArt"
        Me.LadungsArtDataGridViewTextBoxColumn.Name = "LadungsArtDataGridViewTextBoxColumn"
        '
        'KupplungDataGridViewTextBoxColumn
        '
        Me.KupplungDataGridViewTextBoxColumn.DataPropertyName = "Kupplung"
        Me.KupplungDataGridViewTextBoxColumn.HeaderText = "Kupplung"
        Me.KupplungDataGridViewTextBoxColumn.Name = "KupplungDataGridViewTextBoxColumn"
        '
        'BildpfadDataGridViewTextBoxColumn
        '
        Me.BildpfadDataGridViewTextBoxColumn.DataPropertyName = "Bildpfad"
        Me.BildpfadDataGridViewTextBoxColumn.HeaderText = "Bildpfad"
        Me.BildpfadDataGridViewTextBoxColumn.Name = "BildpfadDataGridViewTextBoxColumn"
        '
        'FahrzeugBindingSource
        '
        Me.FahrzeugBindingSource.DataSource = GetType(Fahrzeug)
        '
        'frmFahrzeugÜbersicht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 625)
        Me.Controls.Add(Me.cmd_nach_Art)
        Me.Controls.Add(Me.Schließen)
        Me.Controls.Add(Me.dbFahrzeugTabelle)
        Me.Name = "frmFahrzeugÜbersicht"
        Me.Text = "Fahrzeug Übersicht"
        CType(Me.dbFahrzeugTabelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FahrzeugBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Schließen As System.Windows.Forms.Button
    Friend WithEvents cmd_nach_Art As System.Windows.Forms.Button
    Friend WithEvents dbFahrzeugTabelle As System.Windows.Forms.DataGridView
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxMasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LüPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AchsenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StreckenklasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrLeerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrVollDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrilaNiaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LadungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LadungsArtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KupplungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BildpfadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Beladungsgewicht As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bremsstellungleer As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
