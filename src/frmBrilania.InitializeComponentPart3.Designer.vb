Partial Public Class frmBrilania
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'clbF8
        '
        Me.clbF8.Location = New System.Drawing.Point(7, 64)
        Me.clbF8.Name = "clbF8"
        Me.clbF8.Size = New System.Drawing.Size(110, 34)
        Me.clbF8.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Assitent"
        '
        'txtLadung_F8
        '
        Me.txtLadung_F8.ContextMenuStrip = Me.cms_F8_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F8, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F8.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F8.MaxLength = 5
        Me.txtLadung_F8.Name = "txtLadung_F8"
        Me.txtLadung_F8.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F8.TabIndex = 45
        Me.txtLadung_F8.Text = "0"
        Me.txtLadung_F8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F8_Ladung
        '
        Me.cms_F8_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.cms_F8_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F8_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem19.Text = "Voll"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem20.Text = "Halbvoll"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem21.Text = "Leer"
        '
        'gbLadung_F9
        '
        Me.gbLadung_F9.Controls.Add(Me.clbF9)
        Me.gbLadung_F9.Controls.Add(Me.txtLadung_F9)
        Me.gbLadung_F9.Controls.Add(Me.Label21)
        Me.gbLadung_F9.Location = New System.Drawing.Point(514, 618)
        Me.gbLadung_F9.Name = "gbLadung_F9"
        Me.gbLadung_F9.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F9.TabIndex = 91
        Me.gbLadung_F9.TabStop = False
        Me.gbLadung_F9.Text = "Ladung (to)"
        Me.gbLadung_F9.Visible = False
        '
        'clbF9
        '
        Me.clbF9.FormattingEnabled = True
        Me.clbF9.Items.AddRange(New Object() {""})
        Me.clbF9.Location = New System.Drawing.Point(7, 63)
        Me.clbF9.Name = "clbF9"
        Me.clbF9.Size = New System.Drawing.Size(110, 34)
        Me.clbF9.TabIndex = 6
        '
        'txtLadung_F9
        '
        Me.txtLadung_F9.ContextMenuStrip = Me.cms_F9_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F9, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F9.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F9.MaxLength = 5
        Me.txtLadung_F9.Name = "txtLadung_F9"
        Me.txtLadung_F9.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F9.TabIndex = 46
        Me.txtLadung_F9.Text = "0"
        Me.txtLadung_F9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F9_Ladung
        '
        Me.cms_F9_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24})
        Me.cms_F9_Ladung.Name = "cms_F1_Ladung"
        Me.cms_F9_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem22.Text = "Voll"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem23.Text = "Halbvoll"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem24.Text = "Leer"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Assitent"
        '
        'gbLadung_F10
        '
        Me.gbLadung_F10.Controls.Add(Me.clbF10)
        Me.gbLadung_F10.Controls.Add(Me.txtLadung_F10)
        Me.gbLadung_F10.Controls.Add(Me.Label22)
        Me.gbLadung_F10.Location = New System.Drawing.Point(509, 795)
        Me.gbLadung_F10.Name = "gbLadung_F10"
        Me.gbLadung_F10.Size = New System.Drawing.Size(122, 46)
        Me.gbLadung_F10.TabIndex = 91
        Me.gbLadung_F10.TabStop = False
        Me.gbLadung_F10.Text = "Ladung (to)"
        Me.gbLadung_F10.Visible = False
        '
        'clbF10
        '
        Me.clbF10.FormattingEnabled = True
        Me.clbF10.Items.AddRange(New Object() {""})
        Me.clbF10.Location = New System.Drawing.Point(4, 63)
        Me.clbF10.Name = "clbF10"
        Me.clbF10.Size = New System.Drawing.Size(110, 34)
        Me.clbF10.TabIndex = 8
        '
        'txtLadung_F10
        '
        Me.txtLadung_F10.ContextMenuStrip = Me.cms_F10_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F10, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.txtLadung_F10.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F10.MaxLength = 5
        Me.txtLadung_F10.Name = "txtLadung_F10"
        Me.txtLadung_F10.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F10.TabIndex = 0
        Me.txtLadung_F10.Text = "0"
        Me.txtLadung_F10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cms_F10_Ladung
        '
        Me.cms_F10_Ladung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27})
        Me.cms_F10_Ladung.Name = "cmsTest"
        Me.cms_F10_Ladung.Size = New System.Drawing.Size(119, 70)
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem25.Text = "Voll"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem26.Text = "Halbvoll"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem27.Text = "Leer"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Assitent"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtLadung_F11
        '
        Me.txtLadung_F11.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F11, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F11.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F11.MaxLength = 5
        Me.txtLadung_F11.Name = "txtLadung_F11"
        Me.txtLadung_F11.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F11.TabIndex = 0
        Me.txtLadung_F11.Text = "0"
        Me.txtLadung_F11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F12
        '
        Me.txtLadung_F12.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F12, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F12.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F12.MaxLength = 5
        Me.txtLadung_F12.Name = "txtLadung_F12"
        Me.txtLadung_F12.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F12.TabIndex = 0
        Me.txtLadung_F12.Text = "0"
        Me.txtLadung_F12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F13
        '
        Me.txtLadung_F13.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F13, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F13.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F13.MaxLength = 5
        Me.txtLadung_F13.Name = "txtLadung_F13"
        Me.txtLadung_F13.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F13.TabIndex = 0
        Me.txtLadung_F13.Text = "0"
        Me.txtLadung_F13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F14
        '
        Me.txtLadung_F14.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F14, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F14.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F14.MaxLength = 5
        Me.txtLadung_F14.Name = "txtLadung_F14"
        Me.txtLadung_F14.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F14.TabIndex = 0
        Me.txtLadung_F14.Text = "0"
        Me.txtLadung_F14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F15
        '
        Me.txtLadung_F15.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F15, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F15.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F15.MaxLength = 5
        Me.txtLadung_F15.Name = "txtLadung_F15"
        Me.txtLadung_F15.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F15.TabIndex = 0
        Me.txtLadung_F15.Text = "0"
        Me.txtLadung_F15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F16
        '
        Me.txtLadung_F16.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F16, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F16.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F16.MaxLength = 5
        Me.txtLadung_F16.Name = "txtLadung_F16"
        Me.txtLadung_F16.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F16.TabIndex = 0
        Me.txtLadung_F16.Text = "0"
        Me.txtLadung_F16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F17
        '
        Me.txtLadung_F17.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F17, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F17.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F17.MaxLength = 5
        Me.txtLadung_F17.Name = "txtLadung_F17"
        Me.txtLadung_F17.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F17.TabIndex = 0
        Me.txtLadung_F17.Text = "0"
        Me.txtLadung_F17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F18
        '
        Me.txtLadung_F18.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F18, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F18.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F18.MaxLength = 5
        Me.txtLadung_F18.Name = "txtLadung_F18"
        Me.txtLadung_F18.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F18.TabIndex = 0
        Me.txtLadung_F18.Text = "0"
        Me.txtLadung_F18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F19
        '
        Me.txtLadung_F19.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F19, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F19.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F19.MaxLength = 5
        Me.txtLadung_F19.Name = "txtLadung_F19"
        Me.txtLadung_F19.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F19.TabIndex = 0
        Me.txtLadung_F19.Text = "0"
        Me.txtLadung_F19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F20
        '
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F20, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F20.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F20.MaxLength = 5
        Me.txtLadung_F20.Name = "txtLadung_F20"
        Me.txtLadung_F20.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F20.TabIndex = 0
        Me.txtLadung_F20.Text = "0"
        Me.txtLadung_F20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F30
        '
        Me.txtLadung_F30.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F30, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F30.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F30.MaxLength = 5
        Me.txtLadung_F30.Name = "txtLadung_F30"
        Me.txtLadung_F30.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F30.TabIndex = 0
        Me.txtLadung_F30.Text = "0"
        Me.txtLadung_F30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F29
        '
        Me.txtLadung_F29.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F29, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F29.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F29.MaxLength = 5
        Me.txtLadung_F29.Name = "txtLadung_F29"
        Me.txtLadung_F29.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F29.TabIndex = 0
        Me.txtLadung_F29.Text = "0"
        Me.txtLadung_F29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F28
        '
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F28, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F28.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F28.MaxLength = 5
        Me.txtLadung_F28.Name = "txtLadung_F28"
        Me.txtLadung_F28.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F28.TabIndex = 0
        Me.txtLadung_F28.Text = "0"
        Me.txtLadung_F28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F27
        '
        Me.txtLadung_F27.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F27, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F27.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F27.MaxLength = 5
        Me.txtLadung_F27.Name = "txtLadung_F27"
        Me.txtLadung_F27.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F27.TabIndex = 0
        Me.txtLadung_F27.Text = "0"
        Me.txtLadung_F27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F26
        '
        Me.txtLadung_F26.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F26, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F26.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F26.MaxLength = 5
        Me.txtLadung_F26.Name = "txtLadung_F26"
        Me.txtLadung_F26.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F26.TabIndex = 0
        Me.txtLadung_F26.Text = "0"
        Me.txtLadung_F26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F25
        '
        Me.txtLadung_F25.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F25, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F25.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F25.MaxLength = 5
        Me.txtLadung_F25.Name = "txtLadung_F25"
        Me.txtLadung_F25.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F25.TabIndex = 0
        Me.txtLadung_F25.Text = "0"
        Me.txtLadung_F25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F24
        '
        Me.txtLadung_F24.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F24, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F24.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F24.MaxLength = 5
        Me.txtLadung_F24.Name = "txtLadung_F24"
        Me.txtLadung_F24.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F24.TabIndex = 0
        Me.txtLadung_F24.Text = "0"
        Me.txtLadung_F24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F23
        '
        Me.txtLadung_F23.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F23, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F23.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F23.MaxLength = 5
        Me.txtLadung_F23.Name = "txtLadung_F23"
        Me.txtLadung_F23.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F23.TabIndex = 0
        Me.txtLadung_F23.Text = "0"
        Me.txtLadung_F23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F22
        '
        Me.txtLadung_F22.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F22, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F22.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F22.MaxLength = 5
        Me.txtLadung_F22.Name = "txtLadung_F22"
        Me.txtLadung_F22.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F22.TabIndex = 0
        Me.txtLadung_F22.Text = "0"
        Me.txtLadung_F22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F21
        '
        Me.txtLadung_F21.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F21, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F21.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F21.MaxLength = 5
        Me.txtLadung_F21.Name = "txtLadung_F21"
        Me.txtLadung_F21.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F21.TabIndex = 0
        Me.txtLadung_F21.Text = "0"
        Me.txtLadung_F21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F40
        '
        Me.txtLadung_F40.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F40, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F40.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F40.MaxLength = 5
        Me.txtLadung_F40.Name = "txtLadung_F40"
        Me.txtLadung_F40.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F40.TabIndex = 0
        Me.txtLadung_F40.Text = "0"
        Me.txtLadung_F40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F39
        '
        Me.txtLadung_F39.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F39, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F39.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F39.MaxLength = 5
        Me.txtLadung_F39.Name = "txtLadung_F39"
        Me.txtLadung_F39.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F39.TabIndex = 0
        Me.txtLadung_F39.Text = "0"
        Me.txtLadung_F39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F38
        '
        Me.txtLadung_F38.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F38, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F38.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F38.MaxLength = 5
        Me.txtLadung_F38.Name = "txtLadung_F38"
        Me.txtLadung_F38.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F38.TabIndex = 0
        Me.txtLadung_F38.Text = "0"
        Me.txtLadung_F38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F37
        '
        Me.txtLadung_F37.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F37, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F37.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F37.MaxLength = 5
        Me.txtLadung_F37.Name = "txtLadung_F37"
        Me.txtLadung_F37.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F37.TabIndex = 0
        Me.txtLadung_F37.Text = "0"
        Me.txtLadung_F37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F36
        '
        Me.txtLadung_F36.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F36, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F36.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F36.MaxLength = 5
        Me.txtLadung_F36.Name = "txtLadung_F36"
        Me.txtLadung_F36.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F36.TabIndex = 0
        Me.txtLadung_F36.Text = "0"
        Me.txtLadung_F36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F35
        '
        Me.txtLadung_F35.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F35, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F35.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F35.MaxLength = 5
        Me.txtLadung_F35.Name = "txtLadung_F35"
        Me.txtLadung_F35.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F35.TabIndex = 0
        Me.txtLadung_F35.Text = "0"
        Me.txtLadung_F35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F34
        '
        Me.txtLadung_F34.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F34, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F34.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F34.MaxLength = 5
        Me.txtLadung_F34.Name = "txtLadung_F34"
        Me.txtLadung_F34.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F34.TabIndex = 0
        Me.txtLadung_F34.Text = "0"
        Me.txtLadung_F34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F33
        '
        Me.txtLadung_F33.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F33, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F33.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F33.MaxLength = 5
        Me.txtLadung_F33.Name = "txtLadung_F33"
        Me.txtLadung_F33.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F33.TabIndex = 0
        Me.txtLadung_F33.Text = "0"
        Me.txtLadung_F33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F32
        '
        Me.txtLadung_F32.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F32, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F32.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F32.MaxLength = 5
        Me.txtLadung_F32.Name = "txtLadung_F32"
        Me.txtLadung_F32.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F32.TabIndex = 0
        Me.txtLadung_F32.Text = "0"
        Me.txtLadung_F32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F31
        '
        Me.txtLadung_F31.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F31, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F31.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F31.MaxLength = 5
        Me.txtLadung_F31.Name = "txtLadung_F31"
        Me.txtLadung_F31.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F31.TabIndex = 0
        Me.txtLadung_F31.Text = "0"
        Me.txtLadung_F31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox1, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(59, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox2, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox2.Location = New System.Drawing.Point(6, 19)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(59, 20)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox3, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox3.Location = New System.Drawing.Point(6, 19)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(59, 20)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox4, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox4.Location = New System.Drawing.Point(6, 19)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(59, 20)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox5, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox5.Location = New System.Drawing.Point(6, 19)
        Me.TextBox5.MaxLength = 5
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(59, 20)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox6, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox6.Location = New System.Drawing.Point(6, 19)
        Me.TextBox6.MaxLength = 5
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(59, 20)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox7, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox7.Location = New System.Drawing.Point(6, 19)
        Me.TextBox7.MaxLength = 5
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(59, 20)
        Me.TextBox7.TabIndex = 0
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox8, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox8.Location = New System.Drawing.Point(6, 19)
        Me.TextBox8.MaxLength = 5
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(59, 20)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox9, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox9.Location = New System.Drawing.Point(6, 19)
        Me.TextBox9.MaxLength = 5
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(59, 20)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox10, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox10.Location = New System.Drawing.Point(6, 19)
        Me.TextBox10.MaxLength = 5
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(59, 20)
        Me.TextBox10.TabIndex = 0
        Me.TextBox10.Text = "0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox11, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox11.Location = New System.Drawing.Point(6, 19)
        Me.TextBox11.MaxLength = 5
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(59, 20)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.Text = "0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox12, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox12.Location = New System.Drawing.Point(6, 19)
        Me.TextBox12.MaxLength = 5
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(59, 20)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox13, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox13.Location = New System.Drawing.Point(6, 19)
        Me.TextBox13.MaxLength = 5
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(59, 20)
        Me.TextBox13.TabIndex = 0
        Me.TextBox13.Text = "0"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox14, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox14.Location = New System.Drawing.Point(6, 19)
        Me.TextBox14.MaxLength = 5
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(59, 20)
        Me.TextBox14.TabIndex = 0
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox15, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox15.Location = New System.Drawing.Point(6, 19)
        Me.TextBox15.MaxLength = 5
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(59, 20)
        Me.TextBox15.TabIndex = 0
        Me.TextBox15.Text = "0"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox16, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox16.Location = New System.Drawing.Point(6, 19)
        Me.TextBox16.MaxLength = 5
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(59, 20)
        Me.TextBox16.TabIndex = 0
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox17, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox17.Location = New System.Drawing.Point(6, 19)
        Me.TextBox17.MaxLength = 5
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(59, 20)
        Me.TextBox17.TabIndex = 0
        Me.TextBox17.Text = "0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox18, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox18.Location = New System.Drawing.Point(6, 19)
        Me.TextBox18.MaxLength = 5
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(59, 20)
        Me.TextBox18.TabIndex = 0
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox19, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox19.Location = New System.Drawing.Point(6, 19)
        Me.TextBox19.MaxLength = 5
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(59, 20)
        Me.TextBox19.TabIndex = 0
        Me.TextBox19.Text = "0"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.TextBox20, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.TextBox20.Location = New System.Drawing.Point(6, 19)
        Me.TextBox20.MaxLength = 5
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(59, 20)
        Me.TextBox20.TabIndex = 0
        Me.TextBox20.Text = "0"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F41
        '
        Me.txtLadung_F41.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F41, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F41.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F41.MaxLength = 5
        Me.txtLadung_F41.Name = "txtLadung_F41"
        Me.txtLadung_F41.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F41.TabIndex = 0
        Me.txtLadung_F41.Text = "0"
        Me.txtLadung_F41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F42
        '
        Me.txtLadung_F42.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F42, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F42.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F42.MaxLength = 5
        Me.txtLadung_F42.Name = "txtLadung_F42"
        Me.txtLadung_F42.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F42.TabIndex = 0
        Me.txtLadung_F42.Text = "0"
        Me.txtLadung_F42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F43
        '
        Me.txtLadung_F43.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F43, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F43.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F43.MaxLength = 5
        Me.txtLadung_F43.Name = "txtLadung_F43"
        Me.txtLadung_F43.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F43.TabIndex = 0
        Me.txtLadung_F43.Text = "0"
        Me.txtLadung_F43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F44
        '
        Me.txtLadung_F44.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F44, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F44.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F44.MaxLength = 5
        Me.txtLadung_F44.Name = "txtLadung_F44"
        Me.txtLadung_F44.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F44.TabIndex = 0
        Me.txtLadung_F44.Text = "0"
        Me.txtLadung_F44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F45
        '
        Me.txtLadung_F45.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F45, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F45.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F45.MaxLength = 5
        Me.txtLadung_F45.Name = "txtLadung_F45"
        Me.txtLadung_F45.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F45.TabIndex = 0
        Me.txtLadung_F45.Text = "0"
        Me.txtLadung_F45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F46
        '
        Me.txtLadung_F46.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F46, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F46.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F46.MaxLength = 5
        Me.txtLadung_F46.Name = "txtLadung_F46"
        Me.txtLadung_F46.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F46.TabIndex = 0
        Me.txtLadung_F46.Text = "0"
        Me.txtLadung_F46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F47
        '
        Me.txtLadung_F47.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F47, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F47.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F47.MaxLength = 5
        Me.txtLadung_F47.Name = "txtLadung_F47"
        Me.txtLadung_F47.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F47.TabIndex = 0
        Me.txtLadung_F47.Text = "0"
        Me.txtLadung_F47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F48
        '
        Me.txtLadung_F48.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F48, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F48.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F48.MaxLength = 5
        Me.txtLadung_F48.Name = "txtLadung_F48"
        Me.txtLadung_F48.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F48.TabIndex = 0
        Me.txtLadung_F48.Text = "0"
        Me.txtLadung_F48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F49
        '
        Me.txtLadung_F49.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F49, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F49.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F49.MaxLength = 5
        Me.txtLadung_F49.Name = "txtLadung_F49"
        Me.txtLadung_F49.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F49.TabIndex = 0
        Me.txtLadung_F49.Text = "0"
        Me.txtLadung_F49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLadung_F50
        '
        Me.txtLadung_F50.ContextMenuStrip = Me.cms_F1_Ladung
        Me.ErrorProvider1.SetIconAlignment(Me.txtLadung_F50, System.Windows.Forms.ErrorIconAlignment.BottomLeft)
        Me.txtLadung_F50.Location = New System.Drawing.Point(6, 19)
        Me.txtLadung_F50.MaxLength = 5
        Me.txtLadung_F50.Name = "txtLadung_F50"
        Me.txtLadung_F50.Size = New System.Drawing.Size(59, 20)
        Me.txtLadung_F50.TabIndex = 0
        Me.txtLadung_F50.Text = "0"
        Me.txtLadung_F50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnZuganzeige
        '
        Me.pnZuganzeige.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnZuganzeige.AutoScroll = True
        Me.pnZuganzeige.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnZuganzeige.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F30)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F20)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F16)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F40)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F20)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F17)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F26)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F18)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F19)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F19)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F27)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F37)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F28)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F41)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F46)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F42)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F48)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F43)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F18)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F44)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F12)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F15)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F17)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F14)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F16)
        Me.pnZuganzeige.Controls.Add(Me.GroupBox3)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F50)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F39)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F31)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F22)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F23)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F33)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F35)
        Me.pnZuganzeige.Controls.Add(Me.GroupBox21)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F36)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F27)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F38)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F21)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F24)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F25)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F26)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F34)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F29)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F39)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F34)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F14)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F24)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F29)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F25)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F35)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F49)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F48)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F47)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F45)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F50)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F49)
        Me.pnZuganzeige.Controls.Add(Me.gbBremse_F8)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F47)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F46)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F45)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F44)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F43)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F42)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F41)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F30)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F28)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F37)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F32)
        Me.pnZuganzeige.Controls.Add(Me.GroupBox18)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F13)
        Me.pnZuganzeige.Controls.Add(Me.gbLadung_F11)
        Me.pnZuganzeige.Controls.Add(Me.pbF50)
        Me.pnZuganzeige.Controls.Add(Me.pbF49)
        Me.pnZuganzeige.Controls.Add(Me.pbF41)
        Me.pnZuganzeige.Controls.Add(Me.pbF48)
        Me.pnZuganzeige.Controls.Add(Me.pbF47)
        Me.pnZuganzeige.Controls.Add(Me.pbF46)
        Me.pnZuganzeige.Controls.Add(Me.pbF45)
        Me.pnZuganzeige.Controls.Add(Me.pbF44)
        Me.pnZuganzeige.Controls.Add(Me.pbF43)
        Me.pnZuganzeige.Controls.Add(Me.pbF42)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox13)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox14)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox15)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox16)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox17)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox18)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox19)
        Me.pnZuganzeige.Controls.Add(Me.PictureBox20)
        Me.pnZuganzeige.Controls.Add(Me.pbF33)
        Me.pnZuganzeige.Controls.Add(Me.pbF40)
        Me.pnZuganzeige.Controls.Add(Me.pbF39)
        Me.pnZuganzeige.Controls.Add(Me.pbF38)
        Me.pnZuganzeige.Controls.Add(Me.pbF37)
        Me.pnZuganzeige.Controls.Add(Me.pbF36)
        Me.pnZuganzeige.Controls.Add(Me.pbF35)
        Me.pnZuganzeige.Controls.Add(Me.pbF34)
        Me.pnZuganzeige.Controls.Add(Me.pbF32)
        Me.pnZuganzeige.Controls.Add(Me.pbF24)
    End Sub

End Class
