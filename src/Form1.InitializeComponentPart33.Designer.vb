Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.OpenButton1
        Me.PictureBox17.Location = New System.Drawing.Point(47, 9)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox17.TabIndex = 5
        Me.PictureBox17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox17, "Open Project (Ctrl+O)")
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.NewButton1
        Me.PictureBox2.Location = New System.Drawing.Point(9, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "New Project (Ctrl+N)")
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 2668
        Me.Label4.Text = "Label4"
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(594, 24)
        Me.MenuStrip1.TabIndex = 2669
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExportToolStripMenuItem, Me.UploadToolStripMenuItem, Me.SwapColoursToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NewToolStripMenuItem.Text = "New"
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ExportToolStripMenuItem.Text = "Export"
        Me.UploadToolStripMenuItem.Name = "UploadToolStripMenuItem"
        Me.UploadToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UploadToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.UploadToolStripMenuItem.Text = "Upload"
        Me.SwapColoursToolStripMenuItem.Name = "SwapColoursToolStripMenuItem"
        Me.SwapColoursToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.SwapColoursToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SwapColoursToolStripMenuItem.Text = "Swap Colours"
        Me.SaveUploadBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.SaveUploadBox.Controls.Add(Me.Button25)
        Me.SaveUploadBox.Controls.Add(Me.PictureBox16)
        Me.SaveUploadBox.Controls.Add(Me.PictureBox14)
        Me.SaveUploadBox.Controls.Add(Me.Label2)
        Me.SaveUploadBox.Controls.Add(Me.Label13)
        Me.SaveUploadBox.Location = New System.Drawing.Point(110, 54)
        Me.SaveUploadBox.Name = "SaveUploadBox"
        Me.SaveUploadBox.Size = New System.Drawing.Size(112, 76)
        Me.SaveUploadBox.TabIndex = 2670
        Me.SaveUploadBox.Visible = False
        Me.Button25.FlatAppearance.BorderSize = 2
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Segoe UI Light", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(3, 48)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(106, 25)
        Me.Button25.TabIndex = 2698
        Me.Button25.Text = "Hide"
        Me.Button25.UseVisualStyleBackColor = True
        Me.PictureBox16.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox16.BackgroundImage = My.Resources.Resources._On
        Me.PictureBox16.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(38, 19)
        Me.PictureBox16.TabIndex = 2697
        Me.PictureBox16.TabStop = False
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.Off
        Me.PictureBox14.Location = New System.Drawing.Point(4, 25)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(38, 19)
        Me.PictureBox14.TabIndex = 2695
        Me.PictureBox14.TabStop = False
        Me.MenuPanelBckg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuPanelBckg.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.MenuPanelBckg.BackgroundImage = My.Resources.Resources.Yellow
        Me.MenuPanelBckg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox6)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox23)
        Me.MenuPanelBckg.Controls.Add(Me.SAS_Image)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox22)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox24)
        Me.MenuPanelBckg.Controls.Add(Me.Panel2904)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox21)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox20)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox19)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox17)
        Me.MenuPanelBckg.Controls.Add(Me.PictureBox2)
        Me.MenuPanelBckg.Controls.Add(Me.Divider2)
        Me.MenuPanelBckg.Location = New System.Drawing.Point(0, 0)
        Me.MenuPanelBckg.Name = "MenuPanelBckg"
        Me.MenuPanelBckg.Size = New System.Drawing.Size(598, 50)
        Me.MenuPanelBckg.TabIndex = 2604
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.SettingsArrow
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Location = New System.Drawing.Point(127, 42)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(78, 6)
        Me.PictureBox6.TabIndex = 2671
        Me.PictureBox6.TabStop = False
        Me.SAS_Image.BackColor = System.Drawing.Color.Transparent
        Me.SAS_Image.ErrorImage = CType(resources.GetObject("SAS_Image.ErrorImage"), System.Drawing.Image)
        Me.SAS_Image.InitialImage = Nothing
        Me.SAS_Image.Location = New System.Drawing.Point(330, 5)
        Me.SAS_Image.Name = "SAS_Image"
        Me.SAS_Image.Size = New System.Drawing.Size(260, 40)
        Me.SAS_Image.TabIndex = 12
        Me.SAS_Image.TabStop = False
        Me.Panel2904.BackColor = System.Drawing.Color.White
        Me.Panel2904.Location = New System.Drawing.Point(207, 5)
        Me.Panel2904.Name = "Panel2904"
        Me.Panel2904.Size = New System.Drawing.Size(2, 40)
        Me.Panel2904.TabIndex = 4
        Me.Divider2.BackColor = System.Drawing.Color.White
        Me.Divider2.Location = New System.Drawing.Point(123, 5)
        Me.Divider2.Name = "Divider2"
        Me.Divider2.Size = New System.Drawing.Size(2, 40)
        Me.Divider2.TabIndex = 3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(592, 393)
        Me.Controls.Add(Me.SaveUploadBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Grid_Panels)
        Me.Controls.Add(Me.Divider3)
        Me.Controls.Add(Me.Panel2903)
        Me.Controls.Add(Me.MenuPanelCentre)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuPanelBckg)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(608, 432)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pixel Art"
        Me.GridPanel.ResumeLayout(False)
        Me.GridPanel.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2903.ResumeLayout(False)
        Me.Panel2905.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip10.ResumeLayout(False)
        Me.ContextMenuStrip9.ResumeLayout(False)
        Me.ContextMenuStrip8.ResumeLayout(False)
        Me.ContextMenuStrip7.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Grid_Panels.ResumeLayout(False)
        Me.GridPanel1600.ResumeLayout(False)
        Me.GridPanel400.ResumeLayout(False)
        Me.GridPanel900.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SaveUploadBox.ResumeLayout(False)
        Me.SaveUploadBox.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuPanelBckg.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SAS_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
