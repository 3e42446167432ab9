Partial Class Form7
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Panel1133
        '
        Me.Panel1133.Location = New System.Drawing.Point(238, 70)
        Me.Panel1133.Name = "Panel1133"
        Me.Panel1133.Size = New System.Drawing.Size(15, 15)
        Me.Panel1133.TabIndex = 157
        '
        'Panel1134
        '
        Me.Panel1134.BackColor = System.Drawing.Color.White
        Me.Panel1134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1134.Location = New System.Drawing.Point(224, 70)
        Me.Panel1134.Name = "Panel1134"
        Me.Panel1134.Size = New System.Drawing.Size(15, 15)
        Me.Panel1134.TabIndex = 154
        '
        'Panel1135
        '
        Me.Panel1135.BackColor = System.Drawing.Color.White
        Me.Panel1135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1135.Location = New System.Drawing.Point(210, 70)
        Me.Panel1135.Name = "Panel1135"
        Me.Panel1135.Size = New System.Drawing.Size(15, 15)
        Me.Panel1135.TabIndex = 153
        '
        'Panel1136
        '
        Me.Panel1136.BackColor = System.Drawing.Color.White
        Me.Panel1136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1136.Location = New System.Drawing.Point(196, 70)
        Me.Panel1136.Name = "Panel1136"
        Me.Panel1136.Size = New System.Drawing.Size(15, 15)
        Me.Panel1136.TabIndex = 151
        '
        'Panel1137
        '
        Me.Panel1137.BackColor = System.Drawing.Color.White
        Me.Panel1137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1137.Location = New System.Drawing.Point(182, 70)
        Me.Panel1137.Name = "Panel1137"
        Me.Panel1137.Size = New System.Drawing.Size(15, 15)
        Me.Panel1137.TabIndex = 156
        '
        'Panel1138
        '
        Me.Panel1138.BackColor = System.Drawing.Color.White
        Me.Panel1138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1138.Location = New System.Drawing.Point(168, 70)
        Me.Panel1138.Name = "Panel1138"
        Me.Panel1138.Size = New System.Drawing.Size(15, 15)
        Me.Panel1138.TabIndex = 150
        '
        'Panel1139
        '
        Me.Panel1139.BackColor = System.Drawing.Color.White
        Me.Panel1139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1139.Location = New System.Drawing.Point(154, 70)
        Me.Panel1139.Name = "Panel1139"
        Me.Panel1139.Size = New System.Drawing.Size(15, 15)
        Me.Panel1139.TabIndex = 149
        '
        'Panel1140
        '
        Me.Panel1140.BackColor = System.Drawing.Color.White
        Me.Panel1140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1140.Location = New System.Drawing.Point(140, 70)
        Me.Panel1140.Name = "Panel1140"
        Me.Panel1140.Size = New System.Drawing.Size(15, 15)
        Me.Panel1140.TabIndex = 148
        '
        'Panel1141
        '
        Me.Panel1141.BackColor = System.Drawing.Color.White
        Me.Panel1141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1141.Location = New System.Drawing.Point(126, 70)
        Me.Panel1141.Name = "Panel1141"
        Me.Panel1141.Size = New System.Drawing.Size(15, 15)
        Me.Panel1141.TabIndex = 155
        '
        'Panel1142
        '
        Me.Panel1142.BackColor = System.Drawing.Color.White
        Me.Panel1142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1142.Location = New System.Drawing.Point(112, 70)
        Me.Panel1142.Name = "Panel1142"
        Me.Panel1142.Size = New System.Drawing.Size(15, 15)
        Me.Panel1142.TabIndex = 147
        '
        'Panel1143
        '
        Me.Panel1143.BackColor = System.Drawing.Color.White
        Me.Panel1143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1143.Location = New System.Drawing.Point(98, 70)
        Me.Panel1143.Name = "Panel1143"
        Me.Panel1143.Size = New System.Drawing.Size(15, 15)
        Me.Panel1143.TabIndex = 146
        '
        'Panel1144
        '
        Me.Panel1144.BackColor = System.Drawing.Color.White
        Me.Panel1144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1144.Location = New System.Drawing.Point(84, 70)
        Me.Panel1144.Name = "Panel1144"
        Me.Panel1144.Size = New System.Drawing.Size(15, 15)
        Me.Panel1144.TabIndex = 145
        '
        'Panel1145
        '
        Me.Panel1145.BackColor = System.Drawing.Color.White
        Me.Panel1145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1145.Location = New System.Drawing.Point(70, 70)
        Me.Panel1145.Name = "Panel1145"
        Me.Panel1145.Size = New System.Drawing.Size(15, 15)
        Me.Panel1145.TabIndex = 152
        '
        'Panel1146
        '
        Me.Panel1146.BackColor = System.Drawing.Color.White
        Me.Panel1146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1146.Location = New System.Drawing.Point(56, 70)
        Me.Panel1146.Name = "Panel1146"
        Me.Panel1146.Size = New System.Drawing.Size(15, 15)
        Me.Panel1146.TabIndex = 144
        '
        'Panel1147
        '
        Me.Panel1147.BackColor = System.Drawing.Color.White
        Me.Panel1147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1147.Location = New System.Drawing.Point(42, 70)
        Me.Panel1147.Name = "Panel1147"
        Me.Panel1147.Size = New System.Drawing.Size(15, 15)
        Me.Panel1147.TabIndex = 143
        '
        'Panel1148
        '
        Me.Panel1148.BackColor = System.Drawing.Color.White
        Me.Panel1148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1148.Location = New System.Drawing.Point(28, 70)
        Me.Panel1148.Name = "Panel1148"
        Me.Panel1148.Size = New System.Drawing.Size(15, 15)
        Me.Panel1148.TabIndex = 142
        '
        'Panel1149
        '
        Me.Panel1149.BackColor = System.Drawing.Color.White
        Me.Panel1149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1149.Location = New System.Drawing.Point(14, 70)
        Me.Panel1149.Name = "Panel1149"
        Me.Panel1149.Size = New System.Drawing.Size(15, 15)
        Me.Panel1149.TabIndex = 141
        '
        'Panel1150
        '
        Me.Panel1150.BackColor = System.Drawing.Color.White
        Me.Panel1150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1150.Location = New System.Drawing.Point(0, 70)
        Me.Panel1150.Name = "Panel1150"
        Me.Panel1150.Size = New System.Drawing.Size(15, 15)
        Me.Panel1150.TabIndex = 140
        '
        'Panel1151
        '
        Me.Panel1151.BackColor = System.Drawing.Color.White
        Me.Panel1151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1151.Location = New System.Drawing.Point(406, 56)
        Me.Panel1151.Name = "Panel1151"
        Me.Panel1151.Size = New System.Drawing.Size(15, 15)
        Me.Panel1151.TabIndex = 139
        '
        'Panel1152
        '
        Me.Panel1152.BackColor = System.Drawing.Color.White
        Me.Panel1152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1152.Location = New System.Drawing.Point(392, 56)
        Me.Panel1152.Name = "Panel1152"
        Me.Panel1152.Size = New System.Drawing.Size(15, 15)
        Me.Panel1152.TabIndex = 138
        '
        'Panel1153
        '
        Me.Panel1153.BackColor = System.Drawing.Color.White
        Me.Panel1153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1153.Location = New System.Drawing.Point(378, 56)
        Me.Panel1153.Name = "Panel1153"
        Me.Panel1153.Size = New System.Drawing.Size(15, 15)
        Me.Panel1153.TabIndex = 137
        '
        'Panel1154
        '
        Me.Panel1154.BackColor = System.Drawing.Color.White
        Me.Panel1154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1154.Location = New System.Drawing.Point(364, 56)
        Me.Panel1154.Name = "Panel1154"
        Me.Panel1154.Size = New System.Drawing.Size(15, 15)
        Me.Panel1154.TabIndex = 136
        '
        'Panel1155
        '
        Me.Panel1155.BackColor = System.Drawing.Color.White
        Me.Panel1155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1155.Location = New System.Drawing.Point(350, 56)
        Me.Panel1155.Name = "Panel1155"
        Me.Panel1155.Size = New System.Drawing.Size(15, 15)
        Me.Panel1155.TabIndex = 135
        '
        'Panel1156
        '
        Me.Panel1156.BackColor = System.Drawing.Color.White
        Me.Panel1156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1156.Location = New System.Drawing.Point(336, 56)
        Me.Panel1156.Name = "Panel1156"
        Me.Panel1156.Size = New System.Drawing.Size(15, 15)
        Me.Panel1156.TabIndex = 134
        '
        'Panel1157
        '
        Me.Panel1157.BackColor = System.Drawing.Color.White
        Me.Panel1157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1157.Location = New System.Drawing.Point(322, 56)
        Me.Panel1157.Name = "Panel1157"
        Me.Panel1157.Size = New System.Drawing.Size(15, 15)
        Me.Panel1157.TabIndex = 133
        '
        'Panel1158
        '
        Me.Panel1158.BackColor = System.Drawing.Color.White
        Me.Panel1158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1158.Location = New System.Drawing.Point(308, 56)
        Me.Panel1158.Name = "Panel1158"
        Me.Panel1158.Size = New System.Drawing.Size(15, 15)
        Me.Panel1158.TabIndex = 132
        '
        'Panel1159
        '
        Me.Panel1159.BackColor = System.Drawing.Color.White
        Me.Panel1159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1159.Location = New System.Drawing.Point(294, 56)
        Me.Panel1159.Name = "Panel1159"
        Me.Panel1159.Size = New System.Drawing.Size(15, 15)
        Me.Panel1159.TabIndex = 131
        '
        'Panel1160
        '
        Me.Panel1160.BackColor = System.Drawing.Color.White
        Me.Panel1160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1160.Location = New System.Drawing.Point(280, 56)
        Me.Panel1160.Name = "Panel1160"
        Me.Panel1160.Size = New System.Drawing.Size(15, 15)
        Me.Panel1160.TabIndex = 130
        '
        'Panel1161
        '
        Me.Panel1161.BackColor = System.Drawing.Color.White
        Me.Panel1161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1161.Location = New System.Drawing.Point(266, 56)
        Me.Panel1161.Name = "Panel1161"
        Me.Panel1161.Size = New System.Drawing.Size(15, 15)
        Me.Panel1161.TabIndex = 129
        '
        'Panel1162
        '
        Me.Panel1162.BackColor = System.Drawing.Color.White
        Me.Panel1162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1162.Location = New System.Drawing.Point(252, 56)
        Me.Panel1162.Name = "Panel1162"
        Me.Panel1162.Size = New System.Drawing.Size(15, 15)
        Me.Panel1162.TabIndex = 128
        '
        'Panel1163
        '
        Me.Panel1163.BackColor = System.Drawing.Color.White
        Me.Panel1163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1163.Location = New System.Drawing.Point(238, 56)
        Me.Panel1163.Name = "Panel1163"
        Me.Panel1163.Size = New System.Drawing.Size(15, 15)
        Me.Panel1163.TabIndex = 127
        '
        'Panel1164
        '
        Me.Panel1164.BackColor = System.Drawing.Color.White
        Me.Panel1164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1164.Location = New System.Drawing.Point(224, 56)
        Me.Panel1164.Name = "Panel1164"
        Me.Panel1164.Size = New System.Drawing.Size(15, 15)
        Me.Panel1164.TabIndex = 124
        '
        'Panel1165
        '
        Me.Panel1165.BackColor = System.Drawing.Color.White
        Me.Panel1165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1165.Location = New System.Drawing.Point(210, 56)
        Me.Panel1165.Name = "Panel1165"
        Me.Panel1165.Size = New System.Drawing.Size(15, 15)
        Me.Panel1165.TabIndex = 123
        '
        'Panel1166
        '
        Me.Panel1166.BackColor = System.Drawing.Color.White
        Me.Panel1166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1166.Location = New System.Drawing.Point(196, 56)
        Me.Panel1166.Name = "Panel1166"
        Me.Panel1166.Size = New System.Drawing.Size(15, 15)
        Me.Panel1166.TabIndex = 121
        '
        'Panel1167
        '
        Me.Panel1167.BackColor = System.Drawing.Color.White
        Me.Panel1167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1167.Location = New System.Drawing.Point(182, 56)
        Me.Panel1167.Name = "Panel1167"
        Me.Panel1167.Size = New System.Drawing.Size(15, 15)
        Me.Panel1167.TabIndex = 126
        '
        'Panel1168
        '
        Me.Panel1168.BackColor = System.Drawing.Color.White
        Me.Panel1168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1168.Location = New System.Drawing.Point(168, 56)
        Me.Panel1168.Name = "Panel1168"
        Me.Panel1168.Size = New System.Drawing.Size(15, 15)
        Me.Panel1168.TabIndex = 120
        '
        'Panel1169
        '
        Me.Panel1169.BackColor = System.Drawing.Color.White
        Me.Panel1169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1169.Location = New System.Drawing.Point(154, 56)
        Me.Panel1169.Name = "Panel1169"
        Me.Panel1169.Size = New System.Drawing.Size(15, 15)
        Me.Panel1169.TabIndex = 119
        '
        'Panel1170
        '
        Me.Panel1170.BackColor = System.Drawing.Color.White
        Me.Panel1170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1170.Location = New System.Drawing.Point(140, 56)
        Me.Panel1170.Name = "Panel1170"
        Me.Panel1170.Size = New System.Drawing.Size(15, 15)
        Me.Panel1170.TabIndex = 118
        '
        'Panel1171
        '
        Me.Panel1171.BackColor = System.Drawing.Color.White
        Me.Panel1171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1171.Location = New System.Drawing.Point(126, 56)
        Me.Panel1171.Name = "Panel1171"
        Me.Panel1171.Size = New System.Drawing.Size(15, 15)
        Me.Panel1171.TabIndex = 125
        '
        'Panel1172
        '
        Me.Panel1172.BackColor = System.Drawing.Color.White
        Me.Panel1172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1172.Location = New System.Drawing.Point(112, 56)
        Me.Panel1172.Name = "Panel1172"
        Me.Panel1172.Size = New System.Drawing.Size(15, 15)
        Me.Panel1172.TabIndex = 117
        '
        'Panel1173
        '
        Me.Panel1173.BackColor = System.Drawing.Color.White
        Me.Panel1173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1173.Location = New System.Drawing.Point(98, 56)
        Me.Panel1173.Name = "Panel1173"
        Me.Panel1173.Size = New System.Drawing.Size(15, 15)
        Me.Panel1173.TabIndex = 116
        '
        'Panel1174
        '
        Me.Panel1174.BackColor = System.Drawing.Color.White
        Me.Panel1174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1174.Location = New System.Drawing.Point(84, 56)
        Me.Panel1174.Name = "Panel1174"
        Me.Panel1174.Size = New System.Drawing.Size(15, 15)
        Me.Panel1174.TabIndex = 115
        '
        'Panel1175
        '
        Me.Panel1175.BackColor = System.Drawing.Color.White
        Me.Panel1175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1175.Location = New System.Drawing.Point(70, 56)
        Me.Panel1175.Name = "Panel1175"
        Me.Panel1175.Size = New System.Drawing.Size(15, 15)
        Me.Panel1175.TabIndex = 122
        '
        'Panel1176
        '
        Me.Panel1176.BackColor = System.Drawing.Color.White
        Me.Panel1176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1176.Location = New System.Drawing.Point(56, 56)
        Me.Panel1176.Name = "Panel1176"
        Me.Panel1176.Size = New System.Drawing.Size(15, 15)
        Me.Panel1176.TabIndex = 114
        '
        'Panel1177
        '
        Me.Panel1177.BackColor = System.Drawing.Color.White
        Me.Panel1177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1177.Location = New System.Drawing.Point(42, 56)
        Me.Panel1177.Name = "Panel1177"
        Me.Panel1177.Size = New System.Drawing.Size(15, 15)
        Me.Panel1177.TabIndex = 113
        '
        'Panel1178
        '
        Me.Panel1178.BackColor = System.Drawing.Color.White
        Me.Panel1178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1178.Location = New System.Drawing.Point(28, 56)
        Me.Panel1178.Name = "Panel1178"
        Me.Panel1178.Size = New System.Drawing.Size(15, 15)
        Me.Panel1178.TabIndex = 112
        '
        'Panel1179
        '
        Me.Panel1179.BackColor = System.Drawing.Color.White
        Me.Panel1179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1179.Location = New System.Drawing.Point(14, 56)
        Me.Panel1179.Name = "Panel1179"
        Me.Panel1179.Size = New System.Drawing.Size(15, 15)
        Me.Panel1179.TabIndex = 111
        '
        'Panel1180
        '
        Me.Panel1180.BackColor = System.Drawing.Color.White
        Me.Panel1180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1180.Location = New System.Drawing.Point(0, 56)
        Me.Panel1180.Name = "Panel1180"
        Me.Panel1180.Size = New System.Drawing.Size(15, 15)
        Me.Panel1180.TabIndex = 110
        '
        'Panel1181
        '
        Me.Panel1181.BackColor = System.Drawing.Color.White
        Me.Panel1181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1181.Location = New System.Drawing.Point(406, 42)
        Me.Panel1181.Name = "Panel1181"
        Me.Panel1181.Size = New System.Drawing.Size(15, 15)
        Me.Panel1181.TabIndex = 109
        '
        'Panel1182
        '
        Me.Panel1182.BackColor = System.Drawing.Color.White
        Me.Panel1182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1182.Location = New System.Drawing.Point(392, 42)
        Me.Panel1182.Name = "Panel1182"
        Me.Panel1182.Size = New System.Drawing.Size(15, 15)
        Me.Panel1182.TabIndex = 108
        '
        'Panel1183
        '
        Me.Panel1183.BackColor = System.Drawing.Color.White
        Me.Panel1183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1183.Location = New System.Drawing.Point(378, 42)
        Me.Panel1183.Name = "Panel1183"
        Me.Panel1183.Size = New System.Drawing.Size(15, 15)
        Me.Panel1183.TabIndex = 107
        '
        'Panel1184
        '
        Me.Panel1184.BackColor = System.Drawing.Color.White
        Me.Panel1184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1184.Location = New System.Drawing.Point(364, 42)
        Me.Panel1184.Name = "Panel1184"
        Me.Panel1184.Size = New System.Drawing.Size(15, 15)
        Me.Panel1184.TabIndex = 106
        '
        'Panel1185
        '
        Me.Panel1185.BackColor = System.Drawing.Color.White
        Me.Panel1185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1185.Location = New System.Drawing.Point(350, 42)
        Me.Panel1185.Name = "Panel1185"
        Me.Panel1185.Size = New System.Drawing.Size(15, 15)
        Me.Panel1185.TabIndex = 105
        '
        'Panel1186
        '
        Me.Panel1186.BackColor = System.Drawing.Color.White
        Me.Panel1186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1186.Location = New System.Drawing.Point(336, 42)
        Me.Panel1186.Name = "Panel1186"
        Me.Panel1186.Size = New System.Drawing.Size(15, 15)
        Me.Panel1186.TabIndex = 104
        '
        'Panel1187
        '
        Me.Panel1187.BackColor = System.Drawing.Color.White
        Me.Panel1187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1187.Location = New System.Drawing.Point(322, 42)
        Me.Panel1187.Name = "Panel1187"
        Me.Panel1187.Size = New System.Drawing.Size(15, 15)
        Me.Panel1187.TabIndex = 103
        '
        'Panel1188
        '
        Me.Panel1188.BackColor = System.Drawing.Color.White
        Me.Panel1188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1188.Location = New System.Drawing.Point(308, 42)
        Me.Panel1188.Name = "Panel1188"
        Me.Panel1188.Size = New System.Drawing.Size(15, 15)
        Me.Panel1188.TabIndex = 102
        '
        'Panel1189
        '
        Me.Panel1189.BackColor = System.Drawing.Color.White
        Me.Panel1189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1189.Location = New System.Drawing.Point(294, 42)
        Me.Panel1189.Name = "Panel1189"
        Me.Panel1189.Size = New System.Drawing.Size(15, 15)
        Me.Panel1189.TabIndex = 101
        '
        'Panel1190
        '
        Me.Panel1190.BackColor = System.Drawing.Color.White
        Me.Panel1190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1190.Location = New System.Drawing.Point(280, 42)
        Me.Panel1190.Name = "Panel1190"
        Me.Panel1190.Size = New System.Drawing.Size(15, 15)
        Me.Panel1190.TabIndex = 100
        '
        'Panel1191
        '
        Me.Panel1191.BackColor = System.Drawing.Color.White
        Me.Panel1191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1191.Location = New System.Drawing.Point(266, 42)
        Me.Panel1191.Name = "Panel1191"
        Me.Panel1191.Size = New System.Drawing.Size(15, 15)
        Me.Panel1191.TabIndex = 99
        '
        'Panel1192
        '
        Me.Panel1192.BackColor = System.Drawing.Color.White
        Me.Panel1192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1192.Location = New System.Drawing.Point(252, 42)
        Me.Panel1192.Name = "Panel1192"
        Me.Panel1192.Size = New System.Drawing.Size(15, 15)
        Me.Panel1192.TabIndex = 98
        '
        'Panel1193
        '
        Me.Panel1193.BackColor = System.Drawing.Color.White
        Me.Panel1193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1193.Location = New System.Drawing.Point(238, 42)
        Me.Panel1193.Name = "Panel1193"
        Me.Panel1193.Size = New System.Drawing.Size(15, 15)
        Me.Panel1193.TabIndex = 97
        '
        'Panel1194
        '
        Me.Panel1194.BackColor = System.Drawing.Color.White
        Me.Panel1194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1194.Location = New System.Drawing.Point(224, 42)
        Me.Panel1194.Name = "Panel1194"
        Me.Panel1194.Size = New System.Drawing.Size(15, 15)
        Me.Panel1194.TabIndex = 94
        '
        'Panel1195
        '
        Me.Panel1195.BackColor = System.Drawing.Color.White
        Me.Panel1195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1195.Location = New System.Drawing.Point(210, 42)
        Me.Panel1195.Name = "Panel1195"
        Me.Panel1195.Size = New System.Drawing.Size(15, 15)
        Me.Panel1195.TabIndex = 93
        '
        'Panel1196
        '
        Me.Panel1196.BackColor = System.Drawing.Color.White
        Me.Panel1196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1196.Location = New System.Drawing.Point(196, 42)
        Me.Panel1196.Name = "Panel1196"
        Me.Panel1196.Size = New System.Drawing.Size(15, 15)
        Me.Panel1196.TabIndex = 91
        '
        'Panel1197
        '
        Me.Panel1197.BackColor = System.Drawing.Color.White
        Me.Panel1197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1197.Location = New System.Drawing.Point(182, 42)
        Me.Panel1197.Name = "Panel1197"
        Me.Panel1197.Size = New System.Drawing.Size(15, 15)
        Me.Panel1197.TabIndex = 96
        '
        'Panel1198
        '
        Me.Panel1198.BackColor = System.Drawing.Color.White
        Me.Panel1198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1198.Location = New System.Drawing.Point(168, 42)
        Me.Panel1198.Name = "Panel1198"
        Me.Panel1198.Size = New System.Drawing.Size(15, 15)
        Me.Panel1198.TabIndex = 90
        '
        'Panel1199
        '
        Me.Panel1199.BackColor = System.Drawing.Color.White
        Me.Panel1199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1199.Location = New System.Drawing.Point(154, 42)
        Me.Panel1199.Name = "Panel1199"
        Me.Panel1199.Size = New System.Drawing.Size(15, 15)
        Me.Panel1199.TabIndex = 89
        '
        'Panel1200
        '
        Me.Panel1200.BackColor = System.Drawing.Color.White
        Me.Panel1200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1200.Location = New System.Drawing.Point(140, 42)
        Me.Panel1200.Name = "Panel1200"
        Me.Panel1200.Size = New System.Drawing.Size(15, 15)
        Me.Panel1200.TabIndex = 88
        '
        'Panel1201
        '
        Me.Panel1201.BackColor = System.Drawing.Color.White
        Me.Panel1201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1201.Location = New System.Drawing.Point(126, 42)
        Me.Panel1201.Name = "Panel1201"
        Me.Panel1201.Size = New System.Drawing.Size(15, 15)
        Me.Panel1201.TabIndex = 95
        '
        'Panel1202
        '
        Me.Panel1202.BackColor = System.Drawing.Color.White
        Me.Panel1202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1202.Location = New System.Drawing.Point(112, 42)
        Me.Panel1202.Name = "Panel1202"
        Me.Panel1202.Size = New System.Drawing.Size(15, 15)
        Me.Panel1202.TabIndex = 87
        '
        'Panel1203
        '
        Me.Panel1203.BackColor = System.Drawing.Color.White
        Me.Panel1203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1203.Location = New System.Drawing.Point(98, 42)
        Me.Panel1203.Name = "Panel1203"
        Me.Panel1203.Size = New System.Drawing.Size(15, 15)
        Me.Panel1203.TabIndex = 86
        '
        'Panel1204
        '
        Me.Panel1204.BackColor = System.Drawing.Color.White
        Me.Panel1204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1204.Location = New System.Drawing.Point(84, 42)
        Me.Panel1204.Name = "Panel1204"
        Me.Panel1204.Size = New System.Drawing.Size(15, 15)
        Me.Panel1204.TabIndex = 85
        '
        'Panel1205
        '
        Me.Panel1205.BackColor = System.Drawing.Color.White
        Me.Panel1205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1205.Location = New System.Drawing.Point(70, 42)
        Me.Panel1205.Name = "Panel1205"
        Me.Panel1205.Size = New System.Drawing.Size(15, 15)
        Me.Panel1205.TabIndex = 92
        '
        'Panel1206
        '
        Me.Panel1206.BackColor = System.Drawing.Color.White
        Me.Panel1206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1206.Location = New System.Drawing.Point(56, 42)
        Me.Panel1206.Name = "Panel1206"
        Me.Panel1206.Size = New System.Drawing.Size(15, 15)
        Me.Panel1206.TabIndex = 84
        '
        'Panel1207
        '
        Me.Panel1207.BackColor = System.Drawing.Color.White
        Me.Panel1207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1207.Location = New System.Drawing.Point(42, 42)
        Me.Panel1207.Name = "Panel1207"
        Me.Panel1207.Size = New System.Drawing.Size(15, 15)
        Me.Panel1207.TabIndex = 83
        '
        'Panel1208
        '
        Me.Panel1208.BackColor = System.Drawing.Color.White
        Me.Panel1208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1208.Location = New System.Drawing.Point(28, 42)
        Me.Panel1208.Name = "Panel1208"
        Me.Panel1208.Size = New System.Drawing.Size(15, 15)
        Me.Panel1208.TabIndex = 82
        '
        'Panel1209
        '
        Me.Panel1209.BackColor = System.Drawing.Color.White
        Me.Panel1209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1209.Location = New System.Drawing.Point(14, 42)
        Me.Panel1209.Name = "Panel1209"
        Me.Panel1209.Size = New System.Drawing.Size(15, 15)
        Me.Panel1209.TabIndex = 81
        '
        'Panel1210
        '
        Me.Panel1210.BackColor = System.Drawing.Color.White
        Me.Panel1210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1210.Location = New System.Drawing.Point(0, 42)
        Me.Panel1210.Name = "Panel1210"
        Me.Panel1210.Size = New System.Drawing.Size(15, 15)
        Me.Panel1210.TabIndex = 80
        '
        'Panel1211
        '
        Me.Panel1211.BackColor = System.Drawing.Color.White
        Me.Panel1211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1211.Location = New System.Drawing.Point(406, 28)
        Me.Panel1211.Name = "Panel1211"
        Me.Panel1211.Size = New System.Drawing.Size(15, 15)
        Me.Panel1211.TabIndex = 79
        '
        'Panel1212
        '
        Me.Panel1212.BackColor = System.Drawing.Color.White
        Me.Panel1212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1212.Location = New System.Drawing.Point(392, 28)
        Me.Panel1212.Name = "Panel1212"
        Me.Panel1212.Size = New System.Drawing.Size(15, 15)
        Me.Panel1212.TabIndex = 78
        '
        'Panel1213
        '
        Me.Panel1213.BackColor = System.Drawing.Color.White
        Me.Panel1213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1213.Location = New System.Drawing.Point(378, 28)
        Me.Panel1213.Name = "Panel1213"
        Me.Panel1213.Size = New System.Drawing.Size(15, 15)
        Me.Panel1213.TabIndex = 77
        '
        'Panel1214
        '
        Me.Panel1214.BackColor = System.Drawing.Color.White
        Me.Panel1214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1214.Location = New System.Drawing.Point(364, 28)
        Me.Panel1214.Name = "Panel1214"
        Me.Panel1214.Size = New System.Drawing.Size(15, 15)
        Me.Panel1214.TabIndex = 76
        '
        'Panel1215
        '
        Me.Panel1215.BackColor = System.Drawing.Color.White
        Me.Panel1215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1215.Location = New System.Drawing.Point(350, 28)
        Me.Panel1215.Name = "Panel1215"
        Me.Panel1215.Size = New System.Drawing.Size(15, 15)
        Me.Panel1215.TabIndex = 75
        '
        'Panel1216
        '
        Me.Panel1216.BackColor = System.Drawing.Color.White
        Me.Panel1216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1216.Location = New System.Drawing.Point(336, 28)
        Me.Panel1216.Name = "Panel1216"
        Me.Panel1216.Size = New System.Drawing.Size(15, 15)
        Me.Panel1216.TabIndex = 74
        '
        'Panel1217
        '
        Me.Panel1217.BackColor = System.Drawing.Color.White
        Me.Panel1217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1217.Location = New System.Drawing.Point(322, 28)
        Me.Panel1217.Name = "Panel1217"
        Me.Panel1217.Size = New System.Drawing.Size(15, 15)
        Me.Panel1217.TabIndex = 73
        '
        'Panel1218
        '
        Me.Panel1218.BackColor = System.Drawing.Color.White
        Me.Panel1218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1218.Location = New System.Drawing.Point(308, 28)
        Me.Panel1218.Name = "Panel1218"
        Me.Panel1218.Size = New System.Drawing.Size(15, 15)
        Me.Panel1218.TabIndex = 72
        '
        'Panel1219
        '
        Me.Panel1219.BackColor = System.Drawing.Color.White
        Me.Panel1219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1219.Location = New System.Drawing.Point(294, 28)
        Me.Panel1219.Name = "Panel1219"
        Me.Panel1219.Size = New System.Drawing.Size(15, 15)
        Me.Panel1219.TabIndex = 71
        '
        'Panel1220
        '
        Me.Panel1220.BackColor = System.Drawing.Color.White
        Me.Panel1220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1220.Location = New System.Drawing.Point(280, 28)
        Me.Panel1220.Name = "Panel1220"
        Me.Panel1220.Size = New System.Drawing.Size(15, 15)
        Me.Panel1220.TabIndex = 70
        '
        'Panel1221
        '
        Me.Panel1221.BackColor = System.Drawing.Color.White
        Me.Panel1221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1221.Location = New System.Drawing.Point(266, 28)
        Me.Panel1221.Name = "Panel1221"
        Me.Panel1221.Size = New System.Drawing.Size(15, 15)
        Me.Panel1221.TabIndex = 69
        '
        'Panel1222
        '
        Me.Panel1222.BackColor = System.Drawing.Color.White
        Me.Panel1222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1222.Location = New System.Drawing.Point(252, 28)
        Me.Panel1222.Name = "Panel1222"
        Me.Panel1222.Size = New System.Drawing.Size(15, 15)
        Me.Panel1222.TabIndex = 68
        '
        'Panel1223
        '
        Me.Panel1223.BackColor = System.Drawing.Color.White
        Me.Panel1223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1223.Location = New System.Drawing.Point(238, 28)
        Me.Panel1223.Name = "Panel1223"
        Me.Panel1223.Size = New System.Drawing.Size(15, 15)
        Me.Panel1223.TabIndex = 67
        '
        'Panel1224
        '
        Me.Panel1224.BackColor = System.Drawing.Color.White
        Me.Panel1224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1224.Location = New System.Drawing.Point(224, 28)
        Me.Panel1224.Name = "Panel1224"
        Me.Panel1224.Size = New System.Drawing.Size(15, 15)
        Me.Panel1224.TabIndex = 64
        '
        'Panel1225
        '
        Me.Panel1225.BackColor = System.Drawing.Color.White
        Me.Panel1225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1225.Location = New System.Drawing.Point(210, 28)
        Me.Panel1225.Name = "Panel1225"
        Me.Panel1225.Size = New System.Drawing.Size(15, 15)
        Me.Panel1225.TabIndex = 63
        '
        'Panel1226
        '
        Me.Panel1226.BackColor = System.Drawing.Color.White
        Me.Panel1226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1226.Location = New System.Drawing.Point(196, 28)
        Me.Panel1226.Name = "Panel1226"
        Me.Panel1226.Size = New System.Drawing.Size(15, 15)
        Me.Panel1226.TabIndex = 61
        '
        'Panel1227
        '
        Me.Panel1227.BackColor = System.Drawing.Color.White
        Me.Panel1227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1227.Location = New System.Drawing.Point(182, 28)
        Me.Panel1227.Name = "Panel1227"
        Me.Panel1227.Size = New System.Drawing.Size(15, 15)
        Me.Panel1227.TabIndex = 66
        '
        'Panel1228
        '
        Me.Panel1228.BackColor = System.Drawing.Color.White
        Me.Panel1228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1228.Location = New System.Drawing.Point(168, 28)
        Me.Panel1228.Name = "Panel1228"
        Me.Panel1228.Size = New System.Drawing.Size(15, 15)
        Me.Panel1228.TabIndex = 60
        '
        'Panel1229
        '
        Me.Panel1229.BackColor = System.Drawing.Color.White
        Me.Panel1229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1229.Location = New System.Drawing.Point(154, 28)
        Me.Panel1229.Name = "Panel1229"
        Me.Panel1229.Size = New System.Drawing.Size(15, 15)
        Me.Panel1229.TabIndex = 59
        '
        'Panel1230
        '
        Me.Panel1230.BackColor = System.Drawing.Color.White
        Me.Panel1230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1230.Location = New System.Drawing.Point(140, 28)
        Me.Panel1230.Name = "Panel1230"
        Me.Panel1230.Size = New System.Drawing.Size(15, 15)
        Me.Panel1230.TabIndex = 58
        '
        'Panel1231
        '
        Me.Panel1231.BackColor = System.Drawing.Color.White
        Me.Panel1231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1231.Location = New System.Drawing.Point(126, 28)
        Me.Panel1231.Name = "Panel1231"
        Me.Panel1231.Size = New System.Drawing.Size(15, 15)
        Me.Panel1231.TabIndex = 65
        '
        'Panel1232
        '
        Me.Panel1232.BackColor = System.Drawing.Color.White
        Me.Panel1232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1232.Location = New System.Drawing.Point(112, 28)
        Me.Panel1232.Name = "Panel1232"
        Me.Panel1232.Size = New System.Drawing.Size(15, 15)
        Me.Panel1232.TabIndex = 57
        '
        'Panel1233
        '
        Me.Panel1233.BackColor = System.Drawing.Color.White
        Me.Panel1233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1233.Location = New System.Drawing.Point(98, 28)
        Me.Panel1233.Name = "Panel1233"
        Me.Panel1233.Size = New System.Drawing.Size(15, 15)
        Me.Panel1233.TabIndex = 56
        '
        'Panel1234
        '
        Me.Panel1234.BackColor = System.Drawing.Color.White
        Me.Panel1234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1234.Location = New System.Drawing.Point(84, 28)
        Me.Panel1234.Name = "Panel1234"
        Me.Panel1234.Size = New System.Drawing.Size(15, 15)
        Me.Panel1234.TabIndex = 55
        '
        'Panel1235
        '
        Me.Panel1235.BackColor = System.Drawing.Color.White
        Me.Panel1235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1235.Location = New System.Drawing.Point(70, 28)
        Me.Panel1235.Name = "Panel1235"
        Me.Panel1235.Size = New System.Drawing.Size(15, 15)
        Me.Panel1235.TabIndex = 62
        '
        'Panel1236
        '
        Me.Panel1236.BackColor = System.Drawing.Color.White
        Me.Panel1236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1236.Location = New System.Drawing.Point(56, 28)
        Me.Panel1236.Name = "Panel1236"
        Me.Panel1236.Size = New System.Drawing.Size(15, 15)
        Me.Panel1236.TabIndex = 54
        '
        'Panel1237
        '
        Me.Panel1237.BackColor = System.Drawing.Color.White
        Me.Panel1237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1237.Location = New System.Drawing.Point(42, 28)
        Me.Panel1237.Name = "Panel1237"
        Me.Panel1237.Size = New System.Drawing.Size(15, 15)
        Me.Panel1237.TabIndex = 53
        '
        'Panel1238
        '
        Me.Panel1238.BackColor = System.Drawing.Color.White
        Me.Panel1238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1238.Location = New System.Drawing.Point(28, 28)
        Me.Panel1238.Name = "Panel1238"
        Me.Panel1238.Size = New System.Drawing.Size(15, 15)
        Me.Panel1238.TabIndex = 52
        '
        'Panel1239
        '
        Me.Panel1239.BackColor = System.Drawing.Color.White
        Me.Panel1239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1239.Location = New System.Drawing.Point(14, 28)
        Me.Panel1239.Name = "Panel1239"
        Me.Panel1239.Size = New System.Drawing.Size(15, 15)
        Me.Panel1239.TabIndex = 51
        '
        'Panel1240
        '
        Me.Panel1240.BackColor = System.Drawing.Color.White
        Me.Panel1240.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1240.Location = New System.Drawing.Point(0, 28)
        Me.Panel1240.Name = "Panel1240"
        Me.Panel1240.Size = New System.Drawing.Size(15, 15)
        Me.Panel1240.TabIndex = 50
        '
        'Panel1241
        '
        Me.Panel1241.BackColor = System.Drawing.Color.White
        Me.Panel1241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1241.Location = New System.Drawing.Point(406, 14)
        Me.Panel1241.Name = "Panel1241"
        Me.Panel1241.Size = New System.Drawing.Size(15, 15)
        Me.Panel1241.TabIndex = 49
        '
        'Panel1242
        '
        Me.Panel1242.BackColor = System.Drawing.Color.White
        Me.Panel1242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1242.Location = New System.Drawing.Point(392, 14)
        Me.Panel1242.Name = "Panel1242"
        Me.Panel1242.Size = New System.Drawing.Size(15, 15)
        Me.Panel1242.TabIndex = 48
        '
        'Panel1243
        '
        Me.Panel1243.BackColor = System.Drawing.Color.White
        Me.Panel1243.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1243.Location = New System.Drawing.Point(378, 14)
        Me.Panel1243.Name = "Panel1243"
        Me.Panel1243.Size = New System.Drawing.Size(15, 15)
        Me.Panel1243.TabIndex = 47
        '
        'Panel1244
        '
        Me.Panel1244.BackColor = System.Drawing.Color.White
        Me.Panel1244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1244.Location = New System.Drawing.Point(364, 14)
        Me.Panel1244.Name = "Panel1244"
        Me.Panel1244.Size = New System.Drawing.Size(15, 15)
        Me.Panel1244.TabIndex = 46
        '
        'Panel1245
        '
        Me.Panel1245.BackColor = System.Drawing.Color.White
        Me.Panel1245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1245.Location = New System.Drawing.Point(350, 14)
        Me.Panel1245.Name = "Panel1245"
        Me.Panel1245.Size = New System.Drawing.Size(15, 15)
        Me.Panel1245.TabIndex = 45
        '
        'Panel1246
        '
        Me.Panel1246.BackColor = System.Drawing.Color.White
        Me.Panel1246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1246.Location = New System.Drawing.Point(336, 14)
        Me.Panel1246.Name = "Panel1246"
        Me.Panel1246.Size = New System.Drawing.Size(15, 15)
        Me.Panel1246.TabIndex = 44
        '
        'Panel1247
        '
        Me.Panel1247.BackColor = System.Drawing.Color.White
        Me.Panel1247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1247.Location = New System.Drawing.Point(322, 14)
        Me.Panel1247.Name = "Panel1247"
        Me.Panel1247.Size = New System.Drawing.Size(15, 15)
        Me.Panel1247.TabIndex = 43
        '
        'Panel1248
        '
        Me.Panel1248.BackColor = System.Drawing.Color.White
        Me.Panel1248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1248.Location = New System.Drawing.Point(308, 14)
        Me.Panel1248.Name = "Panel1248"
        Me.Panel1248.Size = New System.Drawing.Size(15, 15)
        Me.Panel1248.TabIndex = 42
        '
        'Panel1249
        '
        Me.Panel1249.BackColor = System.Drawing.Color.White
        Me.Panel1249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1249.Location = New System.Drawing.Point(294, 14)
        Me.Panel1249.Name = "Panel1249"
        Me.Panel1249.Size = New System.Drawing.Size(15, 15)
        Me.Panel1249.TabIndex = 41
        '
        'Panel1250
        '
        Me.Panel1250.BackColor = System.Drawing.Color.White
        Me.Panel1250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1250.Location = New System.Drawing.Point(280, 14)
        Me.Panel1250.Name = "Panel1250"
        Me.Panel1250.Size = New System.Drawing.Size(15, 15)
        Me.Panel1250.TabIndex = 40
        '
        'Panel1251
        '
        Me.Panel1251.BackColor = System.Drawing.Color.White
        Me.Panel1251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1251.Location = New System.Drawing.Point(266, 14)
        Me.Panel1251.Name = "Panel1251"
        Me.Panel1251.Size = New System.Drawing.Size(15, 15)
        Me.Panel1251.TabIndex = 39
        '
        'Panel1252
        '
        Me.Panel1252.BackColor = System.Drawing.Color.White
        Me.Panel1252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1252.Location = New System.Drawing.Point(252, 14)
        Me.Panel1252.Name = "Panel1252"
        Me.Panel1252.Size = New System.Drawing.Size(15, 15)
        Me.Panel1252.TabIndex = 38
        '
        'Panel1253
        '
        Me.Panel1253.BackColor = System.Drawing.Color.White
        Me.Panel1253.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1253.Location = New System.Drawing.Point(238, 14)
        Me.Panel1253.Name = "Panel1253"
        Me.Panel1253.Size = New System.Drawing.Size(15, 15)
        Me.Panel1253.TabIndex = 37
        '
        'Panel1254
        '
        Me.Panel1254.BackColor = System.Drawing.Color.White
        Me.Panel1254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1254.Location = New System.Drawing.Point(224, 14)
        Me.Panel1254.Name = "Panel1254"
        Me.Panel1254.Size = New System.Drawing.Size(15, 15)
        Me.Panel1254.TabIndex = 34
        '
        'Panel1255
        '
        Me.Panel1255.BackColor = System.Drawing.Color.White
        Me.Panel1255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1255.Location = New System.Drawing.Point(210, 14)
        Me.Panel1255.Name = "Panel1255"
        Me.Panel1255.Size = New System.Drawing.Size(15, 15)
        Me.Panel1255.TabIndex = 33
        '
        'Panel1256
        '
        Me.Panel1256.BackColor = System.Drawing.Color.White
        Me.Panel1256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1256.Location = New System.Drawing.Point(196, 14)
        Me.Panel1256.Name = "Panel1256"
        Me.Panel1256.Size = New System.Drawing.Size(15, 15)
        Me.Panel1256.TabIndex = 31
        '
        'Panel1257
        '
        Me.Panel1257.BackColor = System.Drawing.Color.White
        Me.Panel1257.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1257.Location = New System.Drawing.Point(182, 14)
        Me.Panel1257.Name = "Panel1257"
        Me.Panel1257.Size = New System.Drawing.Size(15, 15)
        Me.Panel1257.TabIndex = 36
        '
        'Panel1258
        '
        Me.Panel1258.BackColor = System.Drawing.Color.White
        Me.Panel1258.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1258.Location = New System.Drawing.Point(168, 14)
        Me.Panel1258.Name = "Panel1258"
        Me.Panel1258.Size = New System.Drawing.Size(15, 15)
        Me.Panel1258.TabIndex = 30
        '
        'Panel1259
        '
        Me.Panel1259.BackColor = System.Drawing.Color.White
        Me.Panel1259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1259.Location = New System.Drawing.Point(154, 14)
        Me.Panel1259.Name = "Panel1259"
        Me.Panel1259.Size = New System.Drawing.Size(15, 15)
        Me.Panel1259.TabIndex = 29
        '
        'Panel1260
        '
        Me.Panel1260.BackColor = System.Drawing.Color.White
        Me.Panel1260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1260.Location = New System.Drawing.Point(140, 14)
        Me.Panel1260.Name = "Panel1260"
        Me.Panel1260.Size = New System.Drawing.Size(15, 15)
        Me.Panel1260.TabIndex = 28
        '
        'Panel1261
        '
        Me.Panel1261.BackColor = System.Drawing.Color.White
        Me.Panel1261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1261.Location = New System.Drawing.Point(126, 14)
        Me.Panel1261.Name = "Panel1261"
        Me.Panel1261.Size = New System.Drawing.Size(15, 15)
        Me.Panel1261.TabIndex = 35
        '
        'Panel1262
        '
        Me.Panel1262.BackColor = System.Drawing.Color.White
        Me.Panel1262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1262.Location = New System.Drawing.Point(112, 14)
        Me.Panel1262.Name = "Panel1262"
        Me.Panel1262.Size = New System.Drawing.Size(15, 15)
        Me.Panel1262.TabIndex = 27
        '
        'Panel1263
        '
        Me.Panel1263.BackColor = System.Drawing.Color.White
        Me.Panel1263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1263.Location = New System.Drawing.Point(98, 14)
        Me.Panel1263.Name = "Panel1263"
        Me.Panel1263.Size = New System.Drawing.Size(15, 15)
        Me.Panel1263.TabIndex = 26
        '
        'Panel1264
        '
        Me.Panel1264.BackColor = System.Drawing.Color.White
        Me.Panel1264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1264.Location = New System.Drawing.Point(84, 14)
        Me.Panel1264.Name = "Panel1264"
        Me.Panel1264.Size = New System.Drawing.Size(15, 15)
        Me.Panel1264.TabIndex = 25
        '
        'Panel1265
        '
        Me.Panel1265.BackColor = System.Drawing.Color.White
        Me.Panel1265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1265.Location = New System.Drawing.Point(70, 14)
        Me.Panel1265.Name = "Panel1265"
        Me.Panel1265.Size = New System.Drawing.Size(15, 15)
        Me.Panel1265.TabIndex = 32
        '
        'Panel1266
        '
        Me.Panel1266.BackColor = System.Drawing.Color.White
        Me.Panel1266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1266.Location = New System.Drawing.Point(56, 14)
        Me.Panel1266.Name = "Panel1266"
        Me.Panel1266.Size = New System.Drawing.Size(15, 15)
        Me.Panel1266.TabIndex = 24
        '
        'Panel1267
        '
        Me.Panel1267.BackColor = System.Drawing.Color.White
        Me.Panel1267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1267.Location = New System.Drawing.Point(42, 14)
        Me.Panel1267.Name = "Panel1267"
    End Sub
End Class
