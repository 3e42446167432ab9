Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        '
        'Panel1194
        '
        Panel1194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1194.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1194.Location = New System.Drawing.Point(224, 42)
        Panel1194.Name = "Panel1194"
        Panel1194.Size = New System.Drawing.Size(15, 15)
        Panel1194.TabIndex = 94
        '
        'Panel1195
        '
        Panel1195.BackColor = System.Drawing.Color.White
        Panel1195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1195.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1195.Location = New System.Drawing.Point(210, 42)
        Panel1195.Name = "Panel1195"
        Panel1195.Size = New System.Drawing.Size(15, 15)
        Panel1195.TabIndex = 93
        '
        'Panel1196
        '
        Panel1196.BackColor = System.Drawing.Color.White
        Panel1196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1196.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1196.Location = New System.Drawing.Point(196, 42)
        Panel1196.Name = "Panel1196"
        Panel1196.Size = New System.Drawing.Size(15, 15)
        Panel1196.TabIndex = 91
        '
        'Panel1197
        '
        Panel1197.BackColor = System.Drawing.Color.White
        Panel1197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1197.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1197.Location = New System.Drawing.Point(182, 42)
        Panel1197.Name = "Panel1197"
        Panel1197.Size = New System.Drawing.Size(15, 15)
        Panel1197.TabIndex = 96
        '
        'Panel1198
        '
        Panel1198.BackColor = System.Drawing.Color.White
        Panel1198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1198.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1198.Location = New System.Drawing.Point(168, 42)
        Panel1198.Name = "Panel1198"
        Panel1198.Size = New System.Drawing.Size(15, 15)
        Panel1198.TabIndex = 90
        '
        'Panel1199
        '
        Panel1199.BackColor = System.Drawing.Color.White
        Panel1199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1199.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1199.Location = New System.Drawing.Point(154, 42)
        Panel1199.Name = "Panel1199"
        Panel1199.Size = New System.Drawing.Size(15, 15)
        Panel1199.TabIndex = 89
        '
        'Panel1200
        '
        Panel1200.BackColor = System.Drawing.Color.White
        Panel1200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1200.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1200.Location = New System.Drawing.Point(140, 42)
        Panel1200.Name = "Panel1200"
        Panel1200.Size = New System.Drawing.Size(15, 15)
        Panel1200.TabIndex = 88
        '
        'Panel1201
        '
        Panel1201.BackColor = System.Drawing.Color.White
        Panel1201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1201.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1201.Location = New System.Drawing.Point(126, 42)
        Panel1201.Name = "Panel1201"
        Panel1201.Size = New System.Drawing.Size(15, 15)
        Panel1201.TabIndex = 95
        '
        'Panel1202
        '
        Panel1202.BackColor = System.Drawing.Color.White
        Panel1202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1202.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1202.Location = New System.Drawing.Point(112, 42)
        Panel1202.Name = "Panel1202"
        Panel1202.Size = New System.Drawing.Size(15, 15)
        Panel1202.TabIndex = 87
        '
        'Panel1203
        '
        Panel1203.BackColor = System.Drawing.Color.White
        Panel1203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1203.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1203.Location = New System.Drawing.Point(98, 42)
        Panel1203.Name = "Panel1203"
        Panel1203.Size = New System.Drawing.Size(15, 15)
        Panel1203.TabIndex = 86
        '
        'Panel1204
        '
        Panel1204.BackColor = System.Drawing.Color.White
        Panel1204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1204.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1204.Location = New System.Drawing.Point(84, 42)
        Panel1204.Name = "Panel1204"
        Panel1204.Size = New System.Drawing.Size(15, 15)
        Panel1204.TabIndex = 85
        '
        'Panel1205
        '
        Panel1205.BackColor = System.Drawing.Color.White
        Panel1205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1205.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1205.Location = New System.Drawing.Point(70, 42)
        Panel1205.Name = "Panel1205"
        Panel1205.Size = New System.Drawing.Size(15, 15)
        Panel1205.TabIndex = 92
        '
        'Panel1206
        '
        Panel1206.BackColor = System.Drawing.Color.White
        Panel1206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1206.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1206.Location = New System.Drawing.Point(56, 42)
        Panel1206.Name = "Panel1206"
        Panel1206.Size = New System.Drawing.Size(15, 15)
        Panel1206.TabIndex = 84
        '
        'Panel1207
        '
        Panel1207.BackColor = System.Drawing.Color.White
        Panel1207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1207.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1207.Location = New System.Drawing.Point(42, 42)
        Panel1207.Name = "Panel1207"
        Panel1207.Size = New System.Drawing.Size(15, 15)
        Panel1207.TabIndex = 83
        '
        'Panel1208
        '
        Panel1208.BackColor = System.Drawing.Color.White
        Panel1208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1208.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1208.Location = New System.Drawing.Point(28, 42)
        Panel1208.Name = "Panel1208"
        Panel1208.Size = New System.Drawing.Size(15, 15)
        Panel1208.TabIndex = 82
        '
        'Panel1209
        '
        Panel1209.BackColor = System.Drawing.Color.White
        Panel1209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1209.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1209.Location = New System.Drawing.Point(14, 42)
        Panel1209.Name = "Panel1209"
        Panel1209.Size = New System.Drawing.Size(15, 15)
        Panel1209.TabIndex = 81
        '
        'Panel1210
        '
        Panel1210.BackColor = System.Drawing.Color.White
        Panel1210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1210.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1210.Location = New System.Drawing.Point(0, 42)
        Panel1210.Name = "Panel1210"
        Panel1210.Size = New System.Drawing.Size(15, 15)
        Panel1210.TabIndex = 80
        '
        'Panel1211
        '
        Panel1211.BackColor = System.Drawing.Color.White
        Panel1211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1211.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1211.Location = New System.Drawing.Point(406, 28)
        Panel1211.Name = "Panel1211"
        Panel1211.Size = New System.Drawing.Size(15, 15)
        Panel1211.TabIndex = 79
        '
        'Panel1212
        '
        Panel1212.BackColor = System.Drawing.Color.White
        Panel1212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1212.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1212.Location = New System.Drawing.Point(392, 28)
        Panel1212.Name = "Panel1212"
        Panel1212.Size = New System.Drawing.Size(15, 15)
        Panel1212.TabIndex = 78
        '
        'Panel1213
        '
        Panel1213.BackColor = System.Drawing.Color.White
        Panel1213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1213.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1213.Location = New System.Drawing.Point(378, 28)
        Panel1213.Name = "Panel1213"
        Panel1213.Size = New System.Drawing.Size(15, 15)
        Panel1213.TabIndex = 77
        '
        'Panel1214
        '
        Panel1214.BackColor = System.Drawing.Color.White
        Panel1214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1214.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1214.Location = New System.Drawing.Point(364, 28)
        Panel1214.Name = "Panel1214"
        Panel1214.Size = New System.Drawing.Size(15, 15)
        Panel1214.TabIndex = 76
        '
        'Panel1215
        '
        Panel1215.BackColor = System.Drawing.Color.White
        Panel1215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1215.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1215.Location = New System.Drawing.Point(350, 28)
        Panel1215.Name = "Panel1215"
        Panel1215.Size = New System.Drawing.Size(15, 15)
        Panel1215.TabIndex = 75
        '
        'Panel1216
        '
        Panel1216.BackColor = System.Drawing.Color.White
        Panel1216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1216.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1216.Location = New System.Drawing.Point(336, 28)
        Panel1216.Name = "Panel1216"
        Panel1216.Size = New System.Drawing.Size(15, 15)
        Panel1216.TabIndex = 74
        '
        'Panel1217
        '
        Panel1217.BackColor = System.Drawing.Color.White
        Panel1217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1217.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1217.Location = New System.Drawing.Point(322, 28)
        Panel1217.Name = "Panel1217"
        Panel1217.Size = New System.Drawing.Size(15, 15)
        Panel1217.TabIndex = 73
        '
        'Panel1218
        '
        Panel1218.BackColor = System.Drawing.Color.White
        Panel1218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1218.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1218.Location = New System.Drawing.Point(308, 28)
        Panel1218.Name = "Panel1218"
        Panel1218.Size = New System.Drawing.Size(15, 15)
        Panel1218.TabIndex = 72
        '
        'Panel1219
        '
        Panel1219.BackColor = System.Drawing.Color.White
        Panel1219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1219.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1219.Location = New System.Drawing.Point(294, 28)
        Panel1219.Name = "Panel1219"
        Panel1219.Size = New System.Drawing.Size(15, 15)
        Panel1219.TabIndex = 71
        '
        'Panel1220
        '
        Panel1220.BackColor = System.Drawing.Color.White
        Panel1220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1220.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1220.Location = New System.Drawing.Point(280, 28)
        Panel1220.Name = "Panel1220"
        Panel1220.Size = New System.Drawing.Size(15, 15)
        Panel1220.TabIndex = 70
        '
        'Panel1221
        '
        Panel1221.BackColor = System.Drawing.Color.White
        Panel1221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1221.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1221.Location = New System.Drawing.Point(266, 28)
        Panel1221.Name = "Panel1221"
        Panel1221.Size = New System.Drawing.Size(15, 15)
        Panel1221.TabIndex = 69
        '
        'Panel1222
        '
        Panel1222.BackColor = System.Drawing.Color.White
        Panel1222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1222.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1222.Location = New System.Drawing.Point(252, 28)
        Panel1222.Name = "Panel1222"
        Panel1222.Size = New System.Drawing.Size(15, 15)
        Panel1222.TabIndex = 68
        '
        'Panel1223
        '
        Panel1223.BackColor = System.Drawing.Color.White
        Panel1223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1223.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1223.Location = New System.Drawing.Point(238, 28)
        Panel1223.Name = "Panel1223"
        Panel1223.Size = New System.Drawing.Size(15, 15)
        Panel1223.TabIndex = 67
        '
        'Panel1224
        '
        Panel1224.BackColor = System.Drawing.Color.White
        Panel1224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1224.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1224.Location = New System.Drawing.Point(224, 28)
        Panel1224.Name = "Panel1224"
        Panel1224.Size = New System.Drawing.Size(15, 15)
        Panel1224.TabIndex = 64
        '
        'Panel1225
        '
        Panel1225.BackColor = System.Drawing.Color.White
        Panel1225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1225.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1225.Location = New System.Drawing.Point(210, 28)
        Panel1225.Name = "Panel1225"
        Panel1225.Size = New System.Drawing.Size(15, 15)
        Panel1225.TabIndex = 63
        '
        'Panel1226
        '
        Panel1226.BackColor = System.Drawing.Color.White
        Panel1226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1226.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1226.Location = New System.Drawing.Point(196, 28)
        Panel1226.Name = "Panel1226"
        Panel1226.Size = New System.Drawing.Size(15, 15)
        Panel1226.TabIndex = 61
        '
        'Panel1227
        '
        Panel1227.BackColor = System.Drawing.Color.White
        Panel1227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1227.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1227.Location = New System.Drawing.Point(182, 28)
        Panel1227.Name = "Panel1227"
        Panel1227.Size = New System.Drawing.Size(15, 15)
        Panel1227.TabIndex = 66
        '
        'Panel1228
        '
        Panel1228.BackColor = System.Drawing.Color.White
        Panel1228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1228.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1228.Location = New System.Drawing.Point(168, 28)
        Panel1228.Name = "Panel1228"
        Panel1228.Size = New System.Drawing.Size(15, 15)
        Panel1228.TabIndex = 60
        '
        'Panel1229
        '
        Panel1229.BackColor = System.Drawing.Color.White
        Panel1229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1229.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1229.Location = New System.Drawing.Point(154, 28)
        Panel1229.Name = "Panel1229"
        Panel1229.Size = New System.Drawing.Size(15, 15)
        Panel1229.TabIndex = 59
        '
        'Panel1230
        '
        Panel1230.BackColor = System.Drawing.Color.White
        Panel1230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1230.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1230.Location = New System.Drawing.Point(140, 28)
        Panel1230.Name = "Panel1230"
        Panel1230.Size = New System.Drawing.Size(15, 15)
        Panel1230.TabIndex = 58
        '
        'Panel1231
        '
        Panel1231.BackColor = System.Drawing.Color.White
        Panel1231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1231.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1231.Location = New System.Drawing.Point(126, 28)
        Panel1231.Name = "Panel1231"
        Panel1231.Size = New System.Drawing.Size(15, 15)
        Panel1231.TabIndex = 65
        '
        'Panel1232
        '
        Panel1232.BackColor = System.Drawing.Color.White
        Panel1232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1232.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1232.Location = New System.Drawing.Point(112, 28)
        Panel1232.Name = "Panel1232"
        Panel1232.Size = New System.Drawing.Size(15, 15)
        Panel1232.TabIndex = 57
        '
        'Panel1233
        '
        Panel1233.BackColor = System.Drawing.Color.White
        Panel1233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1233.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1233.Location = New System.Drawing.Point(98, 28)
        Panel1233.Name = "Panel1233"
        Panel1233.Size = New System.Drawing.Size(15, 15)
        Panel1233.TabIndex = 56
        '
        'Panel1234
        '
        Panel1234.BackColor = System.Drawing.Color.White
        Panel1234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1234.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1234.Location = New System.Drawing.Point(84, 28)
        Panel1234.Name = "Panel1234"
        Panel1234.Size = New System.Drawing.Size(15, 15)
        Panel1234.TabIndex = 55
        '
        'Panel1235
        '
        Panel1235.BackColor = System.Drawing.Color.White
        Panel1235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1235.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1235.Location = New System.Drawing.Point(70, 28)
        Panel1235.Name = "Panel1235"
        Panel1235.Size = New System.Drawing.Size(15, 15)
        Panel1235.TabIndex = 62
        '
        'Panel1236
        '
        Panel1236.BackColor = System.Drawing.Color.White
        Panel1236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1236.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1236.Location = New System.Drawing.Point(56, 28)
        Panel1236.Name = "Panel1236"
        Panel1236.Size = New System.Drawing.Size(15, 15)
        Panel1236.TabIndex = 54
        '
        'Panel1237
        '
        Panel1237.BackColor = System.Drawing.Color.White
        Panel1237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1237.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1237.Location = New System.Drawing.Point(42, 28)
        Panel1237.Name = "Panel1237"
        Panel1237.Size = New System.Drawing.Size(15, 15)
        Panel1237.TabIndex = 53
        '
        'Panel1238
        '
        Panel1238.BackColor = System.Drawing.Color.White
        Panel1238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1238.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1238.Location = New System.Drawing.Point(28, 28)
        Panel1238.Name = "Panel1238"
        Panel1238.Size = New System.Drawing.Size(15, 15)
        Panel1238.TabIndex = 52
        '
        'Panel1239
        '
        Panel1239.BackColor = System.Drawing.Color.White
        Panel1239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1239.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1239.Location = New System.Drawing.Point(14, 28)
        Panel1239.Name = "Panel1239"
        Panel1239.Size = New System.Drawing.Size(15, 15)
        Panel1239.TabIndex = 51
        '
        'Panel1240
        '
        Panel1240.BackColor = System.Drawing.Color.White
        Panel1240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1240.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1240.Location = New System.Drawing.Point(0, 28)
        Panel1240.Name = "Panel1240"
        Panel1240.Size = New System.Drawing.Size(15, 15)
        Panel1240.TabIndex = 50
        '
        'Panel1241
        '
        Panel1241.BackColor = System.Drawing.Color.White
        Panel1241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1241.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1241.Location = New System.Drawing.Point(406, 14)
        Panel1241.Name = "Panel1241"
        Panel1241.Size = New System.Drawing.Size(15, 15)
        Panel1241.TabIndex = 49
        '
        'Panel1242
        '
        Panel1242.BackColor = System.Drawing.Color.White
        Panel1242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1242.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1242.Location = New System.Drawing.Point(392, 14)
        Panel1242.Name = "Panel1242"
        Panel1242.Size = New System.Drawing.Size(15, 15)
        Panel1242.TabIndex = 48
        '
        'Panel1243
        '
        Panel1243.BackColor = System.Drawing.Color.White
        Panel1243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1243.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1243.Location = New System.Drawing.Point(378, 14)
        Panel1243.Name = "Panel1243"
        Panel1243.Size = New System.Drawing.Size(15, 15)
        Panel1243.TabIndex = 47
        '
        'Panel1244
        '
        Panel1244.BackColor = System.Drawing.Color.White
        Panel1244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1244.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1244.Location = New System.Drawing.Point(364, 14)
        Panel1244.Name = "Panel1244"
        Panel1244.Size = New System.Drawing.Size(15, 15)
        Panel1244.TabIndex = 46
        '
        'Panel1245
        '
        Panel1245.BackColor = System.Drawing.Color.White
        Panel1245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1245.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1245.Location = New System.Drawing.Point(350, 14)
        Panel1245.Name = "Panel1245"
        Panel1245.Size = New System.Drawing.Size(15, 15)
        Panel1245.TabIndex = 45
        '
        'Panel1246
        '
        Panel1246.BackColor = System.Drawing.Color.White
        Panel1246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1246.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1246.Location = New System.Drawing.Point(336, 14)
        Panel1246.Name = "Panel1246"
        Panel1246.Size = New System.Drawing.Size(15, 15)
        Panel1246.TabIndex = 44
        '
        'Panel1247
        '
        Panel1247.BackColor = System.Drawing.Color.White
        Panel1247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1247.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1247.Location = New System.Drawing.Point(322, 14)
        Panel1247.Name = "Panel1247"
        Panel1247.Size = New System.Drawing.Size(15, 15)
        Panel1247.TabIndex = 43
        '
        'Panel1248
        '
        Panel1248.BackColor = System.Drawing.Color.White
        Panel1248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1248.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1248.Location = New System.Drawing.Point(308, 14)
        Panel1248.Name = "Panel1248"
        Panel1248.Size = New System.Drawing.Size(15, 15)
        Panel1248.TabIndex = 42
        '
        'Panel1249
        '
        Panel1249.BackColor = System.Drawing.Color.White
        Panel1249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1249.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1249.Location = New System.Drawing.Point(294, 14)
        Panel1249.Name = "Panel1249"
        Panel1249.Size = New System.Drawing.Size(15, 15)
        Panel1249.TabIndex = 41
        '
        'Panel1250
        '
        Panel1250.BackColor = System.Drawing.Color.White
        Panel1250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1250.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1250.Location = New System.Drawing.Point(280, 14)
        Panel1250.Name = "Panel1250"
        Panel1250.Size = New System.Drawing.Size(15, 15)
        Panel1250.TabIndex = 40
        '
        'Panel1251
        '
        Panel1251.BackColor = System.Drawing.Color.White
        Panel1251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1251.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1251.Location = New System.Drawing.Point(266, 14)
        Panel1251.Name = "Panel1251"
        Panel1251.Size = New System.Drawing.Size(15, 15)
        Panel1251.TabIndex = 39
        '
        'Panel1252
        '
        Panel1252.BackColor = System.Drawing.Color.White
        Panel1252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1252.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1252.Location = New System.Drawing.Point(252, 14)
        Panel1252.Name = "Panel1252"
        Panel1252.Size = New System.Drawing.Size(15, 15)
        Panel1252.TabIndex = 38
        '
        'Panel1253
        '
        Panel1253.BackColor = System.Drawing.Color.White
        Panel1253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1253.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1253.Location = New System.Drawing.Point(238, 14)
        Panel1253.Name = "Panel1253"
        Panel1253.Size = New System.Drawing.Size(15, 15)
        Panel1253.TabIndex = 37
        '
        'Panel1254
        '
        Panel1254.BackColor = System.Drawing.Color.White
        Panel1254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1254.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1254.Location = New System.Drawing.Point(224, 14)
        Panel1254.Name = "Panel1254"
        Panel1254.Size = New System.Drawing.Size(15, 15)
        Panel1254.TabIndex = 34
        '
        'Panel1255
        '
        Panel1255.BackColor = System.Drawing.Color.White
        Panel1255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1255.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1255.Location = New System.Drawing.Point(210, 14)
        Panel1255.Name = "Panel1255"
        Panel1255.Size = New System.Drawing.Size(15, 15)
        Panel1255.TabIndex = 33
        '
        'Panel1256
        '
        Panel1256.BackColor = System.Drawing.Color.White
        Panel1256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1256.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1256.Location = New System.Drawing.Point(196, 14)
        Panel1256.Name = "Panel1256"
        Panel1256.Size = New System.Drawing.Size(15, 15)
        Panel1256.TabIndex = 31
        '
        'Panel1257
        '
        Panel1257.BackColor = System.Drawing.Color.White
        Panel1257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1257.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1257.Location = New System.Drawing.Point(182, 14)
        Panel1257.Name = "Panel1257"
        Panel1257.Size = New System.Drawing.Size(15, 15)
        Panel1257.TabIndex = 36
        '
        'Panel1258
        '
        Panel1258.BackColor = System.Drawing.Color.White
        Panel1258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1258.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1258.Location = New System.Drawing.Point(168, 14)
        Panel1258.Name = "Panel1258"
        Panel1258.Size = New System.Drawing.Size(15, 15)
        Panel1258.TabIndex = 30
        '
        'Panel1259
        '
        Panel1259.BackColor = System.Drawing.Color.White
        Panel1259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1259.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1259.Location = New System.Drawing.Point(154, 14)
        Panel1259.Name = "Panel1259"
        Panel1259.Size = New System.Drawing.Size(15, 15)
        Panel1259.TabIndex = 29
        '
        'Panel1260
        '
        Panel1260.BackColor = System.Drawing.Color.White
        Panel1260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1260.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1260.Location = New System.Drawing.Point(140, 14)
        Panel1260.Name = "Panel1260"
        Panel1260.Size = New System.Drawing.Size(15, 15)
        Panel1260.TabIndex = 28
        '
        'Panel1261
        '
        Panel1261.BackColor = System.Drawing.Color.White
        Panel1261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1261.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1261.Location = New System.Drawing.Point(126, 14)
        Panel1261.Name = "Panel1261"
        Panel1261.Size = New System.Drawing.Size(15, 15)
        Panel1261.TabIndex = 35
        '
        'Panel1262
        '
        Panel1262.BackColor = System.Drawing.Color.White
        Panel1262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1262.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1262.Location = New System.Drawing.Point(112, 14)
        Panel1262.Name = "Panel1262"
        Panel1262.Size = New System.Drawing.Size(15, 15)
        Panel1262.TabIndex = 27
        '
        'Panel1263
        '
        Panel1263.BackColor = System.Drawing.Color.White
        Panel1263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1263.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1263.Location = New System.Drawing.Point(98, 14)
        Panel1263.Name = "Panel1263"
        Panel1263.Size = New System.Drawing.Size(15, 15)
        Panel1263.TabIndex = 26
        '
        'Panel1264
        '
        Panel1264.BackColor = System.Drawing.Color.White
        Panel1264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1264.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1264.Location = New System.Drawing.Point(84, 14)
        Panel1264.Name = "Panel1264"
        Panel1264.Size = New System.Drawing.Size(15, 15)
        Panel1264.TabIndex = 25
        '
        'Panel1265
        '
        Panel1265.BackColor = System.Drawing.Color.White
        Panel1265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1265.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1265.Location = New System.Drawing.Point(70, 14)
        Panel1265.Name = "Panel1265"
        Panel1265.Size = New System.Drawing.Size(15, 15)
        Panel1265.TabIndex = 32
        '
        'Panel1266
        '
        Panel1266.BackColor = System.Drawing.Color.White
        Panel1266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1266.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1266.Location = New System.Drawing.Point(56, 14)
        Panel1266.Name = "Panel1266"
        Panel1266.Size = New System.Drawing.Size(15, 15)
        Panel1266.TabIndex = 24
        '
        'Panel1267
        '
        Panel1267.BackColor = System.Drawing.Color.White
        Panel1267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1267.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1267.Location = New System.Drawing.Point(42, 14)
        Panel1267.Name = "Panel1267"
        Panel1267.Size = New System.Drawing.Size(15, 15)
        Panel1267.TabIndex = 23
        '
        'Panel1268
        '
        Panel1268.BackColor = System.Drawing.Color.White
        Panel1268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1268.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1268.Location = New System.Drawing.Point(28, 14)
        Panel1268.Name = "Panel1268"
        Panel1268.Size = New System.Drawing.Size(15, 15)
        Panel1268.TabIndex = 22
        '
        'Panel1269
        '
        Panel1269.BackColor = System.Drawing.Color.White
        Panel1269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1269.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1269.Location = New System.Drawing.Point(14, 14)
        Panel1269.Name = "Panel1269"
        Panel1269.Size = New System.Drawing.Size(15, 15)
        Panel1269.TabIndex = 21
        '
        'Panel1270
        '
        Panel1270.BackColor = System.Drawing.Color.White
        Panel1270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1270.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1270.Location = New System.Drawing.Point(0, 14)
        Panel1270.Name = "Panel1270"
        Panel1270.Size = New System.Drawing.Size(15, 15)
        Panel1270.TabIndex = 20
        '
        'Panel1271
        '
        Panel1271.BackColor = System.Drawing.Color.White
        Panel1271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1271.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1271.Location = New System.Drawing.Point(406, 0)
        Panel1271.Name = "Panel1271"
        Panel1271.Size = New System.Drawing.Size(15, 15)
        Panel1271.TabIndex = 19
        '
        'Panel1272
        '
        Panel1272.BackColor = System.Drawing.Color.White
        Panel1272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1272.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1272.Location = New System.Drawing.Point(392, 0)
        Panel1272.Name = "Panel1272"
        Panel1272.Size = New System.Drawing.Size(15, 15)
        Panel1272.TabIndex = 18
        '
        'Panel1273
        '
        Panel1273.BackColor = System.Drawing.Color.White
        Panel1273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1273.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1273.Location = New System.Drawing.Point(378, 0)
        Panel1273.Name = "Panel1273"
        Panel1273.Size = New System.Drawing.Size(15, 15)
        Panel1273.TabIndex = 17
        '
        'Panel1274
        '
        Panel1274.BackColor = System.Drawing.Color.White
        Panel1274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1274.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1274.Location = New System.Drawing.Point(364, 0)
        Panel1274.Name = "Panel1274"
        Panel1274.Size = New System.Drawing.Size(15, 15)
        Panel1274.TabIndex = 16
        '
        'Panel1275
        '
        Panel1275.BackColor = System.Drawing.Color.White
        Panel1275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1275.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1275.Location = New System.Drawing.Point(350, 0)
        Panel1275.Name = "Panel1275"
        Panel1275.Size = New System.Drawing.Size(15, 15)
        Panel1275.TabIndex = 15
        '
        'Panel1276
        '
        Panel1276.BackColor = System.Drawing.Color.White
        Panel1276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1276.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1276.Location = New System.Drawing.Point(336, 0)
        Panel1276.Name = "Panel1276"
        Panel1276.Size = New System.Drawing.Size(15, 15)
        Panel1276.TabIndex = 14
        '
        'Panel1277
        '
        Panel1277.BackColor = System.Drawing.Color.White
        Panel1277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1277.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1277.Location = New System.Drawing.Point(322, 0)
        Panel1277.Name = "Panel1277"
        Panel1277.Size = New System.Drawing.Size(15, 15)
        Panel1277.TabIndex = 13
        '
        'Panel1278
        '
        Panel1278.BackColor = System.Drawing.Color.White
        Panel1278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1278.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1278.Location = New System.Drawing.Point(308, 0)
        Panel1278.Name = "Panel1278"
        Panel1278.Size = New System.Drawing.Size(15, 15)
        Panel1278.TabIndex = 12
        '
        'Panel1279
        '
        Panel1279.BackColor = System.Drawing.Color.White
        Panel1279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1279.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1279.Location = New System.Drawing.Point(294, 0)
        Panel1279.Name = "Panel1279"
        Panel1279.Size = New System.Drawing.Size(15, 15)
        Panel1279.TabIndex = 11
        '
        'Panel1280
        '
        Panel1280.BackColor = System.Drawing.Color.White
        Panel1280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1280.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1280.Location = New System.Drawing.Point(280, 0)
        Panel1280.Name = "Panel1280"
        Panel1280.Size = New System.Drawing.Size(15, 15)
        Panel1280.TabIndex = 10
        '
        'Panel1281
        '
        Panel1281.BackColor = System.Drawing.Color.White
        Panel1281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1281.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1281.Location = New System.Drawing.Point(266, 0)
        Panel1281.Name = "Panel1281"
        Panel1281.Size = New System.Drawing.Size(15, 15)
        Panel1281.TabIndex = 9
        '
        'Panel1282
        '
        Panel1282.BackColor = System.Drawing.Color.White
        Panel1282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1282.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1282.Location = New System.Drawing.Point(252, 0)
        Panel1282.Name = "Panel1282"
        Panel1282.Size = New System.Drawing.Size(15, 15)
        Panel1282.TabIndex = 8
        '
        'Panel1283
        '
        Panel1283.BackColor = System.Drawing.Color.White
        Panel1283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1283.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1283.Location = New System.Drawing.Point(238, 0)
        Panel1283.Name = "Panel1283"
        Panel1283.Size = New System.Drawing.Size(15, 15)
        Panel1283.TabIndex = 7
        '
        'Panel1284
        '
        Panel1284.BackColor = System.Drawing.Color.White
        Panel1284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1284.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1284.Location = New System.Drawing.Point(224, 0)
        Panel1284.Name = "Panel1284"
        Panel1284.Size = New System.Drawing.Size(15, 15)
        Panel1284.TabIndex = 4
        '
        'Panel1285
        '
        Panel1285.BackColor = System.Drawing.Color.White
        Panel1285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1285.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1285.Location = New System.Drawing.Point(210, 0)
        Panel1285.Name = "Panel1285"
        Panel1285.Size = New System.Drawing.Size(15, 15)
        Panel1285.TabIndex = 4
        '
        'Panel1286
        '
        Panel1286.BackColor = System.Drawing.Color.White
        Panel1286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1286.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1286.Location = New System.Drawing.Point(196, 0)
        Panel1286.Name = "Panel1286"
        Panel1286.Size = New System.Drawing.Size(15, 15)
        Panel1286.TabIndex = 3
        '
        'Panel1287
        '
        Panel1287.BackColor = System.Drawing.Color.White
        Panel1287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1287.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1287.Location = New System.Drawing.Point(182, 0)
        Panel1287.Name = "Panel1287"
        Panel1287.Size = New System.Drawing.Size(15, 15)
        Panel1287.TabIndex = 6
        '
        'Panel1288
        '
        Panel1288.BackColor = System.Drawing.Color.White
        Panel1288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1288.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1288.Location = New System.Drawing.Point(168, 0)
        Panel1288.Name = "Panel1288"
        Panel1288.Size = New System.Drawing.Size(15, 15)
        Panel1288.TabIndex = 3
        '
        'Panel1289
        '
        Panel1289.BackColor = System.Drawing.Color.White
        Panel1289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1289.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1289.Location = New System.Drawing.Point(154, 0)
        Panel1289.Name = "Panel1289"
        Panel1289.Size = New System.Drawing.Size(15, 15)
        Panel1289.TabIndex = 3
        '
        'Panel1290
        '
        Panel1290.BackColor = System.Drawing.Color.White
        Panel1290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1290.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1290.Location = New System.Drawing.Point(140, 0)
        Panel1290.Name = "Panel1290"
        Panel1290.Size = New System.Drawing.Size(15, 15)
        Panel1290.TabIndex = 3
        '
        'Panel1291
        '
        Panel1291.BackColor = System.Drawing.Color.White
        Panel1291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1291.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1291.Location = New System.Drawing.Point(126, 0)
        Panel1291.Name = "Panel1291"
        Panel1291.Size = New System.Drawing.Size(15, 15)
        Panel1291.TabIndex = 5
        '
        'Panel1292
        '
        Panel1292.BackColor = System.Drawing.Color.White
        Panel1292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1292.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1292.Location = New System.Drawing.Point(112, 0)
        Panel1292.Name = "Panel1292"
        Panel1292.Size = New System.Drawing.Size(15, 15)
        Panel1292.TabIndex = 3
        '
        'Panel1293
        '
        Panel1293.BackColor = System.Drawing.Color.White
        Panel1293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1293.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1293.Location = New System.Drawing.Point(98, 0)
        Panel1293.Name = "Panel1293"
        Panel1293.Size = New System.Drawing.Size(15, 15)
        Panel1293.TabIndex = 3
        '
        'Panel1294
        '
        Panel1294.BackColor = System.Drawing.Color.White
        Panel1294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1294.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1294.Location = New System.Drawing.Point(84, 0)
        Panel1294.Name = "Panel1294"
        Panel1294.Size = New System.Drawing.Size(15, 15)
        Panel1294.TabIndex = 3
        '
        'Panel1295
        '
        Panel1295.BackColor = System.Drawing.Color.White
        Panel1295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1295.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1295.Location = New System.Drawing.Point(70, 0)
        Panel1295.Name = "Panel1295"
        Panel1295.Size = New System.Drawing.Size(15, 15)
        Panel1295.TabIndex = 4
        '
        'Panel1296
        '
        Panel1296.BackColor = System.Drawing.Color.White
        Panel1296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1296.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1296.Location = New System.Drawing.Point(56, 0)
        Panel1296.Name = "Panel1296"
        Panel1296.Size = New System.Drawing.Size(15, 15)
        Panel1296.TabIndex = 3
        '
        'Panel1297
        '
        Panel1297.BackColor = System.Drawing.Color.White
        Panel1297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1297.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1297.Location = New System.Drawing.Point(42, 0)
        Panel1297.Name = "Panel1297"
        Panel1297.Size = New System.Drawing.Size(15, 15)
        Panel1297.TabIndex = 2
        '
        'Panel1298
        '
        Panel1298.BackColor = System.Drawing.Color.White
        Panel1298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1298.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1298.Location = New System.Drawing.Point(28, 0)
        Panel1298.Name = "Panel1298"
        Panel1298.Size = New System.Drawing.Size(15, 15)
        Panel1298.TabIndex = 2
        '
        'Panel1299
        '
        Panel1299.BackColor = System.Drawing.Color.White
        Panel1299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1299.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1299.Location = New System.Drawing.Point(14, 0)
        Panel1299.Name = "Panel1299"
        Panel1299.Size = New System.Drawing.Size(15, 15)
        Panel1299.TabIndex = 1
        '
        'Panel1300
        '
        Panel1300.BackColor = System.Drawing.Color.White
        Panel1300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1300.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1300.Location = New System.Drawing.Point(0, 0)
        Panel1300.Name = "Panel1300"
        Panel1300.Size = New System.Drawing.Size(15, 15)
        Panel1300.TabIndex = 0
        '
        'PictureBox23
        '
        PictureBox23.BackColor = System.Drawing.Color.Transparent
        PictureBox23.BackgroundImage = Global.Pixel_Art_9.My.Resources.Resources.AboutButton1
        PictureBox23.Location = New System.Drawing.Point(291, 9)
        PictureBox23.Name = "PictureBox23"
        PictureBox23.Size = New System.Drawing.Size(32, 32)
        PictureBox23.TabIndex = 10
        PictureBox23.TabStop = False
        ToolTip1.SetToolTip(PictureBox23, "About")
        '
        'PictureBox22
        '
        PictureBox22.BackColor = System.Drawing.Color.Transparent
        PictureBox22.BackgroundImage = Global.Pixel_Art_9.My.Resources.Resources.HelpButton1
        PictureBox22.Location = New System.Drawing.Point(253, 9)
        PictureBox22.Name = "PictureBox22"
        PictureBox22.Size = New System.Drawing.Size(32, 32)
        PictureBox22.TabIndex = 11
        PictureBox22.TabStop = False
        ToolTip1.SetToolTip(PictureBox22, "Help")
        '
        'PictureBox24
        '
        PictureBox24.BackColor = System.Drawing.Color.Transparent
        PictureBox24.BackgroundImage = Global.Pixel_Art_9.My.Resources.Resources.ThemeButton1
        PictureBox24.Location = New System.Drawing.Point(215, 9)
        PictureBox24.Name = "PictureBox24"
        PictureBox24.Size = New System.Drawing.Size(32, 32)
        PictureBox24.TabIndex = 9
        PictureBox24.TabStop = False
        ToolTip1.SetToolTip(PictureBox24, "Change Theme")
        '
        'PictureBox21
        '
        PictureBox21.BackColor = System.Drawing.Color.Transparent
        PictureBox21.BackgroundImage = Global.Pixel_Art_9.My.Resources.Resources.UploadButton1
        PictureBox21.Location = New System.Drawing.Point(169, 9)
        PictureBox21.Name = "PictureBox21"
        PictureBox21.Size = New System.Drawing.Size(32, 32)
        PictureBox21.TabIndex = 8
        PictureBox21.TabStop = False
        ToolTip1.SetToolTip(PictureBox21, "Upload As Image (Ctrl+Shift+U)")
        '
        'PictureBox20
        '
        PictureBox20.BackColor = System.Drawing.Color.Transparent
        PictureBox20.BackgroundImage = Global.Pixel_Art_9.My.Resources.Resources.ImageButton1
        PictureBox20.Location = New System.Drawing.Point(131, 9)
        PictureBox20.Name = "PictureBox20"
        PictureBox20.Size = New System.Drawing.Size(32, 32)
        PictureBox20.TabIndex = 7
        PictureBox20.TabStop = False
        ToolTip1.SetToolTip(PictureBox20, "Save As Image (Ctrl+Shift+S)")
        '
        'PictureBox19
        '
        PictureBox19.BackColor = System.Drawing.Color.Transparent
        PictureBox19.BackgroundImage = Global.Pixel_Art_9.My.Resources.Resources.SaveButton1
        PictureBox19.Location = New System.Drawing.Point(85, 9)
        PictureBox19.Name = "PictureBox19"
        PictureBox19.Size = New System.Drawing.Size(32, 32)
        PictureBox19.TabIndex = 6
        PictureBox19.TabStop = False
        ToolTip1.SetToolTip(PictureBox19, "Save As Project (Ctrl+S)")
        '
        'PictureBox17
        '
        PictureBox17.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
