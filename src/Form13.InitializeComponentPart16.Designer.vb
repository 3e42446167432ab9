Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        '
        'Panel2868
        '
        Panel2868.Size = New System.Drawing.Size(15, 15)
        Panel2868.TabIndex = 262
        '
        'Panel2869
        '
        Panel2869.BackColor = System.Drawing.Color.White
        Panel2869.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2869.Location = New System.Drawing.Point(210, 14)
        Panel2869.Name = "Panel2869"
        Panel2869.Size = New System.Drawing.Size(15, 15)
        Panel2869.TabIndex = 301
        '
        'Panel2870
        '
        Panel2870.BackColor = System.Drawing.Color.White
        Panel2870.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2870.Location = New System.Drawing.Point(210, 0)
        Panel2870.Name = "Panel2870"
        Panel2870.Size = New System.Drawing.Size(15, 15)
        Panel2870.TabIndex = 261
        '
        'Panel2871
        '
        Panel2871.BackColor = System.Drawing.Color.White
        Panel2871.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2871.Location = New System.Drawing.Point(196, 14)
        Panel2871.Name = "Panel2871"
        Panel2871.Size = New System.Drawing.Size(15, 15)
        Panel2871.TabIndex = 300
        '
        'Panel2872
        '
        Panel2872.BackColor = System.Drawing.Color.White
        Panel2872.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2872.Location = New System.Drawing.Point(196, 0)
        Panel2872.Name = "Panel2872"
        Panel2872.Size = New System.Drawing.Size(15, 15)
        Panel2872.TabIndex = 260
        '
        'Panel2873
        '
        Panel2873.BackColor = System.Drawing.Color.White
        Panel2873.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2873.Location = New System.Drawing.Point(182, 14)
        Panel2873.Name = "Panel2873"
        Panel2873.Size = New System.Drawing.Size(15, 15)
        Panel2873.TabIndex = 299
        '
        'Panel2874
        '
        Panel2874.BackColor = System.Drawing.Color.White
        Panel2874.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2874.Location = New System.Drawing.Point(182, 0)
        Panel2874.Name = "Panel2874"
        Panel2874.Size = New System.Drawing.Size(15, 15)
        Panel2874.TabIndex = 259
        '
        'Panel2875
        '
        Panel2875.BackColor = System.Drawing.Color.White
        Panel2875.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2875.Location = New System.Drawing.Point(168, 14)
        Panel2875.Name = "Panel2875"
        Panel2875.Size = New System.Drawing.Size(15, 15)
        Panel2875.TabIndex = 298
        '
        'Panel2876
        '
        Panel2876.BackColor = System.Drawing.Color.White
        Panel2876.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2876.Location = New System.Drawing.Point(168, 0)
        Panel2876.Name = "Panel2876"
        Panel2876.Size = New System.Drawing.Size(15, 15)
        Panel2876.TabIndex = 258
        '
        'Panel2877
        '
        Panel2877.BackColor = System.Drawing.Color.White
        Panel2877.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2877.Location = New System.Drawing.Point(154, 14)
        Panel2877.Name = "Panel2877"
        Panel2877.Size = New System.Drawing.Size(15, 15)
        Panel2877.TabIndex = 297
        '
        'Panel2878
        '
        Panel2878.BackColor = System.Drawing.Color.White
        Panel2878.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2878.Location = New System.Drawing.Point(154, 0)
        Panel2878.Name = "Panel2878"
        Panel2878.Size = New System.Drawing.Size(15, 15)
        Panel2878.TabIndex = 257
        '
        'Panel2879
        '
        Panel2879.BackColor = System.Drawing.Color.White
        Panel2879.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2879.Location = New System.Drawing.Point(140, 14)
        Panel2879.Name = "Panel2879"
        Panel2879.Size = New System.Drawing.Size(15, 15)
        Panel2879.TabIndex = 296
        '
        'Panel2880
        '
        Panel2880.BackColor = System.Drawing.Color.White
        Panel2880.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2880.Location = New System.Drawing.Point(140, 0)
        Panel2880.Name = "Panel2880"
        Panel2880.Size = New System.Drawing.Size(15, 15)
        Panel2880.TabIndex = 256
        '
        'Panel2881
        '
        Panel2881.BackColor = System.Drawing.Color.White
        Panel2881.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2881.Location = New System.Drawing.Point(126, 14)
        Panel2881.Name = "Panel2881"
        Panel2881.Size = New System.Drawing.Size(15, 15)
        Panel2881.TabIndex = 295
        '
        'Panel2882
        '
        Panel2882.BackColor = System.Drawing.Color.White
        Panel2882.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2882.Location = New System.Drawing.Point(126, 0)
        Panel2882.Name = "Panel2882"
        Panel2882.Size = New System.Drawing.Size(15, 15)
        Panel2882.TabIndex = 255
        '
        'Panel2883
        '
        Panel2883.BackColor = System.Drawing.Color.White
        Panel2883.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2883.Location = New System.Drawing.Point(112, 14)
        Panel2883.Name = "Panel2883"
        Panel2883.Size = New System.Drawing.Size(15, 15)
        Panel2883.TabIndex = 294
        '
        'Panel2884
        '
        Panel2884.BackColor = System.Drawing.Color.White
        Panel2884.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2884.Location = New System.Drawing.Point(112, 0)
        Panel2884.Name = "Panel2884"
        Panel2884.Size = New System.Drawing.Size(15, 15)
        Panel2884.TabIndex = 254
        '
        'Panel2885
        '
        Panel2885.BackColor = System.Drawing.Color.White
        Panel2885.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2885.Location = New System.Drawing.Point(98, 14)
        Panel2885.Name = "Panel2885"
        Panel2885.Size = New System.Drawing.Size(15, 15)
        Panel2885.TabIndex = 293
        '
        'Panel2886
        '
        Panel2886.BackColor = System.Drawing.Color.White
        Panel2886.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2886.Location = New System.Drawing.Point(98, 0)
        Panel2886.Name = "Panel2886"
        Panel2886.Size = New System.Drawing.Size(15, 15)
        Panel2886.TabIndex = 253
        '
        'Panel2887
        '
        Panel2887.BackColor = System.Drawing.Color.White
        Panel2887.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2887.Location = New System.Drawing.Point(84, 14)
        Panel2887.Name = "Panel2887"
        Panel2887.Size = New System.Drawing.Size(15, 15)
        Panel2887.TabIndex = 292
        '
        'Panel2888
        '
        Panel2888.BackColor = System.Drawing.Color.White
        Panel2888.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2888.Location = New System.Drawing.Point(84, 0)
        Panel2888.Name = "Panel2888"
        Panel2888.Size = New System.Drawing.Size(15, 15)
        Panel2888.TabIndex = 252
        '
        'Panel2889
        '
        Panel2889.BackColor = System.Drawing.Color.White
        Panel2889.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2889.Location = New System.Drawing.Point(70, 14)
        Panel2889.Name = "Panel2889"
        Panel2889.Size = New System.Drawing.Size(15, 15)
        Panel2889.TabIndex = 291
        '
        'Panel2890
        '
        Panel2890.BackColor = System.Drawing.Color.White
        Panel2890.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2890.Location = New System.Drawing.Point(70, 0)
        Panel2890.Name = "Panel2890"
        Panel2890.Size = New System.Drawing.Size(15, 15)
        Panel2890.TabIndex = 251
        '
        'Panel2891
        '
        Panel2891.BackColor = System.Drawing.Color.White
        Panel2891.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2891.Location = New System.Drawing.Point(56, 14)
        Panel2891.Name = "Panel2891"
        Panel2891.Size = New System.Drawing.Size(15, 15)
        Panel2891.TabIndex = 290
        '
        'Panel2892
        '
        Panel2892.BackColor = System.Drawing.Color.White
        Panel2892.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2892.Location = New System.Drawing.Point(56, 0)
        Panel2892.Name = "Panel2892"
        Panel2892.Size = New System.Drawing.Size(15, 15)
        Panel2892.TabIndex = 250
        '
        'Panel2893
        '
        Panel2893.BackColor = System.Drawing.Color.White
        Panel2893.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2893.Location = New System.Drawing.Point(42, 14)
        Panel2893.Name = "Panel2893"
        Panel2893.Size = New System.Drawing.Size(15, 15)
        Panel2893.TabIndex = 289
        '
        'Panel2894
        '
        Panel2894.BackColor = System.Drawing.Color.White
        Panel2894.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2894.Location = New System.Drawing.Point(42, 0)
        Panel2894.Name = "Panel2894"
        Panel2894.Size = New System.Drawing.Size(15, 15)
        Panel2894.TabIndex = 249
        '
        'Panel2895
        '
        Panel2895.BackColor = System.Drawing.Color.White
        Panel2895.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2895.Location = New System.Drawing.Point(28, 14)
        Panel2895.Name = "Panel2895"
        Panel2895.Size = New System.Drawing.Size(15, 15)
        Panel2895.TabIndex = 288
        '
        'Panel2896
        '
        Panel2896.BackColor = System.Drawing.Color.White
        Panel2896.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2896.Location = New System.Drawing.Point(28, 0)
        Panel2896.Name = "Panel2896"
        Panel2896.Size = New System.Drawing.Size(15, 15)
        Panel2896.TabIndex = 248
        '
        'Panel2897
        '
        Panel2897.BackColor = System.Drawing.Color.White
        Panel2897.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2897.Location = New System.Drawing.Point(14, 14)
        Panel2897.Name = "Panel2897"
        Panel2897.Size = New System.Drawing.Size(15, 15)
        Panel2897.TabIndex = 287
        '
        'Panel2898
        '
        Panel2898.BackColor = System.Drawing.Color.White
        Panel2898.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2898.Location = New System.Drawing.Point(14, 0)
        Panel2898.Name = "Panel2898"
        Panel2898.Size = New System.Drawing.Size(15, 15)
        Panel2898.TabIndex = 247
        '
        'Panel2899
        '
        Panel2899.BackColor = System.Drawing.Color.White
        Panel2899.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2899.Location = New System.Drawing.Point(0, 14)
        Panel2899.Name = "Panel2899"
        Panel2899.Size = New System.Drawing.Size(15, 15)
        Panel2899.TabIndex = 286
        '
        'Panel2900
        '
        Panel2900.BackColor = System.Drawing.Color.White
        Panel2900.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2900.Location = New System.Drawing.Point(0, 0)
        Panel2900.Name = "Panel2900"
        Panel2900.Size = New System.Drawing.Size(15, 15)
        Panel2900.TabIndex = 246
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(561, 561)
        Me.Controls.Add(Me.GridPanel1600)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Image"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel1600.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
