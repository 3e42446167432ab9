Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        '
        'Panel1267
        '
        Me.Panel1267.Size = New System.Drawing.Size(15, 15)
        Me.Panel1267.TabIndex = 23
        '
        'Panel1268
        '
        Me.Panel1268.BackColor = System.Drawing.Color.White
        Me.Panel1268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1268.Location = New System.Drawing.Point(28, 14)
        Me.Panel1268.Name = "Panel1268"
        Me.Panel1268.Size = New System.Drawing.Size(15, 15)
        Me.Panel1268.TabIndex = 22
        '
        'Panel1269
        '
        Me.Panel1269.BackColor = System.Drawing.Color.White
        Me.Panel1269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1269.Location = New System.Drawing.Point(14, 14)
        Me.Panel1269.Name = "Panel1269"
        Me.Panel1269.Size = New System.Drawing.Size(15, 15)
        Me.Panel1269.TabIndex = 21
        '
        'Panel1270
        '
        Me.Panel1270.BackColor = System.Drawing.Color.White
        Me.Panel1270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1270.Location = New System.Drawing.Point(0, 14)
        Me.Panel1270.Name = "Panel1270"
        Me.Panel1270.Size = New System.Drawing.Size(15, 15)
        Me.Panel1270.TabIndex = 20
        '
        'Panel1271
        '
        Me.Panel1271.BackColor = System.Drawing.Color.White
        Me.Panel1271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1271.Location = New System.Drawing.Point(406, 0)
        Me.Panel1271.Name = "Panel1271"
        Me.Panel1271.Size = New System.Drawing.Size(15, 15)
        Me.Panel1271.TabIndex = 19
        '
        'Panel1272
        '
        Me.Panel1272.BackColor = System.Drawing.Color.White
        Me.Panel1272.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1272.Location = New System.Drawing.Point(392, 0)
        Me.Panel1272.Name = "Panel1272"
        Me.Panel1272.Size = New System.Drawing.Size(15, 15)
        Me.Panel1272.TabIndex = 18
        '
        'Panel1273
        '
        Me.Panel1273.BackColor = System.Drawing.Color.White
        Me.Panel1273.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1273.Location = New System.Drawing.Point(378, 0)
        Me.Panel1273.Name = "Panel1273"
        Me.Panel1273.Size = New System.Drawing.Size(15, 15)
        Me.Panel1273.TabIndex = 17
        '
        'Panel1274
        '
        Me.Panel1274.BackColor = System.Drawing.Color.White
        Me.Panel1274.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1274.Location = New System.Drawing.Point(364, 0)
        Me.Panel1274.Name = "Panel1274"
        Me.Panel1274.Size = New System.Drawing.Size(15, 15)
        Me.Panel1274.TabIndex = 16
        '
        'Panel1275
        '
        Me.Panel1275.BackColor = System.Drawing.Color.White
        Me.Panel1275.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1275.Location = New System.Drawing.Point(350, 0)
        Me.Panel1275.Name = "Panel1275"
        Me.Panel1275.Size = New System.Drawing.Size(15, 15)
        Me.Panel1275.TabIndex = 15
        '
        'Panel1276
        '
        Me.Panel1276.BackColor = System.Drawing.Color.White
        Me.Panel1276.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1276.Location = New System.Drawing.Point(336, 0)
        Me.Panel1276.Name = "Panel1276"
        Me.Panel1276.Size = New System.Drawing.Size(15, 15)
        Me.Panel1276.TabIndex = 14
        '
        'Panel1277
        '
        Me.Panel1277.BackColor = System.Drawing.Color.White
        Me.Panel1277.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1277.Location = New System.Drawing.Point(322, 0)
        Me.Panel1277.Name = "Panel1277"
        Me.Panel1277.Size = New System.Drawing.Size(15, 15)
        Me.Panel1277.TabIndex = 13
        '
        'Panel1278
        '
        Me.Panel1278.BackColor = System.Drawing.Color.White
        Me.Panel1278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1278.Location = New System.Drawing.Point(308, 0)
        Me.Panel1278.Name = "Panel1278"
        Me.Panel1278.Size = New System.Drawing.Size(15, 15)
        Me.Panel1278.TabIndex = 12
        '
        'Panel1279
        '
        Me.Panel1279.BackColor = System.Drawing.Color.White
        Me.Panel1279.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1279.Location = New System.Drawing.Point(294, 0)
        Me.Panel1279.Name = "Panel1279"
        Me.Panel1279.Size = New System.Drawing.Size(15, 15)
        Me.Panel1279.TabIndex = 11
        '
        'Panel1280
        '
        Me.Panel1280.BackColor = System.Drawing.Color.White
        Me.Panel1280.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1280.Location = New System.Drawing.Point(280, 0)
        Me.Panel1280.Name = "Panel1280"
        Me.Panel1280.Size = New System.Drawing.Size(15, 15)
        Me.Panel1280.TabIndex = 10
        '
        'Panel1281
        '
        Me.Panel1281.BackColor = System.Drawing.Color.White
        Me.Panel1281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1281.Location = New System.Drawing.Point(266, 0)
        Me.Panel1281.Name = "Panel1281"
        Me.Panel1281.Size = New System.Drawing.Size(15, 15)
        Me.Panel1281.TabIndex = 9
        '
        'Panel1282
        '
        Me.Panel1282.BackColor = System.Drawing.Color.White
        Me.Panel1282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1282.Location = New System.Drawing.Point(252, 0)
        Me.Panel1282.Name = "Panel1282"
        Me.Panel1282.Size = New System.Drawing.Size(15, 15)
        Me.Panel1282.TabIndex = 8
        '
        'Panel1283
        '
        Me.Panel1283.BackColor = System.Drawing.Color.White
        Me.Panel1283.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1283.Location = New System.Drawing.Point(238, 0)
        Me.Panel1283.Name = "Panel1283"
        Me.Panel1283.Size = New System.Drawing.Size(15, 15)
        Me.Panel1283.TabIndex = 7
        '
        'Panel1284
        '
        Me.Panel1284.BackColor = System.Drawing.Color.White
        Me.Panel1284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1284.Location = New System.Drawing.Point(224, 0)
        Me.Panel1284.Name = "Panel1284"
        Me.Panel1284.Size = New System.Drawing.Size(15, 15)
        Me.Panel1284.TabIndex = 4
        '
        'Panel1285
        '
        Me.Panel1285.BackColor = System.Drawing.Color.White
        Me.Panel1285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1285.Location = New System.Drawing.Point(210, 0)
        Me.Panel1285.Name = "Panel1285"
        Me.Panel1285.Size = New System.Drawing.Size(15, 15)
        Me.Panel1285.TabIndex = 4
        '
        'Panel1286
        '
        Me.Panel1286.BackColor = System.Drawing.Color.White
        Me.Panel1286.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1286.Location = New System.Drawing.Point(196, 0)
        Me.Panel1286.Name = "Panel1286"
        Me.Panel1286.Size = New System.Drawing.Size(15, 15)
        Me.Panel1286.TabIndex = 3
        '
        'Panel1287
        '
        Me.Panel1287.BackColor = System.Drawing.Color.White
        Me.Panel1287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1287.Location = New System.Drawing.Point(182, 0)
        Me.Panel1287.Name = "Panel1287"
        Me.Panel1287.Size = New System.Drawing.Size(15, 15)
        Me.Panel1287.TabIndex = 6
        '
        'Panel1288
        '
        Me.Panel1288.BackColor = System.Drawing.Color.White
        Me.Panel1288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1288.Location = New System.Drawing.Point(168, 0)
        Me.Panel1288.Name = "Panel1288"
        Me.Panel1288.Size = New System.Drawing.Size(15, 15)
        Me.Panel1288.TabIndex = 3
        '
        'Panel1289
        '
        Me.Panel1289.BackColor = System.Drawing.Color.White
        Me.Panel1289.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1289.Location = New System.Drawing.Point(154, 0)
        Me.Panel1289.Name = "Panel1289"
        Me.Panel1289.Size = New System.Drawing.Size(15, 15)
        Me.Panel1289.TabIndex = 3
        '
        'Panel1290
        '
        Me.Panel1290.BackColor = System.Drawing.Color.White
        Me.Panel1290.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1290.Location = New System.Drawing.Point(140, 0)
        Me.Panel1290.Name = "Panel1290"
        Me.Panel1290.Size = New System.Drawing.Size(15, 15)
        Me.Panel1290.TabIndex = 3
        '
        'Panel1291
        '
        Me.Panel1291.BackColor = System.Drawing.Color.White
        Me.Panel1291.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1291.Location = New System.Drawing.Point(126, 0)
        Me.Panel1291.Name = "Panel1291"
        Me.Panel1291.Size = New System.Drawing.Size(15, 15)
        Me.Panel1291.TabIndex = 5
        '
        'Panel1292
        '
        Me.Panel1292.BackColor = System.Drawing.Color.White
        Me.Panel1292.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1292.Location = New System.Drawing.Point(112, 0)
        Me.Panel1292.Name = "Panel1292"
        Me.Panel1292.Size = New System.Drawing.Size(15, 15)
        Me.Panel1292.TabIndex = 3
        '
        'Panel1293
        '
        Me.Panel1293.BackColor = System.Drawing.Color.White
        Me.Panel1293.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1293.Location = New System.Drawing.Point(98, 0)
        Me.Panel1293.Name = "Panel1293"
        Me.Panel1293.Size = New System.Drawing.Size(15, 15)
        Me.Panel1293.TabIndex = 3
        '
        'Panel1294
        '
        Me.Panel1294.BackColor = System.Drawing.Color.White
        Me.Panel1294.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1294.Location = New System.Drawing.Point(84, 0)
        Me.Panel1294.Name = "Panel1294"
        Me.Panel1294.Size = New System.Drawing.Size(15, 15)
        Me.Panel1294.TabIndex = 3
        '
        'Panel1295
        '
        Me.Panel1295.BackColor = System.Drawing.Color.White
        Me.Panel1295.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1295.Location = New System.Drawing.Point(70, 0)
        Me.Panel1295.Name = "Panel1295"
        Me.Panel1295.Size = New System.Drawing.Size(15, 15)
        Me.Panel1295.TabIndex = 4
        '
        'Panel1296
        '
        Me.Panel1296.BackColor = System.Drawing.Color.White
        Me.Panel1296.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1296.Location = New System.Drawing.Point(56, 0)
        Me.Panel1296.Name = "Panel1296"
        Me.Panel1296.Size = New System.Drawing.Size(15, 15)
        Me.Panel1296.TabIndex = 3
        '
        'Panel1297
        '
        Me.Panel1297.BackColor = System.Drawing.Color.White
        Me.Panel1297.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1297.Location = New System.Drawing.Point(42, 0)
        Me.Panel1297.Name = "Panel1297"
        Me.Panel1297.Size = New System.Drawing.Size(15, 15)
        Me.Panel1297.TabIndex = 2
        '
        'Panel1298
        '
        Me.Panel1298.BackColor = System.Drawing.Color.White
        Me.Panel1298.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1298.Location = New System.Drawing.Point(28, 0)
        Me.Panel1298.Name = "Panel1298"
        Me.Panel1298.Size = New System.Drawing.Size(15, 15)
        Me.Panel1298.TabIndex = 2
        '
        'Panel1299
        '
        Me.Panel1299.BackColor = System.Drawing.Color.White
        Me.Panel1299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1299.Location = New System.Drawing.Point(14, 0)
        Me.Panel1299.Name = "Panel1299"
        Me.Panel1299.Size = New System.Drawing.Size(15, 15)
        Me.Panel1299.TabIndex = 1
        '
        'Panel1300
        '
        Me.Panel1300.BackColor = System.Drawing.Color.White
        Me.Panel1300.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1300.Location = New System.Drawing.Point(0, 0)
        Me.Panel1300.Name = "Panel1300"
        Me.Panel1300.Size = New System.Drawing.Size(15, 15)
        Me.Panel1300.TabIndex = 0
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 421)
        Me.Controls.Add(Me.GridPanel900)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Save Image As"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel900.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
