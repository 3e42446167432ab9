Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'GridPanel900
        '
        Me.GridPanel900.Controls.Add(Me.Panel1079)
        Me.GridPanel900.Controls.Add(Me.Panel1080)
        Me.GridPanel900.Controls.Add(Me.Panel1081)
        Me.GridPanel900.Controls.Add(Me.Panel1082)
        Me.GridPanel900.Controls.Add(Me.Panel1083)
        Me.GridPanel900.Controls.Add(Me.Panel1084)
        Me.GridPanel900.Controls.Add(Me.Panel1085)
        Me.GridPanel900.Controls.Add(Me.Panel1086)
        Me.GridPanel900.Controls.Add(Me.Panel1087)
        Me.GridPanel900.Controls.Add(Me.Panel1088)
        Me.GridPanel900.Controls.Add(Me.Panel1089)
        Me.GridPanel900.Controls.Add(Me.Panel1090)
        Me.GridPanel900.Controls.Add(Me.Panel1091)
        Me.GridPanel900.Controls.Add(Me.Panel1092)
        Me.GridPanel900.Controls.Add(Me.Panel1093)
        Me.GridPanel900.Controls.Add(Me.Panel1094)
        Me.GridPanel900.Controls.Add(Me.Panel1095)
        Me.GridPanel900.Controls.Add(Me.Panel1096)
        Me.GridPanel900.Controls.Add(Me.Panel1097)
        Me.GridPanel900.Controls.Add(Me.Panel1098)
        Me.GridPanel900.Controls.Add(Me.Panel1099)
        Me.GridPanel900.Controls.Add(Me.Panel1100)
        Me.GridPanel900.Controls.Add(Me.Panel1101)
        Me.GridPanel900.Controls.Add(Me.Panel1102)
        Me.GridPanel900.Controls.Add(Me.Panel1103)
        Me.GridPanel900.Controls.Add(Me.Panel1104)
        Me.GridPanel900.Controls.Add(Me.Panel1105)
        Me.GridPanel900.Controls.Add(Me.Panel1106)
        Me.GridPanel900.Controls.Add(Me.Panel1107)
        Me.GridPanel900.Controls.Add(Me.Panel1108)
        Me.GridPanel900.Controls.Add(Me.Panel1109)
        Me.GridPanel900.Controls.Add(Me.Panel1110)
        Me.GridPanel900.Controls.Add(Me.Panel1111)
        Me.GridPanel900.Controls.Add(Me.Panel1112)
        Me.GridPanel900.Controls.Add(Me.Panel1113)
        Me.GridPanel900.Controls.Add(Me.Panel1114)
        Me.GridPanel900.Controls.Add(Me.Panel1115)
        Me.GridPanel900.Controls.Add(Me.Panel1116)
        Me.GridPanel900.Controls.Add(Me.Panel1117)
        Me.GridPanel900.Controls.Add(Me.Panel1118)
        Me.GridPanel900.Controls.Add(Me.Panel1119)
        Me.GridPanel900.Controls.Add(Me.Panel1120)
        Me.GridPanel900.Controls.Add(Me.Panel1121)
        Me.GridPanel900.Controls.Add(Me.Panel1122)
        Me.GridPanel900.Controls.Add(Me.Panel1123)
        Me.GridPanel900.Controls.Add(Me.Panel1124)
        Me.GridPanel900.Controls.Add(Me.Panel1125)
        Me.GridPanel900.Controls.Add(Me.Panel1126)
        Me.GridPanel900.Controls.Add(Me.Panel1127)
        Me.GridPanel900.Controls.Add(Me.Panel1128)
        Me.GridPanel900.Controls.Add(Me.Panel1129)
        Me.GridPanel900.Controls.Add(Me.Panel1130)
        Me.GridPanel900.Controls.Add(Me.Panel1131)
        Me.GridPanel900.Controls.Add(Me.Panel1132)
        Me.GridPanel900.Controls.Add(Me.Panel1133)
        Me.GridPanel900.Controls.Add(Me.Panel1134)
        Me.GridPanel900.Controls.Add(Me.Panel1135)
        Me.GridPanel900.Controls.Add(Me.Panel1136)
        Me.GridPanel900.Controls.Add(Me.Panel1137)
        Me.GridPanel900.Controls.Add(Me.Panel1138)
        Me.GridPanel900.Controls.Add(Me.Panel1139)
        Me.GridPanel900.Controls.Add(Me.Panel1140)
        Me.GridPanel900.Controls.Add(Me.Panel1141)
        Me.GridPanel900.Controls.Add(Me.Panel1142)
        Me.GridPanel900.Controls.Add(Me.Panel1143)
        Me.GridPanel900.Controls.Add(Me.Panel1144)
        Me.GridPanel900.Controls.Add(Me.Panel1145)
        Me.GridPanel900.Controls.Add(Me.Panel1146)
        Me.GridPanel900.Controls.Add(Me.Panel1147)
        Me.GridPanel900.Controls.Add(Me.Panel1148)
        Me.GridPanel900.Controls.Add(Me.Panel1149)
        Me.GridPanel900.Controls.Add(Me.Panel1150)
        Me.GridPanel900.Controls.Add(Me.Panel1151)
        Me.GridPanel900.Controls.Add(Me.Panel1152)
        Me.GridPanel900.Controls.Add(Me.Panel1153)
        Me.GridPanel900.Controls.Add(Me.Panel1154)
        Me.GridPanel900.Controls.Add(Me.Panel1155)
        Me.GridPanel900.Controls.Add(Me.Panel1156)
        Me.GridPanel900.Controls.Add(Me.Panel1157)
        Me.GridPanel900.Controls.Add(Me.Panel1158)
        Me.GridPanel900.Controls.Add(Me.Panel1159)
        Me.GridPanel900.Controls.Add(Me.Panel1160)
        Me.GridPanel900.Controls.Add(Me.Panel1161)
        Me.GridPanel900.Controls.Add(Me.Panel1162)
        Me.GridPanel900.Controls.Add(Me.Panel1163)
        Me.GridPanel900.Controls.Add(Me.Panel1164)
        Me.GridPanel900.Controls.Add(Me.Panel1165)
        Me.GridPanel900.Controls.Add(Me.Panel1166)
        Me.GridPanel900.Controls.Add(Me.Panel1167)
        Me.GridPanel900.Controls.Add(Me.Panel1168)
        Me.GridPanel900.Controls.Add(Me.Panel1169)
        Me.GridPanel900.Controls.Add(Me.Panel1170)
        Me.GridPanel900.Controls.Add(Me.Panel1171)
        Me.GridPanel900.Controls.Add(Me.Panel1172)
        Me.GridPanel900.Controls.Add(Me.Panel1173)
        Me.GridPanel900.Controls.Add(Me.Panel1174)
        Me.GridPanel900.Controls.Add(Me.Panel1175)
        Me.GridPanel900.Controls.Add(Me.Panel1176)
        Me.GridPanel900.Controls.Add(Me.Panel1177)
        Me.GridPanel900.Controls.Add(Me.Panel1178)
        Me.GridPanel900.Controls.Add(Me.Panel1179)
        Me.GridPanel900.Controls.Add(Me.Panel1180)
        Me.GridPanel900.Controls.Add(Me.Panel1181)
        Me.GridPanel900.Controls.Add(Me.Panel1182)
        Me.GridPanel900.Controls.Add(Me.Panel1183)
        Me.GridPanel900.Controls.Add(Me.Panel1184)
        Me.GridPanel900.Controls.Add(Me.Panel1185)
        Me.GridPanel900.Controls.Add(Me.Panel1186)
        Me.GridPanel900.Controls.Add(Me.Panel1187)
        Me.GridPanel900.Controls.Add(Me.Panel1188)
        Me.GridPanel900.Controls.Add(Me.Panel1189)
        Me.GridPanel900.Controls.Add(Me.Panel1190)
        Me.GridPanel900.Controls.Add(Me.Panel1191)
        Me.GridPanel900.Controls.Add(Me.Panel1192)
        Me.GridPanel900.Controls.Add(Me.Panel1193)
        Me.GridPanel900.Controls.Add(Me.Panel1194)
        Me.GridPanel900.Controls.Add(Me.Panel1195)
        Me.GridPanel900.Controls.Add(Me.Panel1196)
        Me.GridPanel900.Controls.Add(Me.Panel1197)
        Me.GridPanel900.Controls.Add(Me.Panel1198)
        Me.GridPanel900.Controls.Add(Me.Panel1199)
        Me.GridPanel900.Controls.Add(Me.Panel1200)
        Me.GridPanel900.Controls.Add(Me.Panel1201)
        Me.GridPanel900.Controls.Add(Me.Panel1202)
        Me.GridPanel900.Controls.Add(Me.Panel1203)
        Me.GridPanel900.Controls.Add(Me.Panel1204)
        Me.GridPanel900.Controls.Add(Me.Panel1205)
        Me.GridPanel900.Controls.Add(Me.Panel1206)
        Me.GridPanel900.Controls.Add(Me.Panel1207)
        Me.GridPanel900.Controls.Add(Me.Panel1208)
        Me.GridPanel900.Controls.Add(Me.Panel1209)
        Me.GridPanel900.Controls.Add(Me.Panel1210)
        Me.GridPanel900.Controls.Add(Me.Panel1211)
        Me.GridPanel900.Controls.Add(Me.Panel1212)
        Me.GridPanel900.Controls.Add(Me.Panel1213)
        Me.GridPanel900.Controls.Add(Me.Panel1214)
        Me.GridPanel900.Controls.Add(Me.Panel1215)
        Me.GridPanel900.Controls.Add(Me.Panel1216)
        Me.GridPanel900.Controls.Add(Me.Panel1217)
        Me.GridPanel900.Controls.Add(Me.Panel1218)
        Me.GridPanel900.Controls.Add(Me.Panel1219)
        Me.GridPanel900.Controls.Add(Me.Panel1220)
        Me.GridPanel900.Controls.Add(Me.Panel1221)
        Me.GridPanel900.Controls.Add(Me.Panel1222)
        Me.GridPanel900.Controls.Add(Me.Panel1223)
        Me.GridPanel900.Controls.Add(Me.Panel1224)
        Me.GridPanel900.Controls.Add(Me.Panel1225)
        Me.GridPanel900.Controls.Add(Me.Panel1226)
        Me.GridPanel900.Controls.Add(Me.Panel1227)
        Me.GridPanel900.Controls.Add(Me.Panel1228)
        Me.GridPanel900.Controls.Add(Me.Panel1229)
        Me.GridPanel900.Controls.Add(Me.Panel1230)
        Me.GridPanel900.Controls.Add(Me.Panel1231)
        Me.GridPanel900.Controls.Add(Me.Panel1232)
        Me.GridPanel900.Controls.Add(Me.Panel1233)
        Me.GridPanel900.Controls.Add(Me.Panel1234)
        Me.GridPanel900.Controls.Add(Me.Panel1235)
        Me.GridPanel900.Controls.Add(Me.Panel1236)
        Me.GridPanel900.Controls.Add(Me.Panel1237)
        Me.GridPanel900.Controls.Add(Me.Panel1238)
        Me.GridPanel900.Controls.Add(Me.Panel1239)
        Me.GridPanel900.Controls.Add(Me.Panel1240)
        Me.GridPanel900.Controls.Add(Me.Panel1241)
        Me.GridPanel900.Controls.Add(Me.Panel1242)
        Me.GridPanel900.Controls.Add(Me.Panel1243)
        Me.GridPanel900.Controls.Add(Me.Panel1244)
        Me.GridPanel900.Controls.Add(Me.Panel1245)
        Me.GridPanel900.Controls.Add(Me.Panel1246)
        Me.GridPanel900.Controls.Add(Me.Panel1247)
        Me.GridPanel900.Controls.Add(Me.Panel1248)
        Me.GridPanel900.Controls.Add(Me.Panel1249)
        Me.GridPanel900.Controls.Add(Me.Panel1250)
        Me.GridPanel900.Controls.Add(Me.Panel1251)
        Me.GridPanel900.Controls.Add(Me.Panel1252)
        Me.GridPanel900.Controls.Add(Me.Panel1253)
        Me.GridPanel900.Controls.Add(Me.Panel1254)
        Me.GridPanel900.Controls.Add(Me.Panel1255)
        Me.GridPanel900.Controls.Add(Me.Panel1256)
        Me.GridPanel900.Controls.Add(Me.Panel1257)
        Me.GridPanel900.Controls.Add(Me.Panel1258)
        Me.GridPanel900.Controls.Add(Me.Panel1259)
        Me.GridPanel900.Controls.Add(Me.Panel1260)
        Me.GridPanel900.Controls.Add(Me.Panel1261)
        Me.GridPanel900.Controls.Add(Me.Panel1262)
        Me.GridPanel900.Controls.Add(Me.Panel1263)
        Me.GridPanel900.Controls.Add(Me.Panel1264)
        Me.GridPanel900.Controls.Add(Me.Panel1265)
        Me.GridPanel900.Controls.Add(Me.Panel1266)
        Me.GridPanel900.Controls.Add(Me.Panel1267)
        Me.GridPanel900.Controls.Add(Me.Panel1268)
        Me.GridPanel900.Controls.Add(Me.Panel1269)
        Me.GridPanel900.Controls.Add(Me.Panel1270)
        Me.GridPanel900.Controls.Add(Me.Panel1271)
        Me.GridPanel900.Controls.Add(Me.Panel1272)
        Me.GridPanel900.Controls.Add(Me.Panel1273)
        Me.GridPanel900.Controls.Add(Me.Panel1274)
        Me.GridPanel900.Controls.Add(Me.Panel1275)
        Me.GridPanel900.Controls.Add(Me.Panel1276)
        Me.GridPanel900.Controls.Add(Me.Panel1277)
        Me.GridPanel900.Controls.Add(Me.Panel1278)
        Me.GridPanel900.Controls.Add(Me.Panel1279)
        Me.GridPanel900.Controls.Add(Me.Panel1280)
        Me.GridPanel900.Controls.Add(Me.Panel1281)
        Me.GridPanel900.Controls.Add(Me.Panel1282)
        Me.GridPanel900.Controls.Add(Me.Panel1283)
        Me.GridPanel900.Controls.Add(Me.Panel1284)
        Me.GridPanel900.Controls.Add(Me.Panel1285)
        Me.GridPanel900.Controls.Add(Me.Panel1286)
        Me.GridPanel900.Controls.Add(Me.Panel1287)
        Me.GridPanel900.Controls.Add(Me.Panel1288)
        Me.GridPanel900.Controls.Add(Me.Panel1289)
        Me.GridPanel900.Controls.Add(Me.Panel1290)
        Me.GridPanel900.Controls.Add(Me.Panel1291)
        Me.GridPanel900.Controls.Add(Me.Panel1292)
        Me.GridPanel900.Controls.Add(Me.Panel1293)
        Me.GridPanel900.Controls.Add(Me.Panel1294)
        Me.GridPanel900.Controls.Add(Me.Panel1295)
        Me.GridPanel900.Controls.Add(Me.Panel1296)
        Me.GridPanel900.Controls.Add(Me.Panel1297)
        Me.GridPanel900.Controls.Add(Me.Panel1298)
        Me.GridPanel900.Controls.Add(Me.Panel1299)
        Me.GridPanel900.Controls.Add(Me.Panel1300)
        Me.GridPanel900.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridPanel900.Location = New System.Drawing.Point(-48, -48)
        Me.GridPanel900.Name = "GridPanel900"
        Me.GridPanel900.Size = New System.Drawing.Size(421, 421)
        Me.GridPanel900.TabIndex = 2665
        Me.GridPanel900.Visible = False
        '
        'Panel871
        '
        Me.Panel871.BackColor = System.Drawing.Color.White
        Me.Panel871.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel871.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel871.Location = New System.Drawing.Point(406, 406)
        Me.Panel871.Name = "Panel871"
        Me.Panel871.Size = New System.Drawing.Size(15, 15)
        Me.Panel871.TabIndex = 799
        '
        'Panel872
        '
        Me.Panel872.BackColor = System.Drawing.Color.White
        Me.Panel872.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel872.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel872.Location = New System.Drawing.Point(392, 406)
        Me.Panel872.Name = "Panel872"
        Me.Panel872.Size = New System.Drawing.Size(15, 15)
        Me.Panel872.TabIndex = 798
        '
        'Panel873
        '
        Me.Panel873.BackColor = System.Drawing.Color.White
        Me.Panel873.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel873.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel873.Location = New System.Drawing.Point(378, 406)
        Me.Panel873.Name = "Panel873"
        Me.Panel873.Size = New System.Drawing.Size(15, 15)
        Me.Panel873.TabIndex = 797
        '
        'Panel874
        '
        Me.Panel874.BackColor = System.Drawing.Color.White
        Me.Panel874.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel874.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel874.Location = New System.Drawing.Point(364, 406)
        Me.Panel874.Name = "Panel874"
        Me.Panel874.Size = New System.Drawing.Size(15, 15)
        Me.Panel874.TabIndex = 796
        '
        'Panel875
        '
        Me.Panel875.BackColor = System.Drawing.Color.White
        Me.Panel875.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel875.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel875.Location = New System.Drawing.Point(350, 406)
        Me.Panel875.Name = "Panel875"
        Me.Panel875.Size = New System.Drawing.Size(15, 15)
        Me.Panel875.TabIndex = 795
        '
        'Panel876
        '
        Me.Panel876.BackColor = System.Drawing.Color.White
        Me.Panel876.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel876.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel876.Location = New System.Drawing.Point(336, 406)
        Me.Panel876.Name = "Panel876"
        Me.Panel876.Size = New System.Drawing.Size(15, 15)
        Me.Panel876.TabIndex = 794
        '
        'Panel877
        '
        Me.Panel877.BackColor = System.Drawing.Color.White
        Me.Panel877.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel877.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel877.Location = New System.Drawing.Point(322, 406)
        Me.Panel877.Name = "Panel877"
        Me.Panel877.Size = New System.Drawing.Size(15, 15)
        Me.Panel877.TabIndex = 793
        '
        'Panel878
        '
        Me.Panel878.BackColor = System.Drawing.Color.White
        Me.Panel878.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel878.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel878.Location = New System.Drawing.Point(308, 406)
        Me.Panel878.Name = "Panel878"
        Me.Panel878.Size = New System.Drawing.Size(15, 15)
        Me.Panel878.TabIndex = 792
        '
        'Panel879
        '
        Me.Panel879.BackColor = System.Drawing.Color.White
        Me.Panel879.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel879.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel879.Location = New System.Drawing.Point(294, 406)
        Me.Panel879.Name = "Panel879"
        Me.Panel879.Size = New System.Drawing.Size(15, 15)
        Me.Panel879.TabIndex = 791
        '
        'Panel880
        '
        Me.Panel880.BackColor = System.Drawing.Color.White
        Me.Panel880.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel880.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel880.Location = New System.Drawing.Point(280, 406)
        Me.Panel880.Name = "Panel880"
        Me.Panel880.Size = New System.Drawing.Size(15, 15)
        Me.Panel880.TabIndex = 790
        '
        'Panel881
        '
        Me.Panel881.BackColor = System.Drawing.Color.White
        Me.Panel881.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel881.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel881.Location = New System.Drawing.Point(266, 406)
        Me.Panel881.Name = "Panel881"
        Me.Panel881.Size = New System.Drawing.Size(15, 15)
        Me.Panel881.TabIndex = 789
        '
        'Panel882
        '
        Me.Panel882.BackColor = System.Drawing.Color.White
        Me.Panel882.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel882.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel882.Location = New System.Drawing.Point(252, 406)
        Me.Panel882.Name = "Panel882"
        Me.Panel882.Size = New System.Drawing.Size(15, 15)
        Me.Panel882.TabIndex = 788
        '
        'Panel883
        '
        Me.Panel883.BackColor = System.Drawing.Color.White
        Me.Panel883.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel883.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel883.Location = New System.Drawing.Point(238, 406)
        Me.Panel883.Name = "Panel883"
        Me.Panel883.Size = New System.Drawing.Size(15, 15)
        Me.Panel883.TabIndex = 787
        '
        'Panel884
        '
        Me.Panel884.BackColor = System.Drawing.Color.White
        Me.Panel884.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel884.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel884.Location = New System.Drawing.Point(224, 406)
        Me.Panel884.Name = "Panel884"
        Me.Panel884.Size = New System.Drawing.Size(15, 15)
        Me.Panel884.TabIndex = 784
        '
        'Panel885
        '
        Me.Panel885.BackColor = System.Drawing.Color.White
        Me.Panel885.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel885.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel885.Location = New System.Drawing.Point(210, 406)
        Me.Panel885.Name = "Panel885"
        Me.Panel885.Size = New System.Drawing.Size(15, 15)
        Me.Panel885.TabIndex = 783
        '
        'Panel886
        '
        Me.Panel886.BackColor = System.Drawing.Color.White
        Me.Panel886.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel886.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel886.Location = New System.Drawing.Point(196, 406)
        Me.Panel886.Name = "Panel886"
        Me.Panel886.Size = New System.Drawing.Size(15, 15)
        Me.Panel886.TabIndex = 781
        '
        'Panel887
        '
        Me.Panel887.BackColor = System.Drawing.Color.White
        Me.Panel887.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel887.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel887.Location = New System.Drawing.Point(182, 406)
        Me.Panel887.Name = "Panel887"
        Me.Panel887.Size = New System.Drawing.Size(15, 15)
        Me.Panel887.TabIndex = 786
        '
        'Panel888
        '
        Me.Panel888.BackColor = System.Drawing.Color.White
        Me.Panel888.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel888.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel888.Location = New System.Drawing.Point(168, 406)
        Me.Panel888.Name = "Panel888"
        Me.Panel888.Size = New System.Drawing.Size(15, 15)
        Me.Panel888.TabIndex = 780
        '
        'Panel889
        '
        Me.Panel889.BackColor = System.Drawing.Color.White
        Me.Panel889.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel889.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel889.Location = New System.Drawing.Point(154, 406)
        Me.Panel889.Name = "Panel889"
        Me.Panel889.Size = New System.Drawing.Size(15, 15)
        Me.Panel889.TabIndex = 779
        '
        'Panel890
        '
        Me.Panel890.BackColor = System.Drawing.Color.White
        Me.Panel890.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel890.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel890.Location = New System.Drawing.Point(140, 406)
        Me.Panel890.Name = "Panel890"
        Me.Panel890.Size = New System.Drawing.Size(15, 15)
        Me.Panel890.TabIndex = 778
        '
        'Panel891
        '
        Me.Panel891.BackColor = System.Drawing.Color.White
        Me.Panel891.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel891.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel891.Location = New System.Drawing.Point(126, 406)
        Me.Panel891.Name = "Panel891"
        Me.Panel891.Size = New System.Drawing.Size(15, 15)
        Me.Panel891.TabIndex = 785
        '
        'Panel892
        '
        Me.Panel892.BackColor = System.Drawing.Color.White
        Me.Panel892.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel892.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel892.Location = New System.Drawing.Point(112, 406)
        Me.Panel892.Name = "Panel892"
        Me.Panel892.Size = New System.Drawing.Size(15, 15)
        Me.Panel892.TabIndex = 777
        '
        'Panel893
        '
        Me.Panel893.BackColor = System.Drawing.Color.White
        Me.Panel893.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel893.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel893.Location = New System.Drawing.Point(98, 406)
        Me.Panel893.Name = "Panel893"
        Me.Panel893.Size = New System.Drawing.Size(15, 15)
        Me.Panel893.TabIndex = 776
        '
        'Panel894
        '
        Me.Panel894.BackColor = System.Drawing.Color.White
        Me.Panel894.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel894.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel894.Location = New System.Drawing.Point(84, 406)
        Me.Panel894.Name = "Panel894"
        Me.Panel894.Size = New System.Drawing.Size(15, 15)
        Me.Panel894.TabIndex = 775
        '
        'Panel895
        '
        Me.Panel895.BackColor = System.Drawing.Color.White
        Me.Panel895.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel895.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel895.Location = New System.Drawing.Point(70, 406)
        Me.Panel895.Name = "Panel895"
        Me.Panel895.Size = New System.Drawing.Size(15, 15)
        Me.Panel895.TabIndex = 782
        '
        'Panel896
        '
        Me.Panel896.BackColor = System.Drawing.Color.White
        Me.Panel896.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel896.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel896.Location = New System.Drawing.Point(56, 406)
        Me.Panel896.Name = "Panel896"
        Me.Panel896.Size = New System.Drawing.Size(15, 15)
        Me.Panel896.TabIndex = 774
        '
        'Panel897
        '
        Me.Panel897.BackColor = System.Drawing.Color.White
        Me.Panel897.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel897.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel897.Location = New System.Drawing.Point(42, 406)
        Me.Panel897.Name = "Panel897"
        Me.Panel897.Size = New System.Drawing.Size(15, 15)
        Me.Panel897.TabIndex = 773
        '
        'Panel898
        '
        Me.Panel898.BackColor = System.Drawing.Color.White
        Me.Panel898.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel898.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel898.Location = New System.Drawing.Point(28, 406)
        Me.Panel898.Name = "Panel898"
        Me.Panel898.Size = New System.Drawing.Size(15, 15)
        Me.Panel898.TabIndex = 772
        '
        'Panel899
        '
        Me.Panel899.BackColor = System.Drawing.Color.White
        Me.Panel899.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel899.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel899.Location = New System.Drawing.Point(14, 406)
        Me.Panel899.Name = "Panel899"
        Me.Panel899.Size = New System.Drawing.Size(15, 15)
        Me.Panel899.TabIndex = 771
        '
        'Panel900
        '
        Me.Panel900.BackColor = System.Drawing.Color.White
        Me.Panel900.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel900.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel900.Location = New System.Drawing.Point(0, 406)
        Me.Panel900.Name = "Panel900"
        Me.Panel900.Size = New System.Drawing.Size(15, 15)
        Me.Panel900.TabIndex = 770
        '
        'Panel841
        '
        Me.Panel841.BackColor = System.Drawing.Color.White
        Me.Panel841.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel841.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel841.Location = New System.Drawing.Point(406, 392)
        Me.Panel841.Name = "Panel841"
        Me.Panel841.Size = New System.Drawing.Size(15, 15)
        Me.Panel841.TabIndex = 769
        '
        'Panel842
        '
        Me.Panel842.BackColor = System.Drawing.Color.White
        Me.Panel842.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel842.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel842.Location = New System.Drawing.Point(392, 392)
        Me.Panel842.Name = "Panel842"
        Me.Panel842.Size = New System.Drawing.Size(15, 15)
        Me.Panel842.TabIndex = 768
        '
        'Panel843
        '
        Me.Panel843.BackColor = System.Drawing.Color.White
        Me.Panel843.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel843.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel843.Location = New System.Drawing.Point(378, 392)
        Me.Panel843.Name = "Panel843"
        Me.Panel843.Size = New System.Drawing.Size(15, 15)
        Me.Panel843.TabIndex = 767
        '
        'Panel844
        '
        Me.Panel844.BackColor = System.Drawing.Color.White
        Me.Panel844.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel844.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel844.Location = New System.Drawing.Point(364, 392)
        Me.Panel844.Name = "Panel844"
        Me.Panel844.Size = New System.Drawing.Size(15, 15)
        Me.Panel844.TabIndex = 766
        '
        'Panel845
        '
        Me.Panel845.BackColor = System.Drawing.Color.White
        Me.Panel845.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel845.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel845.Location = New System.Drawing.Point(350, 392)
        Me.Panel845.Name = "Panel845"
        Me.Panel845.Size = New System.Drawing.Size(15, 15)
        Me.Panel845.TabIndex = 765
        '
        'Panel846
        '
        Me.Panel846.BackColor = System.Drawing.Color.White
        Me.Panel846.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel846.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel846.Location = New System.Drawing.Point(336, 392)
        Me.Panel846.Name = "Panel846"
        Me.Panel846.Size = New System.Drawing.Size(15, 15)
        Me.Panel846.TabIndex = 764
        '
        'Panel847
        '
        Me.Panel847.BackColor = System.Drawing.Color.White
        Me.Panel847.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel847.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel847.Location = New System.Drawing.Point(322, 392)
        Me.Panel847.Name = "Panel847"
        Me.Panel847.Size = New System.Drawing.Size(15, 15)
        Me.Panel847.TabIndex = 763
        '
        'Panel848
        '
        Me.Panel848.BackColor = System.Drawing.Color.White
        Me.Panel848.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel848.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel848.Location = New System.Drawing.Point(308, 392)
        Me.Panel848.Name = "Panel848"
        Me.Panel848.Size = New System.Drawing.Size(15, 15)
        Me.Panel848.TabIndex = 762
        '
        'Panel849
        '
        Me.Panel849.BackColor = System.Drawing.Color.White
        Me.Panel849.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel849.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel849.Location = New System.Drawing.Point(294, 392)
        Me.Panel849.Name = "Panel849"
        Me.Panel849.Size = New System.Drawing.Size(15, 15)
        Me.Panel849.TabIndex = 761
        '
        'Panel850
        '
        Me.Panel850.BackColor = System.Drawing.Color.White
        Me.Panel850.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel850.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel850.Location = New System.Drawing.Point(280, 392)
        Me.Panel850.Name = "Panel850"
        Me.Panel850.Size = New System.Drawing.Size(15, 15)
        Me.Panel850.TabIndex = 760
        '
        'Panel851
        '
        Me.Panel851.BackColor = System.Drawing.Color.White
        Me.Panel851.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel851.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel851.Location = New System.Drawing.Point(266, 392)
        Me.Panel851.Name = "Panel851"
        Me.Panel851.Size = New System.Drawing.Size(15, 15)
        Me.Panel851.TabIndex = 759
        '
        'Panel852
        '
        Me.Panel852.BackColor = System.Drawing.Color.White
        Me.Panel852.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel852.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel852.Location = New System.Drawing.Point(252, 392)
        Me.Panel852.Name = "Panel852"
        Me.Panel852.Size = New System.Drawing.Size(15, 15)
        Me.Panel852.TabIndex = 758
        '
        'Panel853
        '
        Me.Panel853.BackColor = System.Drawing.Color.White
        Me.Panel853.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel853.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel853.Location = New System.Drawing.Point(238, 392)
        Me.Panel853.Name = "Panel853"
        Me.Panel853.Size = New System.Drawing.Size(15, 15)
        Me.Panel853.TabIndex = 757
        '
        'Panel854
        '
        Me.Panel854.BackColor = System.Drawing.Color.White
        Me.Panel854.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel854.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel854.Location = New System.Drawing.Point(224, 392)
        Me.Panel854.Name = "Panel854"
        Me.Panel854.Size = New System.Drawing.Size(15, 15)
        Me.Panel854.TabIndex = 754
        '
        'Panel855
        '
        Me.Panel855.BackColor = System.Drawing.Color.White
        Me.Panel855.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel855.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel855.Location = New System.Drawing.Point(210, 392)
        Me.Panel855.Name = "Panel855"
        Me.Panel855.Size = New System.Drawing.Size(15, 15)
        Me.Panel855.TabIndex = 753
        '
        'Panel856
        '
        Me.Panel856.BackColor = System.Drawing.Color.White
        Me.Panel856.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel856.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel856.Location = New System.Drawing.Point(196, 392)
        Me.Panel856.Name = "Panel856"
        Me.Panel856.Size = New System.Drawing.Size(15, 15)
        Me.Panel856.TabIndex = 751
        '
        'Panel857
        '
        Me.Panel857.BackColor = System.Drawing.Color.White
        Me.Panel857.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel857.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel857.Location = New System.Drawing.Point(182, 392)
        Me.Panel857.Name = "Panel857"
        Me.Panel857.Size = New System.Drawing.Size(15, 15)
        Me.Panel857.TabIndex = 756
        '
        'Panel858
        '
        Me.Panel858.BackColor = System.Drawing.Color.White
        Me.Panel858.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel858.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel858.Location = New System.Drawing.Point(168, 392)
        Me.Panel858.Name = "Panel858"
        Me.Panel858.Size = New System.Drawing.Size(15, 15)
        Me.Panel858.TabIndex = 750
        '
        'Panel859
        '
        Me.Panel859.BackColor = System.Drawing.Color.White
        Me.Panel859.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel859.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel859.Location = New System.Drawing.Point(154, 392)
        Me.Panel859.Name = "Panel859"
        Me.Panel859.Size = New System.Drawing.Size(15, 15)
        Me.Panel859.TabIndex = 749
        '
        'Panel860
        '
        Me.Panel860.BackColor = System.Drawing.Color.White
        Me.Panel860.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel860.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel860.Location = New System.Drawing.Point(140, 392)
        Me.Panel860.Name = "Panel860"
        Me.Panel860.Size = New System.Drawing.Size(15, 15)
        Me.Panel860.TabIndex = 748
        '
        'Panel861
        '
        Me.Panel861.BackColor = System.Drawing.Color.White
        Me.Panel861.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel861.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel861.Location = New System.Drawing.Point(126, 392)
        Me.Panel861.Name = "Panel861"
        Me.Panel861.Size = New System.Drawing.Size(15, 15)
        Me.Panel861.TabIndex = 755
        '
        'Panel862
        '
        Me.Panel862.BackColor = System.Drawing.Color.White
        Me.Panel862.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel862.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel862.Location = New System.Drawing.Point(112, 392)
        Me.Panel862.Name = "Panel862"
        Me.Panel862.Size = New System.Drawing.Size(15, 15)
        Me.Panel862.TabIndex = 747
        '
        'Panel863
        '
        Me.Panel863.BackColor = System.Drawing.Color.White
        Me.Panel863.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel863.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel863.Location = New System.Drawing.Point(98, 392)
        Me.Panel863.Name = "Panel863"
        Me.Panel863.Size = New System.Drawing.Size(15, 15)
        Me.Panel863.TabIndex = 746
        '
        'Panel864
        '
        Me.Panel864.BackColor = System.Drawing.Color.White
        Me.Panel864.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel864.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel864.Location = New System.Drawing.Point(84, 392)
        Me.Panel864.Name = "Panel864"
        Me.Panel864.Size = New System.Drawing.Size(15, 15)
        Me.Panel864.TabIndex = 745
        '
        'Panel865
        '
        Me.Panel865.BackColor = System.Drawing.Color.White
        Me.Panel865.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel865.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel865.Location = New System.Drawing.Point(70, 392)
        Me.Panel865.Name = "Panel865"
        Me.Panel865.Size = New System.Drawing.Size(15, 15)
        Me.Panel865.TabIndex = 752
        '
        'Panel866
        '
        Me.Panel866.BackColor = System.Drawing.Color.White
        Me.Panel866.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel866.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel866.Location = New System.Drawing.Point(56, 392)
        Me.Panel866.Name = "Panel866"
        Me.Panel866.Size = New System.Drawing.Size(15, 15)
        Me.Panel866.TabIndex = 744
        '
        'Panel867
        '
        Me.Panel867.BackColor = System.Drawing.Color.White
        Me.Panel867.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel867.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel867.Location = New System.Drawing.Point(42, 392)
        Me.Panel867.Name = "Panel867"
        Me.Panel867.Size = New System.Drawing.Size(15, 15)
        Me.Panel867.TabIndex = 743
        '
        'Panel868
        '
        Me.Panel868.BackColor = System.Drawing.Color.White
        Me.Panel868.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel868.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel868.Location = New System.Drawing.Point(28, 392)
        Me.Panel868.Name = "Panel868"
        Me.Panel868.Size = New System.Drawing.Size(15, 15)
        Me.Panel868.TabIndex = 742
        '
        'Panel869
        '
        Me.Panel869.BackColor = System.Drawing.Color.White
        Me.Panel869.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel869.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel869.Location = New System.Drawing.Point(14, 392)
        Me.Panel869.Name = "Panel869"
        Me.Panel869.Size = New System.Drawing.Size(15, 15)
        Me.Panel869.TabIndex = 741
        '
        'Panel870
        '
        Me.Panel870.BackColor = System.Drawing.Color.White
        Me.Panel870.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel870.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel870.Location = New System.Drawing.Point(0, 392)
        Me.Panel870.Name = "Panel870"
        Me.Panel870.Size = New System.Drawing.Size(15, 15)
        Me.Panel870.TabIndex = 740
        '
        'Panel811
        '
        Me.Panel811.BackColor = System.Drawing.Color.White
        Me.Panel811.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel811.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel811.Location = New System.Drawing.Point(406, 378)
        Me.Panel811.Name = "Panel811"
        Me.Panel811.Size = New System.Drawing.Size(15, 15)
        Me.Panel811.TabIndex = 739
        '
        'Panel812
        '
        Me.Panel812.BackColor = System.Drawing.Color.White
        Me.Panel812.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel812.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel812.Location = New System.Drawing.Point(392, 378)
        Me.Panel812.Name = "Panel812"
        Me.Panel812.Size = New System.Drawing.Size(15, 15)
        Me.Panel812.TabIndex = 738
        '
        'Panel813
        '
        Me.Panel813.BackColor = System.Drawing.Color.White
        Me.Panel813.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel813.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel813.Location = New System.Drawing.Point(378, 378)
        Me.Panel813.Name = "Panel813"
        Me.Panel813.Size = New System.Drawing.Size(15, 15)
        Me.Panel813.TabIndex = 737
        '
        'Panel814
        '
        Me.Panel814.BackColor = System.Drawing.Color.White
        Me.Panel814.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel814.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel814.Location = New System.Drawing.Point(364, 378)
        Me.Panel814.Name = "Panel814"
        Me.Panel814.Size = New System.Drawing.Size(15, 15)
        Me.Panel814.TabIndex = 736
        '
        'Panel815
        '
        Me.Panel815.BackColor = System.Drawing.Color.White
        Me.Panel815.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel815.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel815.Location = New System.Drawing.Point(350, 378)
        Me.Panel815.Name = "Panel815"
        Me.Panel815.Size = New System.Drawing.Size(15, 15)
        Me.Panel815.TabIndex = 735
        '
        'Panel816
        '
        Me.Panel816.BackColor = System.Drawing.Color.White
        Me.Panel816.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel816.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel816.Location = New System.Drawing.Point(336, 378)
        Me.Panel816.Name = "Panel816"
        Me.Panel816.Size = New System.Drawing.Size(15, 15)
        Me.Panel816.TabIndex = 734
        '
        'Panel817
        '
        Me.Panel817.BackColor = System.Drawing.Color.White
        Me.Panel817.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel817.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel817.Location = New System.Drawing.Point(322, 378)
        Me.Panel817.Name = "Panel817"
        Me.Panel817.Size = New System.Drawing.Size(15, 15)
        Me.Panel817.TabIndex = 733
        '
        'Panel818
        '
        Me.Panel818.BackColor = System.Drawing.Color.White
        Me.Panel818.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel818.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel818.Location = New System.Drawing.Point(308, 378)
        Me.Panel818.Name = "Panel818"
        Me.Panel818.Size = New System.Drawing.Size(15, 15)
        Me.Panel818.TabIndex = 732
        '
        'Panel819
        '
        Me.Panel819.BackColor = System.Drawing.Color.White
        Me.Panel819.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel819.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel819.Location = New System.Drawing.Point(294, 378)
        Me.Panel819.Name = "Panel819"
        Me.Panel819.Size = New System.Drawing.Size(15, 15)
        Me.Panel819.TabIndex = 731
        '
        'Panel820
        '
        Me.Panel820.BackColor = System.Drawing.Color.White
        Me.Panel820.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel820.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel820.Location = New System.Drawing.Point(280, 378)
        Me.Panel820.Name = "Panel820"
        Me.Panel820.Size = New System.Drawing.Size(15, 15)
        Me.Panel820.TabIndex = 730
        '
        'Panel821
        '
        Me.Panel821.BackColor = System.Drawing.Color.White
        Me.Panel821.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel821.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel821.Location = New System.Drawing.Point(266, 378)
        Me.Panel821.Name = "Panel821"
        Me.Panel821.Size = New System.Drawing.Size(15, 15)
        Me.Panel821.TabIndex = 729
        '
        'Panel822
        '
        Me.Panel822.BackColor = System.Drawing.Color.White
        Me.Panel822.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel822.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel822.Location = New System.Drawing.Point(252, 378)
        Me.Panel822.Name = "Panel822"
        Me.Panel822.Size = New System.Drawing.Size(15, 15)
        Me.Panel822.TabIndex = 728
        '
        'Panel823
        '
        Me.Panel823.BackColor = System.Drawing.Color.White
        Me.Panel823.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel823.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel823.Location = New System.Drawing.Point(238, 378)
        Me.Panel823.Name = "Panel823"
        Me.Panel823.Size = New System.Drawing.Size(15, 15)
        Me.Panel823.TabIndex = 727
        '
        'Panel824
        '
        Me.Panel824.BackColor = System.Drawing.Color.White
        Me.Panel824.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel824.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel824.Location = New System.Drawing.Point(224, 378)
        Me.Panel824.Name = "Panel824"
        Me.Panel824.Size = New System.Drawing.Size(15, 15)
        Me.Panel824.TabIndex = 724
        '
        'Panel825
        '
        Me.Panel825.BackColor = System.Drawing.Color.White
        Me.Panel825.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel825.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel825.Location = New System.Drawing.Point(210, 378)
        Me.Panel825.Name = "Panel825"
        Me.Panel825.Size = New System.Drawing.Size(15, 15)
        Me.Panel825.TabIndex = 723
        '
        'Panel826
        '
        Me.Panel826.BackColor = System.Drawing.Color.White
        Me.Panel826.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel826.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel826.Location = New System.Drawing.Point(196, 378)
        Me.Panel826.Name = "Panel826"
        Me.Panel826.Size = New System.Drawing.Size(15, 15)
        Me.Panel826.TabIndex = 721
        '
        'Panel827
        '
        Me.Panel827.BackColor = System.Drawing.Color.White
        Me.Panel827.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel827.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel827.Location = New System.Drawing.Point(182, 378)
        Me.Panel827.Name = "Panel827"
        Me.Panel827.Size = New System.Drawing.Size(15, 15)
        Me.Panel827.TabIndex = 726
        '
        'Panel828
        '
        Me.Panel828.BackColor = System.Drawing.Color.White
        Me.Panel828.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel828.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel828.Location = New System.Drawing.Point(168, 378)
        Me.Panel828.Name = "Panel828"
        Me.Panel828.Size = New System.Drawing.Size(15, 15)
        Me.Panel828.TabIndex = 720
        '
        'Panel829
        '
        Me.Panel829.BackColor = System.Drawing.Color.White
        Me.Panel829.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel829.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel829.Location = New System.Drawing.Point(154, 378)
        Me.Panel829.Name = "Panel829"
        Me.Panel829.Size = New System.Drawing.Size(15, 15)
        Me.Panel829.TabIndex = 719
        '
        'Panel830
        '
        Me.Panel830.BackColor = System.Drawing.Color.White
        Me.Panel830.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel830.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel830.Location = New System.Drawing.Point(140, 378)
        Me.Panel830.Name = "Panel830"
        Me.Panel830.Size = New System.Drawing.Size(15, 15)
        Me.Panel830.TabIndex = 718
        '
        'Panel831
        '
        Me.Panel831.BackColor = System.Drawing.Color.White
        Me.Panel831.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel831.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel831.Location = New System.Drawing.Point(126, 378)
        Me.Panel831.Name = "Panel831"
        Me.Panel831.Size = New System.Drawing.Size(15, 15)
        Me.Panel831.TabIndex = 725
        '
        'Panel832
        '
        Me.Panel832.BackColor = System.Drawing.Color.White
        Me.Panel832.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel832.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel832.Location = New System.Drawing.Point(112, 378)
        Me.Panel832.Name = "Panel832"
        Me.Panel832.Size = New System.Drawing.Size(15, 15)
        Me.Panel832.TabIndex = 717
        '
        'Panel833
        '
        Me.Panel833.BackColor = System.Drawing.Color.White
        Me.Panel833.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel833.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel833.Location = New System.Drawing.Point(98, 378)
        Me.Panel833.Name = "Panel833"
        Me.Panel833.Size = New System.Drawing.Size(15, 15)
        Me.Panel833.TabIndex = 716
        '
        'Panel834
        '
        Me.Panel834.BackColor = System.Drawing.Color.White
        Me.Panel834.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel834.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel834.Location = New System.Drawing.Point(84, 378)
        Me.Panel834.Name = "Panel834"
        Me.Panel834.Size = New System.Drawing.Size(15, 15)
        Me.Panel834.TabIndex = 715
        '
        'Panel835
        '
        Me.Panel835.BackColor = System.Drawing.Color.White
        Me.Panel835.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel835.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel835.Location = New System.Drawing.Point(70, 378)
        Me.Panel835.Name = "Panel835"
        Me.Panel835.Size = New System.Drawing.Size(15, 15)
        Me.Panel835.TabIndex = 722
        '
        'Panel836
        '
        Me.Panel836.BackColor = System.Drawing.Color.White
        Me.Panel836.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

End Class
