Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Me.Panel241.Location = New System.Drawing.Point(266, 168)
        Me.Panel241.Name = "Panel241"
        Me.Panel241.Size = New System.Drawing.Size(15, 15)
        Me.Panel241.TabIndex = 71
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.White
        Me.Panel221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel221.Location = New System.Drawing.Point(266, 154)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(15, 15)
        Me.Panel221.TabIndex = 271
        '
        'Panel242
        '
        Me.Panel242.BackColor = System.Drawing.Color.White
        Me.Panel242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel242.Location = New System.Drawing.Point(252, 168)
        Me.Panel242.Name = "Panel242"
        Me.Panel242.Size = New System.Drawing.Size(15, 15)
        Me.Panel242.TabIndex = 70
        '
        'Panel222
        '
        Me.Panel222.BackColor = System.Drawing.Color.White
        Me.Panel222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel222.Location = New System.Drawing.Point(252, 154)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(15, 15)
        Me.Panel222.TabIndex = 270
        '
        'Panel243
        '
        Me.Panel243.BackColor = System.Drawing.Color.White
        Me.Panel243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel243.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel243.Location = New System.Drawing.Point(238, 168)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(15, 15)
        Me.Panel243.TabIndex = 69
        '
        'Panel223
        '
        Me.Panel223.BackColor = System.Drawing.Color.White
        Me.Panel223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel223.Location = New System.Drawing.Point(238, 154)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(15, 15)
        Me.Panel223.TabIndex = 269
        '
        'Panel244
        '
        Me.Panel244.BackColor = System.Drawing.Color.White
        Me.Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel244.Location = New System.Drawing.Point(224, 168)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(15, 15)
        Me.Panel244.TabIndex = 68
        '
        'Panel224
        '
        Me.Panel224.BackColor = System.Drawing.Color.White
        Me.Panel224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel224.Location = New System.Drawing.Point(224, 154)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(15, 15)
        Me.Panel224.TabIndex = 268
        '
        'Panel245
        '
        Me.Panel245.BackColor = System.Drawing.Color.White
        Me.Panel245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel245.Location = New System.Drawing.Point(210, 168)
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(15, 15)
        Me.Panel245.TabIndex = 67
        '
        'Panel225
        '
        Me.Panel225.BackColor = System.Drawing.Color.White
        Me.Panel225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel225.Location = New System.Drawing.Point(210, 154)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(15, 15)
        Me.Panel225.TabIndex = 267
        '
        'Panel246
        '
        Me.Panel246.BackColor = System.Drawing.Color.White
        Me.Panel246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel246.Location = New System.Drawing.Point(196, 168)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Size = New System.Drawing.Size(15, 15)
        Me.Panel246.TabIndex = 66
        '
        'Panel226
        '
        Me.Panel226.BackColor = System.Drawing.Color.White
        Me.Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel226.Location = New System.Drawing.Point(196, 154)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(15, 15)
        Me.Panel226.TabIndex = 266
        '
        'Panel247
        '
        Me.Panel247.BackColor = System.Drawing.Color.White
        Me.Panel247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel247.Location = New System.Drawing.Point(182, 168)
        Me.Panel247.Name = "Panel247"
        Me.Panel247.Size = New System.Drawing.Size(15, 15)
        Me.Panel247.TabIndex = 65
        '
        'Panel227
        '
        Me.Panel227.BackColor = System.Drawing.Color.White
        Me.Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel227.Location = New System.Drawing.Point(182, 154)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(15, 15)
        Me.Panel227.TabIndex = 265
        '
        'Panel248
        '
        Me.Panel248.BackColor = System.Drawing.Color.White
        Me.Panel248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel248.Location = New System.Drawing.Point(168, 168)
        Me.Panel248.Name = "Panel248"
        Me.Panel248.Size = New System.Drawing.Size(15, 15)
        Me.Panel248.TabIndex = 64
        '
        'Panel228
        '
        Me.Panel228.BackColor = System.Drawing.Color.White
        Me.Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel228.Location = New System.Drawing.Point(168, 154)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(15, 15)
        Me.Panel228.TabIndex = 264
        '
        'Panel249
        '
        Me.Panel249.BackColor = System.Drawing.Color.White
        Me.Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel249.Location = New System.Drawing.Point(154, 168)
        Me.Panel249.Name = "Panel249"
        Me.Panel249.Size = New System.Drawing.Size(15, 15)
        Me.Panel249.TabIndex = 63
        '
        'Panel229
        '
        Me.Panel229.BackColor = System.Drawing.Color.White
        Me.Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel229.Location = New System.Drawing.Point(154, 154)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(15, 15)
        Me.Panel229.TabIndex = 263
        '
        'Panel250
        '
        Me.Panel250.BackColor = System.Drawing.Color.White
        Me.Panel250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel250.Location = New System.Drawing.Point(140, 168)
        Me.Panel250.Name = "Panel250"
        Me.Panel250.Size = New System.Drawing.Size(15, 15)
        Me.Panel250.TabIndex = 62
        '
        'Panel230
        '
        Me.Panel230.BackColor = System.Drawing.Color.White
        Me.Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel230.Location = New System.Drawing.Point(140, 154)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(15, 15)
        Me.Panel230.TabIndex = 262
        '
        'Panel251
        '
        Me.Panel251.BackColor = System.Drawing.Color.White
        Me.Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel251.Location = New System.Drawing.Point(126, 168)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(15, 15)
        Me.Panel251.TabIndex = 61
        '
        'Panel231
        '
        Me.Panel231.BackColor = System.Drawing.Color.White
        Me.Panel231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel231.Location = New System.Drawing.Point(126, 154)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(15, 15)
        Me.Panel231.TabIndex = 261
        '
        'Panel252
        '
        Me.Panel252.BackColor = System.Drawing.Color.White
        Me.Panel252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel252.Location = New System.Drawing.Point(112, 168)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(15, 15)
        Me.Panel252.TabIndex = 60
        '
        'Panel232
        '
        Me.Panel232.BackColor = System.Drawing.Color.White
        Me.Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel232.Location = New System.Drawing.Point(112, 154)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(15, 15)
        Me.Panel232.TabIndex = 260
        '
        'Panel253
        '
        Me.Panel253.BackColor = System.Drawing.Color.White
        Me.Panel253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel253.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel253.Location = New System.Drawing.Point(98, 168)
        Me.Panel253.Name = "Panel253"
        Me.Panel253.Size = New System.Drawing.Size(15, 15)
        Me.Panel253.TabIndex = 59
        '
        'Panel233
        '
        Me.Panel233.BackColor = System.Drawing.Color.White
        Me.Panel233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel233.Location = New System.Drawing.Point(98, 154)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(15, 15)
        Me.Panel233.TabIndex = 259
        '
        'Panel254
        '
        Me.Panel254.BackColor = System.Drawing.Color.White
        Me.Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel254.Location = New System.Drawing.Point(84, 168)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(15, 15)
        Me.Panel254.TabIndex = 58
        '
        'Panel234
        '
        Me.Panel234.BackColor = System.Drawing.Color.White
        Me.Panel234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel234.Location = New System.Drawing.Point(84, 154)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(15, 15)
        Me.Panel234.TabIndex = 258
        '
        'Panel255
        '
        Me.Panel255.BackColor = System.Drawing.Color.White
        Me.Panel255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel255.Location = New System.Drawing.Point(70, 168)
        Me.Panel255.Name = "Panel255"
        Me.Panel255.Size = New System.Drawing.Size(15, 15)
        Me.Panel255.TabIndex = 57
        '
        'Panel235
        '
        Me.Panel235.BackColor = System.Drawing.Color.White
        Me.Panel235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel235.Location = New System.Drawing.Point(70, 154)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(15, 15)
        Me.Panel235.TabIndex = 257
        '
        'Panel256
        '
        Me.Panel256.BackColor = System.Drawing.Color.White
        Me.Panel256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel256.Location = New System.Drawing.Point(56, 168)
        Me.Panel256.Name = "Panel256"
        Me.Panel256.Size = New System.Drawing.Size(15, 15)
        Me.Panel256.TabIndex = 56
        '
        'Panel236
        '
        Me.Panel236.BackColor = System.Drawing.Color.White
        Me.Panel236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel236.Location = New System.Drawing.Point(56, 154)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(15, 15)
        Me.Panel236.TabIndex = 256
        '
        'Panel257
        '
        Me.Panel257.BackColor = System.Drawing.Color.White
        Me.Panel257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel257.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel257.Location = New System.Drawing.Point(42, 168)
        Me.Panel257.Name = "Panel257"
        Me.Panel257.Size = New System.Drawing.Size(15, 15)
        Me.Panel257.TabIndex = 55
        '
        'Panel237
        '
        Me.Panel237.BackColor = System.Drawing.Color.White
        Me.Panel237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel237.Location = New System.Drawing.Point(42, 154)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(15, 15)
        Me.Panel237.TabIndex = 255
        '
        'Panel258
        '
        Me.Panel258.BackColor = System.Drawing.Color.White
        Me.Panel258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel258.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel258.Location = New System.Drawing.Point(28, 168)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(15, 15)
        Me.Panel258.TabIndex = 54
        '
        'Panel238
        '
        Me.Panel238.BackColor = System.Drawing.Color.White
        Me.Panel238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel238.Location = New System.Drawing.Point(28, 154)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(15, 15)
        Me.Panel238.TabIndex = 254
        '
        'Panel259
        '
        Me.Panel259.BackColor = System.Drawing.Color.White
        Me.Panel259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel259.Location = New System.Drawing.Point(14, 168)
        Me.Panel259.Name = "Panel259"
        Me.Panel259.Size = New System.Drawing.Size(15, 15)
        Me.Panel259.TabIndex = 53
        '
        'Panel260
        '
        Me.Panel260.BackColor = System.Drawing.Color.White
        Me.Panel260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel260.Location = New System.Drawing.Point(0, 168)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(15, 15)
        Me.Panel260.TabIndex = 52
        '
        'Panel239
        '
        Me.Panel239.BackColor = System.Drawing.Color.White
        Me.Panel239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel239.Location = New System.Drawing.Point(14, 154)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(15, 15)
        Me.Panel239.TabIndex = 253
        '
        'Panel240
        '
        Me.Panel240.BackColor = System.Drawing.Color.White
        Me.Panel240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel240.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel240.Location = New System.Drawing.Point(0, 154)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(15, 15)
        Me.Panel240.TabIndex = 252
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.White
        Me.Panel201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel201.Location = New System.Drawing.Point(266, 140)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(15, 15)
        Me.Panel201.TabIndex = 251
        '
        'Panel202
        '
        Me.Panel202.BackColor = System.Drawing.Color.White
        Me.Panel202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel202.Location = New System.Drawing.Point(252, 140)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(15, 15)
        Me.Panel202.TabIndex = 250
        '
        'Panel203
        '
        Me.Panel203.BackColor = System.Drawing.Color.White
        Me.Panel203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel203.Location = New System.Drawing.Point(238, 140)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(15, 15)
        Me.Panel203.TabIndex = 249
        '
        'Panel204
        '
        Me.Panel204.BackColor = System.Drawing.Color.White
        Me.Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel204.Location = New System.Drawing.Point(224, 140)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(15, 15)
        Me.Panel204.TabIndex = 248
        '
        'Panel205
        '
        Me.Panel205.BackColor = System.Drawing.Color.White
        Me.Panel205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel205.Location = New System.Drawing.Point(210, 140)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(15, 15)
        Me.Panel205.TabIndex = 247
        '
        'Panel206
        '
        Me.Panel206.BackColor = System.Drawing.Color.White
        Me.Panel206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel206.Location = New System.Drawing.Point(196, 140)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(15, 15)
        Me.Panel206.TabIndex = 246
        '
        'Panel207
        '
        Me.Panel207.BackColor = System.Drawing.Color.White
        Me.Panel207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel207.Location = New System.Drawing.Point(182, 140)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(15, 15)
        Me.Panel207.TabIndex = 245
        '
        'Panel208
        '
        Me.Panel208.BackColor = System.Drawing.Color.White
        Me.Panel208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel208.Location = New System.Drawing.Point(168, 140)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(15, 15)
        Me.Panel208.TabIndex = 244
        '
        'Panel209
        '
        Me.Panel209.BackColor = System.Drawing.Color.White
        Me.Panel209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel209.Location = New System.Drawing.Point(154, 140)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(15, 15)
        Me.Panel209.TabIndex = 243
        '
        'Panel210
        '
        Me.Panel210.BackColor = System.Drawing.Color.White
        Me.Panel210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel210.Location = New System.Drawing.Point(140, 140)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(15, 15)
        Me.Panel210.TabIndex = 242
        '
        'Panel211
        '
        Me.Panel211.BackColor = System.Drawing.Color.White
        Me.Panel211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel211.Location = New System.Drawing.Point(126, 140)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(15, 15)
        Me.Panel211.TabIndex = 241
        '
        'Panel212
        '
        Me.Panel212.BackColor = System.Drawing.Color.White
        Me.Panel212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel212.Location = New System.Drawing.Point(112, 140)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(15, 15)
        Me.Panel212.TabIndex = 240
        '
        'Panel213
        '
        Me.Panel213.BackColor = System.Drawing.Color.White
        Me.Panel213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel213.Location = New System.Drawing.Point(98, 140)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(15, 15)
        Me.Panel213.TabIndex = 239
        '
        'Panel214
        '
        Me.Panel214.BackColor = System.Drawing.Color.White
        Me.Panel214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel214.Location = New System.Drawing.Point(84, 140)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(15, 15)
        Me.Panel214.TabIndex = 238
        '
        'Panel215
        '
        Me.Panel215.BackColor = System.Drawing.Color.White
        Me.Panel215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel215.Location = New System.Drawing.Point(70, 140)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(15, 15)
        Me.Panel215.TabIndex = 237
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.White
        Me.Panel216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel216.Location = New System.Drawing.Point(56, 140)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(15, 15)
        Me.Panel216.TabIndex = 236
        '
        'Panel217
        '
        Me.Panel217.BackColor = System.Drawing.Color.White
        Me.Panel217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel217.Location = New System.Drawing.Point(42, 140)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(15, 15)
        Me.Panel217.TabIndex = 235
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.White
        Me.Panel218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel218.Location = New System.Drawing.Point(28, 140)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(15, 15)
        Me.Panel218.TabIndex = 234
        '
        'Panel219
        '
        Me.Panel219.BackColor = System.Drawing.Color.White
        Me.Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel219.Location = New System.Drawing.Point(14, 140)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(15, 15)
        Me.Panel219.TabIndex = 233
        '
        'Panel220
        '
        Me.Panel220.BackColor = System.Drawing.Color.White
        Me.Panel220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel220.Location = New System.Drawing.Point(0, 140)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(15, 15)
        Me.Panel220.TabIndex = 232
        '
        'Panel181
        '
        Me.Panel181.BackColor = System.Drawing.Color.White
        Me.Panel181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel181.Location = New System.Drawing.Point(266, 126)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(15, 15)
        Me.Panel181.TabIndex = 231
        '
        'Panel182
        '
        Me.Panel182.BackColor = System.Drawing.Color.White
        Me.Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel182.Location = New System.Drawing.Point(252, 126)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(15, 15)
        Me.Panel182.TabIndex = 230
        '
        'Panel183
        '
        Me.Panel183.BackColor = System.Drawing.Color.White
        Me.Panel183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel183.Location = New System.Drawing.Point(238, 126)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(15, 15)
        Me.Panel183.TabIndex = 229
        '
        'Panel184
        '
        Me.Panel184.BackColor = System.Drawing.Color.White
        Me.Panel184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel184.Location = New System.Drawing.Point(224, 126)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(15, 15)
        Me.Panel184.TabIndex = 228
        '
        'Panel185
        '
        Me.Panel185.BackColor = System.Drawing.Color.White
        Me.Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel185.Location = New System.Drawing.Point(210, 126)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(15, 15)
        Me.Panel185.TabIndex = 227
        '
        'Panel186
        '
        Me.Panel186.BackColor = System.Drawing.Color.White
        Me.Panel186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel186.Location = New System.Drawing.Point(196, 126)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(15, 15)
        Me.Panel186.TabIndex = 226
        '
        'Panel187
        '
        Me.Panel187.BackColor = System.Drawing.Color.White
        Me.Panel187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel187.Location = New System.Drawing.Point(182, 126)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(15, 15)
        Me.Panel187.TabIndex = 225
        '
        'Panel188
        '
        Me.Panel188.BackColor = System.Drawing.Color.White
        Me.Panel188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel188.Location = New System.Drawing.Point(168, 126)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New System.Drawing.Size(15, 15)
        Me.Panel188.TabIndex = 224
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.White
        Me.Panel189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel189.Location = New System.Drawing.Point(154, 126)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(15, 15)
        Me.Panel189.TabIndex = 223
        '
        'Panel190
        '
        Me.Panel190.BackColor = System.Drawing.Color.White
        Me.Panel190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel190.Location = New System.Drawing.Point(140, 126)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(15, 15)
        Me.Panel190.TabIndex = 222
        '
        'Panel191
        '
        Me.Panel191.BackColor = System.Drawing.Color.White
        Me.Panel191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel191.Location = New System.Drawing.Point(126, 126)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(15, 15)
        Me.Panel191.TabIndex = 221
        '
        'Panel192
        '
        Me.Panel192.BackColor = System.Drawing.Color.White
        Me.Panel192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel192.Location = New System.Drawing.Point(112, 126)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(15, 15)
        Me.Panel192.TabIndex = 220
        '
        'Panel193
        '
        Me.Panel193.BackColor = System.Drawing.Color.White
        Me.Panel193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel193.Location = New System.Drawing.Point(98, 126)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(15, 15)
        Me.Panel193.TabIndex = 219
        '
        'Panel194
        '
        Me.Panel194.BackColor = System.Drawing.Color.White
        Me.Panel194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel194.Location = New System.Drawing.Point(84, 126)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(15, 15)
        Me.Panel194.TabIndex = 218
        '
        'Panel195
        '
        Me.Panel195.BackColor = System.Drawing.Color.White
        Me.Panel195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel195.Location = New System.Drawing.Point(70, 126)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(15, 15)
        Me.Panel195.TabIndex = 217
        '
        'Panel196
        '
        Me.Panel196.BackColor = System.Drawing.Color.White
        Me.Panel196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel196.Location = New System.Drawing.Point(56, 126)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(15, 15)
        Me.Panel196.TabIndex = 216
        '
        'Panel197
        '
        Me.Panel197.BackColor = System.Drawing.Color.White
        Me.Panel197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel197.Location = New System.Drawing.Point(42, 126)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(15, 15)
        Me.Panel197.TabIndex = 215
        '
        'Panel198
        '
        Me.Panel198.BackColor = System.Drawing.Color.White
        Me.Panel198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel198.Location = New System.Drawing.Point(28, 126)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(15, 15)
        Me.Panel198.TabIndex = 214
        '
        'Panel199
        '
        Me.Panel199.BackColor = System.Drawing.Color.White
        Me.Panel199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel199.Location = New System.Drawing.Point(14, 126)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(15, 15)
        Me.Panel199.TabIndex = 213
        '
        'Panel200
        '
        Me.Panel200.BackColor = System.Drawing.Color.White
        Me.Panel200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel200.Location = New System.Drawing.Point(0, 126)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(15, 15)
        Me.Panel200.TabIndex = 212
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.White
        Me.Panel161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel161.Location = New System.Drawing.Point(266, 112)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(15, 15)
        Me.Panel161.TabIndex = 211
        '
        'Panel162
        '
        Me.Panel162.BackColor = System.Drawing.Color.White
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel162.Location = New System.Drawing.Point(252, 112)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(15, 15)
        Me.Panel162.TabIndex = 210
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.White
        Me.Panel163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel163.Location = New System.Drawing.Point(238, 112)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(15, 15)
        Me.Panel163.TabIndex = 209
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.White
        Me.Panel164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel164.Location = New System.Drawing.Point(224, 112)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(15, 15)
        Me.Panel164.TabIndex = 208
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.White
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel165.Location = New System.Drawing.Point(210, 112)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(15, 15)
        Me.Panel165.TabIndex = 207
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.White
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel166.Location = New System.Drawing.Point(196, 112)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(15, 15)
        Me.Panel166.TabIndex = 206
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.White
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel167.Location = New System.Drawing.Point(182, 112)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(15, 15)
        Me.Panel167.TabIndex = 205
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.White
        Me.Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel168.Location = New System.Drawing.Point(168, 112)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(15, 15)
        Me.Panel168.TabIndex = 204
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.White
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel169.Location = New System.Drawing.Point(154, 112)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(15, 15)
        Me.Panel169.TabIndex = 203
        '
        'Panel170
        '
        Me.Panel170.BackColor = System.Drawing.Color.White
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel170.Location = New System.Drawing.Point(140, 112)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(15, 15)
        Me.Panel170.TabIndex = 202
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.White
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel171.Location = New System.Drawing.Point(126, 112)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(15, 15)
        Me.Panel171.TabIndex = 201
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.White
        Me.Panel172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel172.Location = New System.Drawing.Point(112, 112)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(15, 15)
        Me.Panel172.TabIndex = 200
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.White
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel173.Location = New System.Drawing.Point(98, 112)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(15, 15)
        Me.Panel173.TabIndex = 199
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.White
        Me.Panel174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel174.Location = New System.Drawing.Point(84, 112)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(15, 15)
        Me.Panel174.TabIndex = 198
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.Color.White
        Me.Panel175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel175.Location = New System.Drawing.Point(70, 112)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(15, 15)
        Me.Panel175.TabIndex = 197
        '
        'Panel176
        '
        Me.Panel176.BackColor = System.Drawing.Color.White
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel176.Location = New System.Drawing.Point(56, 112)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(15, 15)
        Me.Panel176.TabIndex = 196
        '
        'Panel177
        '
        Me.Panel177.BackColor = System.Drawing.Color.White
        Me.Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel177.Location = New System.Drawing.Point(42, 112)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(15, 15)
        Me.Panel177.TabIndex = 195
        '
        'Panel178
        '
        Me.Panel178.BackColor = System.Drawing.Color.White
        Me.Panel178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel178.Location = New System.Drawing.Point(28, 112)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(15, 15)
        Me.Panel178.TabIndex = 194
        '
        'Panel179
        '
        Me.Panel179.BackColor = System.Drawing.Color.White
        Me.Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel179.Location = New System.Drawing.Point(14, 112)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(15, 15)
        Me.Panel179.TabIndex = 193
        '
        'Panel180
        '
        Me.Panel180.BackColor = System.Drawing.Color.White
        Me.Panel180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel180.Location = New System.Drawing.Point(0, 112)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(15, 15)
        Me.Panel180.TabIndex = 192
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.White
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel141.Location = New System.Drawing.Point(266, 98)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(15, 15)
        Me.Panel141.TabIndex = 191
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.White
        Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel142.Location = New System.Drawing.Point(252, 98)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(15, 15)
        Me.Panel142.TabIndex = 190
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.White
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel143.Location = New System.Drawing.Point(238, 98)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(15, 15)
        Me.Panel143.TabIndex = 189
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.White
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel144.Location = New System.Drawing.Point(224, 98)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(15, 15)
        Me.Panel144.TabIndex = 188
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.White
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel145.Location = New System.Drawing.Point(210, 98)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(15, 15)
        Me.Panel145.TabIndex = 187
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.White
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel146.Location = New System.Drawing.Point(196, 98)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(15, 15)
        Me.Panel146.TabIndex = 186
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.White
        Me.Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel147.Location = New System.Drawing.Point(182, 98)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(15, 15)
        Me.Panel147.TabIndex = 185
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.White
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel148.Location = New System.Drawing.Point(168, 98)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(15, 15)
        Me.Panel148.TabIndex = 184
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.White
        Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel149.Location = New System.Drawing.Point(154, 98)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(15, 15)
        Me.Panel149.TabIndex = 183
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.White
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel150.Location = New System.Drawing.Point(140, 98)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(15, 15)
        Me.Panel150.TabIndex = 182
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.White
        Me.Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel151.Location = New System.Drawing.Point(126, 98)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(15, 15)
        Me.Panel151.TabIndex = 181
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.White
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel152.Location = New System.Drawing.Point(112, 98)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(15, 15)
        Me.Panel152.TabIndex = 180
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.White
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel153.Location = New System.Drawing.Point(98, 98)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(15, 15)
        Me.Panel153.TabIndex = 179
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.White
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel154.Location = New System.Drawing.Point(84, 98)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(15, 15)
        Me.Panel154.TabIndex = 178
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.White
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel155.Location = New System.Drawing.Point(70, 98)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(15, 15)
        Me.Panel155.TabIndex = 177
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.White
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel156.Location = New System.Drawing.Point(56, 98)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(15, 15)
        Me.Panel156.TabIndex = 176
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.White
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel157.Location = New System.Drawing.Point(42, 98)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(15, 15)
        Me.Panel157.TabIndex = 175
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.White
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel158.Location = New System.Drawing.Point(28, 98)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(15, 15)
        Me.Panel158.TabIndex = 174
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.White
        Me.Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel159.Location = New System.Drawing.Point(14, 98)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(15, 15)
    End Sub
End Class
