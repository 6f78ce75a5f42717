Imports System.ComponentModel
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Math
Imports ZipUnzip

Partial Public Class frmBrilania
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten ist mit dem Code-Editor nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As New ComponentResourceManager(GetType(frmBrilania))
        '
        'bn4Schnellstart
        '
        Me.bn4Schnellstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bn4Schnellstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bn4Schnellstart.Location = New System.Drawing.Point(477, 19)
        Me.bn4Schnellstart.Name = "bn4Schnellstart"
        Me.bn4Schnellstart.Size = New System.Drawing.Size(151, 38)
        Me.bn4Schnellstart.TabIndex = 110
        Me.bn4Schnellstart.Text = "Button4"
        Me.bn4Schnellstart.UseVisualStyleBackColor = False
        '
        'cms4schnellstartbutton
        '
        Me.cms4schnellstartbutton.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem30})
        Me.cms4schnellstartbutton.Name = "cmsSchnellstartbutton"
        Me.cms4schnellstartbutton.Size = New System.Drawing.Size(127, 26)
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem30.Text = "Zuordnen"
        '
        'bn5Schnellstart
        '
        Me.bn5Schnellstart.BackColor = System.Drawing.Color.Yellow
        Me.bn5Schnellstart.ContextMenuStrip = Me.cms5schnellstartbutton
        Me.bn5Schnellstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bn5Schnellstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bn5Schnellstart.Location = New System.Drawing.Point(634, 19)
        Me.bn5Schnellstart.Name = "bn5Schnellstart"
        Me.bn5Schnellstart.Size = New System.Drawing.Size(150, 38)
        Me.bn5Schnellstart.TabIndex = 111
        Me.bn5Schnellstart.Text = "Button5"
        Me.bn5Schnellstart.UseVisualStyleBackColor = False
        '
        'cms5schnellstartbutton
        '
        Me.cms5schnellstartbutton.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem31})
        Me.cms5schnellstartbutton.Name = "cmsSchnellstartbutton"
        Me.cms5schnellstartbutton.Size = New System.Drawing.Size(127, 26)
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem31.Text = "Zuordnen"
        '
        'gbSchnellstart
        '
        Me.gbSchnellstart.Controls.Add(Me.bn6Schnellstart)
        Me.gbSchnellstart.Controls.Add(Me.bn3Schnellstart)
        Me.gbSchnellstart.Controls.Add(Me.bn4Schnellstart)
        Me.gbSchnellstart.Controls.Add(Me.bn5Schnellstart)
        Me.gbSchnellstart.Controls.Add(Me.bn2Schnellstart)
        Me.gbSchnellstart.Controls.Add(Me.bn1Schnellstart)
        Me.gbSchnellstart.Location = New System.Drawing.Point(75, 362)
        Me.gbSchnellstart.Name = "gbSchnellstart"
        Me.gbSchnellstart.Size = New System.Drawing.Size(946, 63)
        Me.gbSchnellstart.TabIndex = 116
        Me.gbSchnellstart.TabStop = False
        Me.gbSchnellstart.Text = "Zug Schnellstart"
        '
        'bn6Schnellstart
        '
        Me.bn6Schnellstart.BackColor = System.Drawing.Color.Yellow
        Me.bn6Schnellstart.ContextMenuStrip = Me.cms6Schnellstartbutton
        Me.bn6Schnellstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bn6Schnellstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bn6Schnellstart.Location = New System.Drawing.Point(790, 19)
        Me.bn6Schnellstart.Name = "bn6Schnellstart"
        Me.bn6Schnellstart.Size = New System.Drawing.Size(150, 38)
        Me.bn6Schnellstart.TabIndex = 112
        Me.bn6Schnellstart.Text = "Button6"
        Me.bn6Schnellstart.UseVisualStyleBackColor = False
        '
        'cms6Schnellstartbutton
        '
        Me.cms6Schnellstartbutton.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem32})
        Me.cms6Schnellstartbutton.Name = "cmsSchnellstartbutton"
        Me.cms6Schnellstartbutton.Size = New System.Drawing.Size(127, 26)
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem32.Text = "Zuordnen"
        '
        'btnNeuerzug
        '
        Me.btnNeuerzug.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNeuerzug.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNeuerzug.Location = New System.Drawing.Point(145, 313)
        Me.btnNeuerzug.Name = "btnNeuerzug"
        Me.btnNeuerzug.Size = New System.Drawing.Size(115, 34)
        Me.btnNeuerzug.TabIndex = 117
        Me.btnNeuerzug.TabStop = False
        Me.btnNeuerzug.Text = "Zug neu"
        Me.btnNeuerzug.UseVisualStyleBackColor = True
        '
        'frmBrilania
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1052, 801)
        Me.Controls.Add(Me.btnNeuerzug)
        Me.Controls.Add(Me.gbSchnellstart)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.pnZuganzeige)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pbSignal)
        Me.Controls.Add(Me.lblZugname)
        Me.Controls.Add(Me.bnTPN_übernahme)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblBZA)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.bnEntladen)
        Me.Controls.Add(Me.Label12)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1060, 743)
        Me.Name = "frmBrilania"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trassenguide"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbBremse_F2.ResumeLayout(False)
        Me.gbBremse_F2.PerformLayout()
        Me.gbBremse_F37.ResumeLayout(False)
        Me.gbBremse_F37.PerformLayout()
        Me.gbBremse_F1.ResumeLayout(False)
        Me.gbBremse_F1.PerformLayout()
        Me.cms_F1_Ladung.ResumeLayout(False)
        Me.gbBremse_F3.ResumeLayout(False)
        Me.gbBremse_F3.PerformLayout()
        Me.gbLadung_F1.ResumeLayout(False)
        Me.gbLadung_F1.PerformLayout()
        Me.gbLadung_F3.ResumeLayout(False)
        Me.gbLadung_F3.PerformLayout()
        Me.cms_F3_Ladung.ResumeLayout(False)
        Me.gbLadung_F2.ResumeLayout(False)
        Me.gbLadung_F2.PerformLayout()
        Me.cms_F2_Ladung.ResumeLayout(False)
        Me.gbLadung_F4.ResumeLayout(False)
        Me.gbLadung_F4.PerformLayout()
        Me.cms_F4_Ladung.ResumeLayout(False)
        Me.gbLadung_F5.ResumeLayout(False)
        Me.gbLadung_F5.PerformLayout()
        Me.cms_F5_Ladung.ResumeLayout(False)
        Me.gbLadung_F6.ResumeLayout(False)
        Me.gbLadung_F6.PerformLayout()
        Me.cms_F6_ladung.ResumeLayout(False)
        Me.gbLadung_F7.ResumeLayout(False)
        Me.gbLadung_F7.PerformLayout()
        Me.cms_F7_Ladung.ResumeLayout(False)
        Me.gbLadung_F8.ResumeLayout(False)
        Me.gbLadung_F8.PerformLayout()
        Me.cms_F8_Ladung.ResumeLayout(False)
        Me.gbLadung_F9.ResumeLayout(False)
        Me.gbLadung_F9.PerformLayout()
        Me.cms_F9_Ladung.ResumeLayout(False)
        Me.gbLadung_F10.ResumeLayout(False)
        Me.gbLadung_F10.PerformLayout()
        Me.cms_F10_Ladung.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnZuganzeige.ResumeLayout(False)
        Me.pnZuganzeige.PerformLayout()
        Me.gbBremse_F30.ResumeLayout(False)
        Me.gbBremse_F30.PerformLayout()
        Me.gbBremse_F20.ResumeLayout(False)
        Me.gbBremse_F20.PerformLayout()
        Me.gbBremse_F16.ResumeLayout(False)
        Me.gbBremse_F16.PerformLayout()
        Me.gbLadung_F40.ResumeLayout(False)
        Me.gbLadung_F40.PerformLayout()
        Me.gbLadung_F20.ResumeLayout(False)
        Me.gbLadung_F20.PerformLayout()
        Me.gbBremse_F17.ResumeLayout(False)
        Me.gbBremse_F17.PerformLayout()
        Me.gbBremse_F26.ResumeLayout(False)
        Me.gbBremse_F26.PerformLayout()
        Me.gbBremse_F18.ResumeLayout(False)
        Me.gbBremse_F18.PerformLayout()
        Me.gbLadung_F19.ResumeLayout(False)
        Me.gbLadung_F19.PerformLayout()
        Me.gbBremse_F19.ResumeLayout(False)
        Me.gbBremse_F19.PerformLayout()
        Me.gbBremse_F27.ResumeLayout(False)
        Me.gbBremse_F27.PerformLayout()
        Me.gbBremse_F28.ResumeLayout(False)
        Me.gbBremse_F28.PerformLayout()
        Me.gbBremse_F41.ResumeLayout(False)
        Me.gbBremse_F41.PerformLayout()
        Me.gbBremse_F46.ResumeLayout(False)
        Me.gbBremse_F46.PerformLayout()
        Me.gbBremse_F42.ResumeLayout(False)
        Me.gbBremse_F42.PerformLayout()
        Me.gbBremse_F48.ResumeLayout(False)
        Me.gbBremse_F48.PerformLayout()
        Me.gbBremse_F43.ResumeLayout(False)
        Me.gbBremse_F43.PerformLayout()
        Me.gbLadung_F18.ResumeLayout(False)
        Me.gbLadung_F18.PerformLayout()
        Me.gbBremse_F44.ResumeLayout(False)
        Me.gbBremse_F44.PerformLayout()
        Me.gbLadung_F12.ResumeLayout(False)
        Me.gbLadung_F12.PerformLayout()
        Me.gbLadung_F15.ResumeLayout(False)
        Me.gbLadung_F15.PerformLayout()
        Me.gbLadung_F17.ResumeLayout(False)
        Me.gbLadung_F17.PerformLayout()
        Me.gbLadung_F14.ResumeLayout(False)
        Me.gbLadung_F14.PerformLayout()
        Me.gbLadung_F16.ResumeLayout(False)
        Me.gbLadung_F16.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbBremse_F50.ResumeLayout(False)
        Me.gbBremse_F50.PerformLayout()
        Me.gbBremse_F39.ResumeLayout(False)
        Me.gbBremse_F39.PerformLayout()
        Me.gbLadung_F31.ResumeLayout(False)
        Me.gbLadung_F31.PerformLayout()
        Me.gbLadung_F22.ResumeLayout(False)
        Me.gbLadung_F22.PerformLayout()
        Me.gbLadung_F23.ResumeLayout(False)
        Me.gbLadung_F23.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.gbLadung_F33.ResumeLayout(False)
        Me.gbLadung_F33.PerformLayout()
        Me.gbLadung_F35.ResumeLayout(False)
        Me.gbLadung_F35.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.gbLadung_F36.ResumeLayout(False)
        Me.gbLadung_F36.PerformLayout()
        Me.gbLadung_F27.ResumeLayout(False)
        Me.gbLadung_F27.PerformLayout()
        Me.gbLadung_F38.ResumeLayout(False)
        Me.gbLadung_F38.PerformLayout()
        Me.gbLadung_F21.ResumeLayout(False)
        Me.gbLadung_F21.PerformLayout()
        Me.gbLadung_F24.ResumeLayout(False)
        Me.gbLadung_F24.PerformLayout()
        Me.gbLadung_F25.ResumeLayout(False)
        Me.gbLadung_F25.PerformLayout()
        Me.gbLadung_F26.ResumeLayout(False)
        Me.gbLadung_F26.PerformLayout()
        Me.gbLadung_F34.ResumeLayout(False)
        Me.gbLadung_F34.PerformLayout()
        Me.gbLadung_F29.ResumeLayout(False)
        Me.gbLadung_F29.PerformLayout()
        Me.gbLadung_F39.ResumeLayout(False)
        Me.gbLadung_F39.PerformLayout()
        Me.gbBremse_F34.ResumeLayout(False)
        Me.gbBremse_F34.PerformLayout()
        Me.gbBremse_F14.ResumeLayout(False)
        Me.gbBremse_F14.PerformLayout()
        Me.gbBremse_F24.ResumeLayout(False)
        Me.gbBremse_F24.PerformLayout()
        Me.gbBremse_F29.ResumeLayout(False)
        Me.gbBremse_F29.PerformLayout()
        Me.gbBremse_F25.ResumeLayout(False)
        Me.gbBremse_F25.PerformLayout()
        Me.gbBremse_F35.ResumeLayout(False)
        Me.gbBremse_F35.PerformLayout()
        Me.gbBremse_F49.ResumeLayout(False)
        Me.gbBremse_F49.PerformLayout()
        Me.gbLadung_F48.ResumeLayout(False)
        Me.gbLadung_F48.PerformLayout()
        Me.gbBremse_F47.ResumeLayout(False)
        Me.gbBremse_F47.PerformLayout()
        Me.gbBremse_F45.ResumeLayout(False)
        Me.gbBremse_F45.PerformLayout()
        Me.gbLadung_F50.ResumeLayout(False)
        Me.gbLadung_F50.PerformLayout()
        Me.gbLadung_F49.ResumeLayout(False)
        Me.gbLadung_F49.PerformLayout()
        Me.gbBremse_F8.ResumeLayout(False)
        Me.gbBremse_F8.PerformLayout()
        Me.gbLadung_F47.ResumeLayout(False)
        Me.gbLadung_F47.PerformLayout()
        Me.gbLadung_F46.ResumeLayout(False)
        Me.gbLadung_F46.PerformLayout()
        Me.gbLadung_F45.ResumeLayout(False)
        Me.gbLadung_F45.PerformLayout()
        Me.gbLadung_F44.ResumeLayout(False)
        Me.gbLadung_F44.PerformLayout()
        Me.gbLadung_F43.ResumeLayout(False)
        Me.gbLadung_F43.PerformLayout()
        Me.gbLadung_F42.ResumeLayout(False)
        Me.gbLadung_F42.PerformLayout()
        Me.gbLadung_F41.ResumeLayout(False)
        Me.gbLadung_F41.PerformLayout()
        Me.gbLadung_F30.ResumeLayout(False)
        Me.gbLadung_F30.PerformLayout()
        Me.gbLadung_F28.ResumeLayout(False)
        Me.gbLadung_F28.PerformLayout()
        Me.gbLadung_F37.ResumeLayout(False)
        Me.gbLadung_F37.PerformLayout()
        Me.gbLadung_F32.ResumeLayout(False)
        Me.gbLadung_F32.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.gbLadung_F13.ResumeLayout(False)
        Me.gbLadung_F13.PerformLayout()
        Me.gbLadung_F11.ResumeLayout(False)
        Me.gbLadung_F11.PerformLayout()
        CType(Me.pbF50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBremse_F40.ResumeLayout(False)
        Me.gbBremse_F40.PerformLayout()
        Me.gbBremse_F38.ResumeLayout(False)
        Me.gbBremse_F38.PerformLayout()
        Me.gbBremse_F33.ResumeLayout(False)
        Me.gbBremse_F33.PerformLayout()
        Me.gbBremse_F36.ResumeLayout(False)
        Me.gbBremse_F36.PerformLayout()
        Me.gbBremse_F32.ResumeLayout(False)
        Me.gbBremse_F32.PerformLayout()
        Me.gbBremse_F31.ResumeLayout(False)
        Me.gbBremse_F31.PerformLayout()
        Me.gbBremse_F15.ResumeLayout(False)
        Me.gbBremse_F15.PerformLayout()
        Me.gbBremse_F22.ResumeLayout(False)
        Me.gbBremse_F22.PerformLayout()
        Me.gbBremse_F23.ResumeLayout(False)
        Me.gbBremse_F23.PerformLayout()
        Me.gbBremse_F21.ResumeLayout(False)
        Me.gbBremse_F21.PerformLayout()
        Me.gbBremse_F12.ResumeLayout(False)
        Me.gbBremse_F12.PerformLayout()
        Me.gbBremse_F13.ResumeLayout(False)
        Me.gbBremse_F13.PerformLayout()
        Me.gbBremse_F11.ResumeLayout(False)
        Me.gbBremse_F11.PerformLayout()
        Me.gbBremse_F10.ResumeLayout(False)
        Me.gbBremse_F10.PerformLayout()
        Me.gbBremse_F9.ResumeLayout(False)
        Me.gbBremse_F9.PerformLayout()
        Me.gbBremse_F7.ResumeLayout(False)
        Me.gbBremse_F7.PerformLayout()
        Me.gbBremse_F6.ResumeLayout(False)
        Me.gbBremse_F6.PerformLayout()
        Me.gbBremse_F5.ResumeLayout(False)
        Me.gbBremse_F5.PerformLayout()
        Me.gbBremse_F4.ResumeLayout(False)
        Me.gbBremse_F4.PerformLayout()
        CType(Me.pbF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbF8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbBildgröße, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbSignal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.cms1Schnellstartbutton.ResumeLayout(False)
        Me.cms2Schnellstartbutton.ResumeLayout(False)
        Me.cms3Schnellstartbutton.ResumeLayout(False)
        Me.cms4schnellstartbutton.ResumeLayout(False)
        Me.cms5schnellstartbutton.ResumeLayout(False)
        Me.gbSchnellstart.ResumeLayout(False)
        Me.cms6Schnellstartbutton.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region


End Class
