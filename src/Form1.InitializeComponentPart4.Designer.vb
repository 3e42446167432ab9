Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Panel2907
        '
        Me.Panel2907.Location = New System.Drawing.Point(0, 155)
        Me.Panel2907.Name = "Panel2907"
        Me.Panel2907.Size = New System.Drawing.Size(300, 2)
        Me.Panel2907.TabIndex = 2618
        '
        'CuC10
        '
        Me.CuC10.BackColor = System.Drawing.Color.White
        Me.CuC10.ContextMenuStrip = Me.ContextMenuStrip10
        Me.CuC10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC10.FlatAppearance.BorderSize = 2
        Me.CuC10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC10.Location = New System.Drawing.Point(203, 89)
        Me.CuC10.Name = "CuC10"
        Me.CuC10.Size = New System.Drawing.Size(24, 24)
        Me.CuC10.TabIndex = 2617
        Me.CuC10.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip10
        '
        Me.ContextMenuStrip10.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 9.0!)
        Me.ContextMenuStrip10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem9, Me.ChangeColourToolStripMenuItem, Me.ResetToNoneToolStripMenuItem})
        Me.ContextMenuStrip10.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip10.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem9
        '
        Me.ColourPickerToolStripMenuItem9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem9.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem9.Name = "ColourPickerToolStripMenuItem9"
        Me.ColourPickerToolStripMenuItem9.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem9.Text = "Colour Picker"
        '
        'ChangeColourToolStripMenuItem
        '
        Me.ChangeColourToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ChangeColourToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ChangeColourToolStripMenuItem.Name = "ChangeColourToolStripMenuItem"
        Me.ChangeColourToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ChangeColourToolStripMenuItem.Text = "Change Colour"
        '
        'ResetToNoneToolStripMenuItem
        '
        Me.ResetToNoneToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ResetToNoneToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ResetToNoneToolStripMenuItem.Name = "ResetToNoneToolStripMenuItem"
        Me.ResetToNoneToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ResetToNoneToolStripMenuItem.Text = "Reset To White"
        '
        'CuC9
        '
        Me.CuC9.BackColor = System.Drawing.Color.White
        Me.CuC9.ContextMenuStrip = Me.ContextMenuStrip9
        Me.CuC9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC9.FlatAppearance.BorderSize = 2
        Me.CuC9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC9.Location = New System.Drawing.Point(177, 89)
        Me.CuC9.Name = "CuC9"
        Me.CuC9.Size = New System.Drawing.Size(24, 24)
        Me.CuC9.TabIndex = 2616
        Me.CuC9.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip9
        '
        Me.ContextMenuStrip9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem8, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.ContextMenuStrip9.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip9.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem8
        '
        Me.ColourPickerToolStripMenuItem8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem8.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem8.Name = "ColourPickerToolStripMenuItem8"
        Me.ColourPickerToolStripMenuItem8.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem8.Text = "Colour Picker"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem7.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem7.Text = "Change Colour"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem8.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem8.Text = "Reset To White"
        '
        'CuC8
        '
        Me.CuC8.BackColor = System.Drawing.Color.White
        Me.CuC8.ContextMenuStrip = Me.ContextMenuStrip8
        Me.CuC8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC8.FlatAppearance.BorderSize = 2
        Me.CuC8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC8.Location = New System.Drawing.Point(151, 89)
        Me.CuC8.Name = "CuC8"
        Me.CuC8.Size = New System.Drawing.Size(24, 24)
        Me.CuC8.TabIndex = 2615
        Me.CuC8.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip8
        '
        Me.ContextMenuStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem7, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ContextMenuStrip8.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip8.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem7
        '
        Me.ColourPickerToolStripMenuItem7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem7.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem7.Name = "ColourPickerToolStripMenuItem7"
        Me.ColourPickerToolStripMenuItem7.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem7.Text = "Colour Picker"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem5.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem5.Text = "Change Colour"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem6.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem6.Text = "Reset To White"
        '
        'CuC7
        '
        Me.CuC7.BackColor = System.Drawing.Color.White
        Me.CuC7.ContextMenuStrip = Me.ContextMenuStrip7
        Me.CuC7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC7.FlatAppearance.BorderSize = 2
        Me.CuC7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC7.Location = New System.Drawing.Point(125, 89)
        Me.CuC7.Name = "CuC7"
        Me.CuC7.Size = New System.Drawing.Size(24, 24)
        Me.CuC7.TabIndex = 2614
        Me.CuC7.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem6, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ContextMenuStrip7.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip7.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem6
        '
        Me.ColourPickerToolStripMenuItem6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem6.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem6.Name = "ColourPickerToolStripMenuItem6"
        Me.ColourPickerToolStripMenuItem6.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem6.Text = "Colour Picker"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem3.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem3.Text = "Change Colour"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem4.Text = "Reset To White"
        '
        'CuC6
        '
        Me.CuC6.BackColor = System.Drawing.Color.White
        Me.CuC6.ContextMenuStrip = Me.ContextMenuStrip6
        Me.CuC6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC6.FlatAppearance.BorderSize = 2
        Me.CuC6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC6.Location = New System.Drawing.Point(99, 89)
        Me.CuC6.Name = "CuC6"
        Me.CuC6.Size = New System.Drawing.Size(24, 24)
        Me.CuC6.TabIndex = 2613
        Me.CuC6.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem5, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem5
        '
        Me.ColourPickerToolStripMenuItem5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem5.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem5.Name = "ColourPickerToolStripMenuItem5"
        Me.ColourPickerToolStripMenuItem5.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem5.Text = "Colour Picker"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem1.Text = "Change Colour"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem2.Text = "Reset To White"
        '
        'CuC5
        '
        Me.CuC5.BackColor = System.Drawing.Color.White
        Me.CuC5.ContextMenuStrip = Me.ContextMenuStrip5
        Me.CuC5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC5.FlatAppearance.BorderSize = 2
        Me.CuC5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC5.Location = New System.Drawing.Point(203, 63)
        Me.CuC5.Name = "CuC5"
        Me.CuC5.Size = New System.Drawing.Size(24, 24)
        Me.CuC5.TabIndex = 2612
        Me.CuC5.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem4, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem4
        '
        Me.ColourPickerToolStripMenuItem4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem4.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem4.Name = "ColourPickerToolStripMenuItem4"
        Me.ColourPickerToolStripMenuItem4.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem4.Text = "Colour Picker"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem17.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem17.Text = "Change Colour"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem18.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem18.Text = "Reset To White"
        '
        'CuC4
        '
        Me.CuC4.BackColor = System.Drawing.Color.White
        Me.CuC4.ContextMenuStrip = Me.ContextMenuStrip4
        Me.CuC4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC4.FlatAppearance.BorderSize = 2
        Me.CuC4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC4.Location = New System.Drawing.Point(177, 63)
        Me.CuC4.Name = "CuC4"
        Me.CuC4.Size = New System.Drawing.Size(24, 24)
        Me.CuC4.TabIndex = 2611
        Me.CuC4.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem3, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem3
        '
        Me.ColourPickerToolStripMenuItem3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem3.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem3.Name = "ColourPickerToolStripMenuItem3"
        Me.ColourPickerToolStripMenuItem3.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem3.Text = "Colour Picker"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem15.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem15.Text = "Change Colour"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem16.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem16.Text = "Reset To White"
        '
        'CuC3
        '
        Me.CuC3.BackColor = System.Drawing.Color.White
        Me.CuC3.ContextMenuStrip = Me.ContextMenuStrip3
        Me.CuC3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC3.FlatAppearance.BorderSize = 2
        Me.CuC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC3.Location = New System.Drawing.Point(151, 63)
        Me.CuC3.Name = "CuC3"
        Me.CuC3.Size = New System.Drawing.Size(24, 24)
        Me.CuC3.TabIndex = 2610
        Me.CuC3.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem2, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem2
        '
        Me.ColourPickerToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem2.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem2.Name = "ColourPickerToolStripMenuItem2"
        Me.ColourPickerToolStripMenuItem2.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem2.Text = "Colour Picker"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem13.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem13.Text = "Change Colour"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem14.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem14.Text = "Reset To White"
        '
        'CuC2
        '
        Me.CuC2.BackColor = System.Drawing.Color.White
        Me.CuC2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.CuC2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC2.FlatAppearance.BorderSize = 2
        Me.CuC2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC2.Location = New System.Drawing.Point(125, 63)
        Me.CuC2.Name = "CuC2"
        Me.CuC2.Size = New System.Drawing.Size(24, 24)
        Me.CuC2.TabIndex = 2609
        Me.CuC2.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem1, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem1
        '
        Me.ColourPickerToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem1.Name = "ColourPickerToolStripMenuItem1"
        Me.ColourPickerToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem1.Text = "Colour Picker"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem11.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem11.Text = "Change Colour"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem12.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem12.Text = "Reset To White"
        '
        'CuC1
        '
        Me.CuC1.BackColor = System.Drawing.Color.White
        Me.CuC1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.CuC1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CuC1.FlatAppearance.BorderSize = 2
        Me.CuC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CuC1.Location = New System.Drawing.Point(99, 63)
        Me.CuC1.Name = "CuC1"
        Me.CuC1.Size = New System.Drawing.Size(24, 24)
        Me.CuC1.TabIndex = 2608
        Me.CuC1.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourPickerToolStripMenuItem, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip10"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 70)
        '
        'ColourPickerToolStripMenuItem
        '
        Me.ColourPickerToolStripMenuItem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ColourPickerToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ColourPickerToolStripMenuItem.Name = "ColourPickerToolStripMenuItem"
        Me.ColourPickerToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ColourPickerToolStripMenuItem.Text = "Colour Picker"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem9.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem9.Text = "Change Colour"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripMenuItem10.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem10.Text = "Reset To White"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button21.FlatAppearance.BorderSize = 2
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(49, 5)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(24, 24)
        Me.Button21.TabIndex = 39
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderSize = 2
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(27, 5)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(24, 24)
        Me.Button22.TabIndex = 38
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 2
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(203, 27)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(24, 24)
        Me.Button11.TabIndex = 37
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 2
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(181, 27)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(24, 24)
        Me.Button12.TabIndex = 36
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 2
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(159, 27)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(24, 24)
        Me.Button13.TabIndex = 35
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 2
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(137, 27)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(24, 24)
        Me.Button14.TabIndex = 34
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 2
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(115, 27)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(24, 24)
        Me.Button15.TabIndex = 33
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderSize = 2
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(203, 5)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(24, 24)
        Me.Button16.TabIndex = 32
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.BorderSize = 2
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(181, 5)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(24, 24)
        Me.Button17.TabIndex = 31
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatAppearance.BorderSize = 2
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(159, 5)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 24)
        Me.Button18.TabIndex = 30
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.BorderSize = 2
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(137, 5)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(24, 24)
        Me.Button19.TabIndex = 29
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button20.FlatAppearance.BorderSize = 2
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Location = New System.Drawing.Point(115, 5)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 24)
        Me.Button20.TabIndex = 28
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 2
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(93, 27)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 24)
        Me.Button6.TabIndex = 27
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 2
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(71, 27)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 24)
        Me.Button7.TabIndex = 26
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 2
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(49, 27)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(24, 24)
        Me.Button8.TabIndex = 25
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 2
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(27, 27)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(24, 24)
        Me.Button9.TabIndex = 24
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 2
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(5, 27)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(24, 24)
        Me.Button10.TabIndex = 23
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 2
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(93, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 24)
        Me.Button5.TabIndex = 22
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(71, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 24)
        Me.Button4.TabIndex = 21
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(5, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 20
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Grid_Panels
        '
        Me.Grid_Panels.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Panels.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Grid_Panels.Controls.Add(Me.GridPanel1600)
        Me.Grid_Panels.Controls.Add(Me.GridPanel400)
        Me.Grid_Panels.Controls.Add(Me.GridPanel900)
        Me.Grid_Panels.Location = New System.Drawing.Point(8, 60)
        Me.Grid_Panels.Name = "Grid_Panels"
        Me.Grid_Panels.Size = New System.Drawing.Size(325, 325)
        Me.Grid_Panels.TabIndex = 2667
        '
        'GridPanel1600
        '
        Me.GridPanel1600.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GridPanel1600.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GridPanel1600.Controls.Add(Me.Panel2341)
        Me.GridPanel1600.Controls.Add(Me.Panel1561)
        Me.GridPanel1600.Controls.Add(Me.Panel1562)
        Me.GridPanel1600.Controls.Add(Me.Panel1563)
        Me.GridPanel1600.Controls.Add(Me.Panel1564)
        Me.GridPanel1600.Controls.Add(Me.Panel1565)
        Me.GridPanel1600.Controls.Add(Me.Panel1566)
        Me.GridPanel1600.Controls.Add(Me.Panel1567)
        Me.GridPanel1600.Controls.Add(Me.Panel1568)
        Me.GridPanel1600.Controls.Add(Me.Panel1569)
        Me.GridPanel1600.Controls.Add(Me.Panel1570)
        Me.GridPanel1600.Controls.Add(Me.Panel1571)
        Me.GridPanel1600.Controls.Add(Me.Panel1572)
        Me.GridPanel1600.Controls.Add(Me.Panel1573)
        Me.GridPanel1600.Controls.Add(Me.Panel1574)
        Me.GridPanel1600.Controls.Add(Me.Panel1575)
        Me.GridPanel1600.Controls.Add(Me.Panel1576)
        Me.GridPanel1600.Controls.Add(Me.Panel1577)
        Me.GridPanel1600.Controls.Add(Me.Panel1578)
        Me.GridPanel1600.Controls.Add(Me.Panel1579)
        Me.GridPanel1600.Controls.Add(Me.Panel1580)
        Me.GridPanel1600.Controls.Add(Me.Panel1581)
        Me.GridPanel1600.Controls.Add(Me.Panel1582)
        Me.GridPanel1600.Controls.Add(Me.Panel1583)
        Me.GridPanel1600.Controls.Add(Me.Panel1584)
        Me.GridPanel1600.Controls.Add(Me.Panel1585)
        Me.GridPanel1600.Controls.Add(Me.Panel1586)
        Me.GridPanel1600.Controls.Add(Me.Panel1587)
        Me.GridPanel1600.Controls.Add(Me.Panel1588)
        Me.GridPanel1600.Controls.Add(Me.Panel1589)
        Me.GridPanel1600.Controls.Add(Me.Panel1590)
        Me.GridPanel1600.Controls.Add(Me.Panel1591)
        Me.GridPanel1600.Controls.Add(Me.Panel1592)
        Me.GridPanel1600.Controls.Add(Me.Panel1593)
        Me.GridPanel1600.Controls.Add(Me.Panel1594)
        Me.GridPanel1600.Controls.Add(Me.Panel1595)
        Me.GridPanel1600.Controls.Add(Me.Panel1596)
        Me.GridPanel1600.Controls.Add(Me.Panel1597)
        Me.GridPanel1600.Controls.Add(Me.Panel1598)
        Me.GridPanel1600.Controls.Add(Me.Panel1599)
        Me.GridPanel1600.Controls.Add(Me.Panel1600)
        Me.GridPanel1600.Controls.Add(Me.Panel1521)
        Me.GridPanel1600.Controls.Add(Me.Panel1522)
        Me.GridPanel1600.Controls.Add(Me.Panel1523)
        Me.GridPanel1600.Controls.Add(Me.Panel1524)
        Me.GridPanel1600.Controls.Add(Me.Panel1525)
        Me.GridPanel1600.Controls.Add(Me.Panel1526)
        Me.GridPanel1600.Controls.Add(Me.Panel1527)
        Me.GridPanel1600.Controls.Add(Me.Panel1528)
        Me.GridPanel1600.Controls.Add(Me.Panel1529)
        Me.GridPanel1600.Controls.Add(Me.Panel1530)
        Me.GridPanel1600.Controls.Add(Me.Panel1531)
        Me.GridPanel1600.Controls.Add(Me.Panel1532)
        Me.GridPanel1600.Controls.Add(Me.Panel1533)
        Me.GridPanel1600.Controls.Add(Me.Panel1534)
        Me.GridPanel1600.Controls.Add(Me.Panel1535)
        Me.GridPanel1600.Controls.Add(Me.Panel1536)
        Me.GridPanel1600.Controls.Add(Me.Panel1537)
        Me.GridPanel1600.Controls.Add(Me.Panel1538)
        Me.GridPanel1600.Controls.Add(Me.Panel1539)
        Me.GridPanel1600.Controls.Add(Me.Panel1540)
        Me.GridPanel1600.Controls.Add(Me.Panel1541)
        Me.GridPanel1600.Controls.Add(Me.Panel1542)
        Me.GridPanel1600.Controls.Add(Me.Panel1543)
        Me.GridPanel1600.Controls.Add(Me.Panel1544)
        Me.GridPanel1600.Controls.Add(Me.Panel1545)
        Me.GridPanel1600.Controls.Add(Me.Panel1546)
        Me.GridPanel1600.Controls.Add(Me.Panel1547)
        Me.GridPanel1600.Controls.Add(Me.Panel1548)
        Me.GridPanel1600.Controls.Add(Me.Panel1549)
        Me.GridPanel1600.Controls.Add(Me.Panel1550)
        Me.GridPanel1600.Controls.Add(Me.Panel1551)
        Me.GridPanel1600.Controls.Add(Me.Panel1552)
        Me.GridPanel1600.Controls.Add(Me.Panel1553)
        Me.GridPanel1600.Controls.Add(Me.Panel1554)
        Me.GridPanel1600.Controls.Add(Me.Panel1555)
        Me.GridPanel1600.Controls.Add(Me.Panel1556)
        Me.GridPanel1600.Controls.Add(Me.Panel1557)
        Me.GridPanel1600.Controls.Add(Me.Panel1558)
        Me.GridPanel1600.Controls.Add(Me.Panel1559)
        Me.GridPanel1600.Controls.Add(Me.Panel1560)
        Me.GridPanel1600.Controls.Add(Me.Panel1481)
        Me.GridPanel1600.Controls.Add(Me.Panel1482)
        Me.GridPanel1600.Controls.Add(Me.Panel1483)
        Me.GridPanel1600.Controls.Add(Me.Panel1484)
        Me.GridPanel1600.Controls.Add(Me.Panel1485)
        Me.GridPanel1600.Controls.Add(Me.Panel1486)
        Me.GridPanel1600.Controls.Add(Me.Panel1487)
        Me.GridPanel1600.Controls.Add(Me.Panel1488)
        Me.GridPanel1600.Controls.Add(Me.Panel1489)
        Me.GridPanel1600.Controls.Add(Me.Panel1490)
        Me.GridPanel1600.Controls.Add(Me.Panel1491)
        Me.GridPanel1600.Controls.Add(Me.Panel1492)
        Me.GridPanel1600.Controls.Add(Me.Panel1493)
        Me.GridPanel1600.Controls.Add(Me.Panel1494)
        Me.GridPanel1600.Controls.Add(Me.Panel1495)
        Me.GridPanel1600.Controls.Add(Me.Panel1496)
        Me.GridPanel1600.Controls.Add(Me.Panel1497)
        Me.GridPanel1600.Controls.Add(Me.Panel1498)
        Me.GridPanel1600.Controls.Add(Me.Panel1499)
        Me.GridPanel1600.Controls.Add(Me.Panel1500)
        Me.GridPanel1600.Controls.Add(Me.Panel1501)
        Me.GridPanel1600.Controls.Add(Me.Panel1502)
        Me.GridPanel1600.Controls.Add(Me.Panel1503)
        Me.GridPanel1600.Controls.Add(Me.Panel1504)
        Me.GridPanel1600.Controls.Add(Me.Panel1505)
        Me.GridPanel1600.Controls.Add(Me.Panel1506)
        Me.GridPanel1600.Controls.Add(Me.Panel1507)
        Me.GridPanel1600.Controls.Add(Me.Panel1508)
        Me.GridPanel1600.Controls.Add(Me.Panel1509)
        Me.GridPanel1600.Controls.Add(Me.Panel1510)
        Me.GridPanel1600.Controls.Add(Me.Panel1511)
        Me.GridPanel1600.Controls.Add(Me.Panel1512)
        Me.GridPanel1600.Controls.Add(Me.Panel1513)
        Me.GridPanel1600.Controls.Add(Me.Panel1514)
        Me.GridPanel1600.Controls.Add(Me.Panel1515)
        Me.GridPanel1600.Controls.Add(Me.Panel1516)
        Me.GridPanel1600.Controls.Add(Me.Panel1517)
        Me.GridPanel1600.Controls.Add(Me.Panel1518)
        Me.GridPanel1600.Controls.Add(Me.Panel1519)
        Me.GridPanel1600.Controls.Add(Me.Panel1520)
        Me.GridPanel1600.Controls.Add(Me.Panel1441)
        Me.GridPanel1600.Controls.Add(Me.Panel1442)
        Me.GridPanel1600.Controls.Add(Me.Panel1443)
        Me.GridPanel1600.Controls.Add(Me.Panel1444)
        Me.GridPanel1600.Controls.Add(Me.Panel1445)
        Me.GridPanel1600.Controls.Add(Me.Panel1446)
        Me.GridPanel1600.Controls.Add(Me.Panel1447)
        Me.GridPanel1600.Controls.Add(Me.Panel1448)
        Me.GridPanel1600.Controls.Add(Me.Panel1449)
        Me.GridPanel1600.Controls.Add(Me.Panel1450)
        Me.GridPanel1600.Controls.Add(Me.Panel1451)
        Me.GridPanel1600.Controls.Add(Me.Panel1452)
        Me.GridPanel1600.Controls.Add(Me.Panel1453)
        Me.GridPanel1600.Controls.Add(Me.Panel1454)
        Me.GridPanel1600.Controls.Add(Me.Panel1455)
        Me.GridPanel1600.Controls.Add(Me.Panel1456)
        Me.GridPanel1600.Controls.Add(Me.Panel1457)
        Me.GridPanel1600.Controls.Add(Me.Panel1458)
        Me.GridPanel1600.Controls.Add(Me.Panel1459)
        Me.GridPanel1600.Controls.Add(Me.Panel1460)
        Me.GridPanel1600.Controls.Add(Me.Panel1461)
        Me.GridPanel1600.Controls.Add(Me.Panel1462)
        Me.GridPanel1600.Controls.Add(Me.Panel1463)
        Me.GridPanel1600.Controls.Add(Me.Panel1464)
        Me.GridPanel1600.Controls.Add(Me.Panel1465)
        Me.GridPanel1600.Controls.Add(Me.Panel1466)
        Me.GridPanel1600.Controls.Add(Me.Panel1467)
        Me.GridPanel1600.Controls.Add(Me.Panel1468)
        Me.GridPanel1600.Controls.Add(Me.Panel1469)
        Me.GridPanel1600.Controls.Add(Me.Panel1470)
        Me.GridPanel1600.Controls.Add(Me.Panel1471)
        Me.GridPanel1600.Controls.Add(Me.Panel1472)
        Me.GridPanel1600.Controls.Add(Me.Panel1473)
        Me.GridPanel1600.Controls.Add(Me.Panel1474)
        Me.GridPanel1600.Controls.Add(Me.Panel1475)
        Me.GridPanel1600.Controls.Add(Me.Panel1476)
        Me.GridPanel1600.Controls.Add(Me.Panel1477)
        Me.GridPanel1600.Controls.Add(Me.Panel1478)
        Me.GridPanel1600.Controls.Add(Me.Panel1479)
        Me.GridPanel1600.Controls.Add(Me.Panel1480)
        Me.GridPanel1600.Controls.Add(Me.Panel1401)
        Me.GridPanel1600.Controls.Add(Me.Panel1402)
        Me.GridPanel1600.Controls.Add(Me.Panel1403)
        Me.GridPanel1600.Controls.Add(Me.Panel1404)
        Me.GridPanel1600.Controls.Add(Me.Panel1405)
        Me.GridPanel1600.Controls.Add(Me.Panel1406)
        Me.GridPanel1600.Controls.Add(Me.Panel1407)
        Me.GridPanel1600.Controls.Add(Me.Panel1408)
        Me.GridPanel1600.Controls.Add(Me.Panel1409)
        Me.GridPanel1600.Controls.Add(Me.Panel1410)
        Me.GridPanel1600.Controls.Add(Me.Panel1411)
        Me.GridPanel1600.Controls.Add(Me.Panel1412)
        Me.GridPanel1600.Controls.Add(Me.Panel1413)
        Me.GridPanel1600.Controls.Add(Me.Panel1414)
        Me.GridPanel1600.Controls.Add(Me.Panel1415)
        Me.GridPanel1600.Controls.Add(Me.Panel1416)
        Me.GridPanel1600.Controls.Add(Me.Panel1417)
        Me.GridPanel1600.Controls.Add(Me.Panel1418)
        Me.GridPanel1600.Controls.Add(Me.Panel1419)
        Me.GridPanel1600.Controls.Add(Me.Panel1420)
        Me.GridPanel1600.Controls.Add(Me.Panel1421)
        Me.GridPanel1600.Controls.Add(Me.Panel1422)
        Me.GridPanel1600.Controls.Add(Me.Panel1423)
        Me.GridPanel1600.Controls.Add(Me.Panel1424)
        Me.GridPanel1600.Controls.Add(Me.Panel1425)
        Me.GridPanel1600.Controls.Add(Me.Panel1426)
        Me.GridPanel1600.Controls.Add(Me.Panel1427)
        Me.GridPanel1600.Controls.Add(Me.Panel1428)
        Me.GridPanel1600.Controls.Add(Me.Panel1429)
        Me.GridPanel1600.Controls.Add(Me.Panel1430)
        Me.GridPanel1600.Controls.Add(Me.Panel1431)
        Me.GridPanel1600.Controls.Add(Me.Panel1432)
        Me.GridPanel1600.Controls.Add(Me.Panel1433)
        Me.GridPanel1600.Controls.Add(Me.Panel1434)
        Me.GridPanel1600.Controls.Add(Me.Panel1435)
        Me.GridPanel1600.Controls.Add(Me.Panel1436)
        Me.GridPanel1600.Controls.Add(Me.Panel1437)
        Me.GridPanel1600.Controls.Add(Me.Panel1438)
        Me.GridPanel1600.Controls.Add(Me.Panel1439)
        Me.GridPanel1600.Controls.Add(Me.Panel1440)
        Me.GridPanel1600.Controls.Add(Me.Panel1361)
        Me.GridPanel1600.Controls.Add(Me.Panel1362)
        Me.GridPanel1600.Controls.Add(Me.Panel1363)
        Me.GridPanel1600.Controls.Add(Me.Panel1364)
        Me.GridPanel1600.Controls.Add(Me.Panel1365)
        Me.GridPanel1600.Controls.Add(Me.Panel1366)
        Me.GridPanel1600.Controls.Add(Me.Panel1367)
        Me.GridPanel1600.Controls.Add(Me.Panel1368)
        Me.GridPanel1600.Controls.Add(Me.Panel1369)
        Me.GridPanel1600.Controls.Add(Me.Panel1370)
        Me.GridPanel1600.Controls.Add(Me.Panel1371)
        Me.GridPanel1600.Controls.Add(Me.Panel1372)
        Me.GridPanel1600.Controls.Add(Me.Panel1373)
        Me.GridPanel1600.Controls.Add(Me.Panel1374)
        Me.GridPanel1600.Controls.Add(Me.Panel1375)
        Me.GridPanel1600.Controls.Add(Me.Panel1376)
        Me.GridPanel1600.Controls.Add(Me.Panel1377)
        Me.GridPanel1600.Controls.Add(Me.Panel1378)
        Me.GridPanel1600.Controls.Add(Me.Panel1379)
        Me.GridPanel1600.Controls.Add(Me.Panel1380)
        Me.GridPanel1600.Controls.Add(Me.Panel1381)
        Me.GridPanel1600.Controls.Add(Me.Panel1382)
        Me.GridPanel1600.Controls.Add(Me.Panel1383)
        Me.GridPanel1600.Controls.Add(Me.Panel1384)
        Me.GridPanel1600.Controls.Add(Me.Panel1385)
        Me.GridPanel1600.Controls.Add(Me.Panel1386)
        Me.GridPanel1600.Controls.Add(Me.Panel1387)
        Me.GridPanel1600.Controls.Add(Me.Panel1388)
        Me.GridPanel1600.Controls.Add(Me.Panel1389)
        Me.GridPanel1600.Controls.Add(Me.Panel1390)
        Me.GridPanel1600.Controls.Add(Me.Panel1391)
        Me.GridPanel1600.Controls.Add(Me.Panel1392)
        Me.GridPanel1600.Controls.Add(Me.Panel1393)
        Me.GridPanel1600.Controls.Add(Me.Panel1394)
        Me.GridPanel1600.Controls.Add(Me.Panel1395)
        Me.GridPanel1600.Controls.Add(Me.Panel1396)
        Me.GridPanel1600.Controls.Add(Me.Panel1397)
        Me.GridPanel1600.Controls.Add(Me.Panel1398)
        Me.GridPanel1600.Controls.Add(Me.Panel1399)
        Me.GridPanel1600.Controls.Add(Me.Panel1400)
        Me.GridPanel1600.Controls.Add(Me.Panel1321)
        Me.GridPanel1600.Controls.Add(Me.Panel1322)
        Me.GridPanel1600.Controls.Add(Me.Panel1323)
        Me.GridPanel1600.Controls.Add(Me.Panel1324)
        Me.GridPanel1600.Controls.Add(Me.Panel1325)
        Me.GridPanel1600.Controls.Add(Me.Panel1326)
        Me.GridPanel1600.Controls.Add(Me.Panel1327)
        Me.GridPanel1600.Controls.Add(Me.Panel1328)
        Me.GridPanel1600.Controls.Add(Me.Panel1329)
        Me.GridPanel1600.Controls.Add(Me.Panel1330)
        Me.GridPanel1600.Controls.Add(Me.Panel1331)
        Me.GridPanel1600.Controls.Add(Me.Panel1332)
        Me.GridPanel1600.Controls.Add(Me.Panel1333)
        Me.GridPanel1600.Controls.Add(Me.Panel1334)
        Me.GridPanel1600.Controls.Add(Me.Panel1335)
        Me.GridPanel1600.Controls.Add(Me.Panel1336)
        Me.GridPanel1600.Controls.Add(Me.Panel1337)
        Me.GridPanel1600.Controls.Add(Me.Panel1338)
        Me.GridPanel1600.Controls.Add(Me.Panel1339)
        Me.GridPanel1600.Controls.Add(Me.Panel1340)
        Me.GridPanel1600.Controls.Add(Me.Panel1341)
        Me.GridPanel1600.Controls.Add(Me.Panel1342)
        Me.GridPanel1600.Controls.Add(Me.Panel1343)
        Me.GridPanel1600.Controls.Add(Me.Panel1344)
        Me.GridPanel1600.Controls.Add(Me.Panel1345)
        Me.GridPanel1600.Controls.Add(Me.Panel1346)
        Me.GridPanel1600.Controls.Add(Me.Panel1347)
        Me.GridPanel1600.Controls.Add(Me.Panel1348)
        Me.GridPanel1600.Controls.Add(Me.Panel1349)
        Me.GridPanel1600.Controls.Add(Me.Panel1350)
        Me.GridPanel1600.Controls.Add(Me.Panel1351)
        Me.GridPanel1600.Controls.Add(Me.Panel1352)
        Me.GridPanel1600.Controls.Add(Me.Panel1353)
        Me.GridPanel1600.Controls.Add(Me.Panel1354)
        Me.GridPanel1600.Controls.Add(Me.Panel1355)
        Me.GridPanel1600.Controls.Add(Me.Panel1356)
        Me.GridPanel1600.Controls.Add(Me.Panel1357)
        Me.GridPanel1600.Controls.Add(Me.Panel1358)
        Me.GridPanel1600.Controls.Add(Me.Panel1359)
        Me.GridPanel1600.Controls.Add(Me.Panel1360)
        Me.GridPanel1600.Controls.Add(Me.Panel1301)
        Me.GridPanel1600.Controls.Add(Me.Panel1302)
        Me.GridPanel1600.Controls.Add(Me.Panel1303)
        Me.GridPanel1600.Controls.Add(Me.Panel1304)
        Me.GridPanel1600.Controls.Add(Me.Panel1305)
        Me.GridPanel1600.Controls.Add(Me.Panel1306)
        Me.GridPanel1600.Controls.Add(Me.Panel1307)
        Me.GridPanel1600.Controls.Add(Me.Panel1308)
        Me.GridPanel1600.Controls.Add(Me.Panel1309)
        Me.GridPanel1600.Controls.Add(Me.Panel1310)
        Me.GridPanel1600.Controls.Add(Me.Panel1311)
        Me.GridPanel1600.Controls.Add(Me.Panel1312)
        Me.GridPanel1600.Controls.Add(Me.Panel1313)
        Me.GridPanel1600.Controls.Add(Me.Panel1314)
        Me.GridPanel1600.Controls.Add(Me.Panel1315)
        Me.GridPanel1600.Controls.Add(Me.Panel1316)
        Me.GridPanel1600.Controls.Add(Me.Panel1317)
        Me.GridPanel1600.Controls.Add(Me.Panel1318)
        Me.GridPanel1600.Controls.Add(Me.Panel1319)
        Me.GridPanel1600.Controls.Add(Me.Panel1320)
        Me.GridPanel1600.Controls.Add(Me.Panel1601)
    End Sub

End Class
