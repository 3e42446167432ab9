Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        '
        'Panel1077
        '
        Me.Panel1077.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1077.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1077.Location = New System.Drawing.Point(84, 112)
        Me.Panel1077.Name = "Panel1077"
        Me.Panel1077.Size = New System.Drawing.Size(15, 15)
        Me.Panel1077.TabIndex = 25
        '
        'Panel1078
        '
        Me.Panel1078.BackColor = System.Drawing.Color.White
        Me.Panel1078.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1078.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1078.Location = New System.Drawing.Point(252, 84)
        Me.Panel1078.Name = "Panel1078"
        Me.Panel1078.Size = New System.Drawing.Size(15, 15)
        Me.Panel1078.TabIndex = 188
        '
        'Panel1079
        '
        Me.Panel1079.BackColor = System.Drawing.Color.White
        Me.Panel1079.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1079.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1079.Location = New System.Drawing.Point(70, 112)
        Me.Panel1079.Name = "Panel1079"
        Me.Panel1079.Size = New System.Drawing.Size(15, 15)
        Me.Panel1079.TabIndex = 32
        '
        'Panel1080
        '
        Me.Panel1080.BackColor = System.Drawing.Color.White
        Me.Panel1080.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1080.Location = New System.Drawing.Point(238, 98)
        Me.Panel1080.Name = "Panel1080"
        Me.Panel1080.Size = New System.Drawing.Size(15, 15)
        Me.Panel1080.TabIndex = 37
        '
        'Panel1081
        '
        Me.Panel1081.BackColor = System.Drawing.Color.White
        Me.Panel1081.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1081.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1081.Location = New System.Drawing.Point(56, 112)
        Me.Panel1081.Name = "Panel1081"
        Me.Panel1081.Size = New System.Drawing.Size(15, 15)
        Me.Panel1081.TabIndex = 24
        '
        'Panel1082
        '
        Me.Panel1082.BackColor = System.Drawing.Color.White
        Me.Panel1082.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1082.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1082.Location = New System.Drawing.Point(238, 84)
        Me.Panel1082.Name = "Panel1082"
        Me.Panel1082.Size = New System.Drawing.Size(15, 15)
        Me.Panel1082.TabIndex = 187
        '
        'Panel1083
        '
        Me.Panel1083.BackColor = System.Drawing.Color.White
        Me.Panel1083.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1083.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1083.Location = New System.Drawing.Point(42, 112)
        Me.Panel1083.Name = "Panel1083"
        Me.Panel1083.Size = New System.Drawing.Size(15, 15)
        Me.Panel1083.TabIndex = 23
        '
        'Panel1084
        '
        Me.Panel1084.BackColor = System.Drawing.Color.White
        Me.Panel1084.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1084.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1084.Location = New System.Drawing.Point(224, 98)
        Me.Panel1084.Name = "Panel1084"
        Me.Panel1084.Size = New System.Drawing.Size(15, 15)
        Me.Panel1084.TabIndex = 34
        '
        'Panel1085
        '
        Me.Panel1085.BackColor = System.Drawing.Color.White
        Me.Panel1085.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1085.Location = New System.Drawing.Point(28, 112)
        Me.Panel1085.Name = "Panel1085"
        Me.Panel1085.Size = New System.Drawing.Size(15, 15)
        Me.Panel1085.TabIndex = 22
        '
        'Panel1086
        '
        Me.Panel1086.BackColor = System.Drawing.Color.White
        Me.Panel1086.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1086.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1086.Location = New System.Drawing.Point(224, 84)
        Me.Panel1086.Name = "Panel1086"
        Me.Panel1086.Size = New System.Drawing.Size(15, 15)
        Me.Panel1086.TabIndex = 184
        '
        'Panel1087
        '
        Me.Panel1087.BackColor = System.Drawing.Color.White
        Me.Panel1087.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1087.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1087.Location = New System.Drawing.Point(14, 112)
        Me.Panel1087.Name = "Panel1087"
        Me.Panel1087.Size = New System.Drawing.Size(15, 15)
        Me.Panel1087.TabIndex = 21
        '
        'Panel1088
        '
        Me.Panel1088.BackColor = System.Drawing.Color.White
        Me.Panel1088.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1088.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1088.Location = New System.Drawing.Point(210, 98)
        Me.Panel1088.Name = "Panel1088"
        Me.Panel1088.Size = New System.Drawing.Size(15, 15)
        Me.Panel1088.TabIndex = 33
        '
        'Panel1089
        '
        Me.Panel1089.BackColor = System.Drawing.Color.White
        Me.Panel1089.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1089.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1089.Location = New System.Drawing.Point(0, 112)
        Me.Panel1089.Name = "Panel1089"
        Me.Panel1089.Size = New System.Drawing.Size(15, 15)
        Me.Panel1089.TabIndex = 20
        '
        'Panel1090
        '
        Me.Panel1090.BackColor = System.Drawing.Color.White
        Me.Panel1090.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1090.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1090.Location = New System.Drawing.Point(210, 84)
        Me.Panel1090.Name = "Panel1090"
        Me.Panel1090.Size = New System.Drawing.Size(15, 15)
        Me.Panel1090.TabIndex = 183
        '
        'Panel1091
        '
        Me.Panel1091.BackColor = System.Drawing.Color.White
        Me.Panel1091.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1091.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1091.Location = New System.Drawing.Point(196, 98)
        Me.Panel1091.Name = "Panel1091"
        Me.Panel1091.Size = New System.Drawing.Size(15, 15)
        Me.Panel1091.TabIndex = 31
        '
        'Panel1092
        '
        Me.Panel1092.BackColor = System.Drawing.Color.White
        Me.Panel1092.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1092.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1092.Location = New System.Drawing.Point(196, 84)
        Me.Panel1092.Name = "Panel1092"
        Me.Panel1092.Size = New System.Drawing.Size(15, 15)
        Me.Panel1092.TabIndex = 181
        '
        'Panel1093
        '
        Me.Panel1093.BackColor = System.Drawing.Color.White
        Me.Panel1093.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1093.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1093.Location = New System.Drawing.Point(182, 98)
        Me.Panel1093.Name = "Panel1093"
        Me.Panel1093.Size = New System.Drawing.Size(15, 15)
        Me.Panel1093.TabIndex = 36
        '
        'Panel1094
        '
        Me.Panel1094.BackColor = System.Drawing.Color.White
        Me.Panel1094.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1094.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1094.Location = New System.Drawing.Point(182, 84)
        Me.Panel1094.Name = "Panel1094"
        Me.Panel1094.Size = New System.Drawing.Size(15, 15)
        Me.Panel1094.TabIndex = 186
        '
        'Panel1095
        '
        Me.Panel1095.BackColor = System.Drawing.Color.White
        Me.Panel1095.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1095.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1095.Location = New System.Drawing.Point(168, 98)
        Me.Panel1095.Name = "Panel1095"
        Me.Panel1095.Size = New System.Drawing.Size(15, 15)
        Me.Panel1095.TabIndex = 30
        '
        'Panel1096
        '
        Me.Panel1096.BackColor = System.Drawing.Color.White
        Me.Panel1096.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1096.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1096.Location = New System.Drawing.Point(168, 84)
        Me.Panel1096.Name = "Panel1096"
        Me.Panel1096.Size = New System.Drawing.Size(15, 15)
        Me.Panel1096.TabIndex = 180
        '
        'Panel1097
        '
        Me.Panel1097.BackColor = System.Drawing.Color.White
        Me.Panel1097.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1097.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1097.Location = New System.Drawing.Point(154, 98)
        Me.Panel1097.Name = "Panel1097"
        Me.Panel1097.Size = New System.Drawing.Size(15, 15)
        Me.Panel1097.TabIndex = 29
        '
        'Panel1098
        '
        Me.Panel1098.BackColor = System.Drawing.Color.White
        Me.Panel1098.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1098.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1098.Location = New System.Drawing.Point(154, 84)
        Me.Panel1098.Name = "Panel1098"
        Me.Panel1098.Size = New System.Drawing.Size(15, 15)
        Me.Panel1098.TabIndex = 179
        '
        'Panel1099
        '
        Me.Panel1099.BackColor = System.Drawing.Color.White
        Me.Panel1099.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1099.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1099.Location = New System.Drawing.Point(140, 98)
        Me.Panel1099.Name = "Panel1099"
        Me.Panel1099.Size = New System.Drawing.Size(15, 15)
        Me.Panel1099.TabIndex = 28
        '
        'Panel1100
        '
        Me.Panel1100.BackColor = System.Drawing.Color.White
        Me.Panel1100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1100.Location = New System.Drawing.Point(140, 84)
        Me.Panel1100.Name = "Panel1100"
        Me.Panel1100.Size = New System.Drawing.Size(15, 15)
        Me.Panel1100.TabIndex = 178
        '
        'Panel1101
        '
        Me.Panel1101.BackColor = System.Drawing.Color.White
        Me.Panel1101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1101.Location = New System.Drawing.Point(126, 98)
        Me.Panel1101.Name = "Panel1101"
        Me.Panel1101.Size = New System.Drawing.Size(15, 15)
        Me.Panel1101.TabIndex = 35
        '
        'Panel1102
        '
        Me.Panel1102.BackColor = System.Drawing.Color.White
        Me.Panel1102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1102.Location = New System.Drawing.Point(126, 84)
        Me.Panel1102.Name = "Panel1102"
        Me.Panel1102.Size = New System.Drawing.Size(15, 15)
        Me.Panel1102.TabIndex = 185
        '
        'Panel1103
        '
        Me.Panel1103.BackColor = System.Drawing.Color.White
        Me.Panel1103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1103.Location = New System.Drawing.Point(112, 98)
        Me.Panel1103.Name = "Panel1103"
        Me.Panel1103.Size = New System.Drawing.Size(15, 15)
        Me.Panel1103.TabIndex = 27
        '
        'Panel1104
        '
        Me.Panel1104.BackColor = System.Drawing.Color.White
        Me.Panel1104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1104.Location = New System.Drawing.Point(112, 84)
        Me.Panel1104.Name = "Panel1104"
        Me.Panel1104.Size = New System.Drawing.Size(15, 15)
        Me.Panel1104.TabIndex = 177
        '
        'Panel1105
        '
        Me.Panel1105.BackColor = System.Drawing.Color.White
        Me.Panel1105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1105.Location = New System.Drawing.Point(98, 98)
        Me.Panel1105.Name = "Panel1105"
        Me.Panel1105.Size = New System.Drawing.Size(15, 15)
        Me.Panel1105.TabIndex = 26
        '
        'Panel1106
        '
        Me.Panel1106.BackColor = System.Drawing.Color.White
        Me.Panel1106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1106.Location = New System.Drawing.Point(98, 84)
        Me.Panel1106.Name = "Panel1106"
        Me.Panel1106.Size = New System.Drawing.Size(15, 15)
        Me.Panel1106.TabIndex = 176
        '
        'Panel1107
        '
        Me.Panel1107.BackColor = System.Drawing.Color.White
        Me.Panel1107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1107.Location = New System.Drawing.Point(84, 98)
        Me.Panel1107.Name = "Panel1107"
        Me.Panel1107.Size = New System.Drawing.Size(15, 15)
        Me.Panel1107.TabIndex = 25
        '
        'Panel1108
        '
        Me.Panel1108.BackColor = System.Drawing.Color.White
        Me.Panel1108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1108.Location = New System.Drawing.Point(84, 84)
        Me.Panel1108.Name = "Panel1108"
        Me.Panel1108.Size = New System.Drawing.Size(15, 15)
        Me.Panel1108.TabIndex = 175
        '
        'Panel1109
        '
        Me.Panel1109.BackColor = System.Drawing.Color.White
        Me.Panel1109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1109.Location = New System.Drawing.Point(70, 98)
        Me.Panel1109.Name = "Panel1109"
        Me.Panel1109.Size = New System.Drawing.Size(15, 15)
        Me.Panel1109.TabIndex = 32
        '
        'Panel1110
        '
        Me.Panel1110.BackColor = System.Drawing.Color.White
        Me.Panel1110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1110.Location = New System.Drawing.Point(70, 84)
        Me.Panel1110.Name = "Panel1110"
        Me.Panel1110.Size = New System.Drawing.Size(15, 15)
        Me.Panel1110.TabIndex = 182
        '
        'Panel1111
        '
        Me.Panel1111.BackColor = System.Drawing.Color.White
        Me.Panel1111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1111.Location = New System.Drawing.Point(56, 98)
        Me.Panel1111.Name = "Panel1111"
        Me.Panel1111.Size = New System.Drawing.Size(15, 15)
        Me.Panel1111.TabIndex = 24
        '
        'Panel1112
        '
        Me.Panel1112.BackColor = System.Drawing.Color.White
        Me.Panel1112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1112.Location = New System.Drawing.Point(56, 84)
        Me.Panel1112.Name = "Panel1112"
        Me.Panel1112.Size = New System.Drawing.Size(15, 15)
        Me.Panel1112.TabIndex = 174
        '
        'Panel1113
        '
        Me.Panel1113.BackColor = System.Drawing.Color.White
        Me.Panel1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1113.Location = New System.Drawing.Point(42, 98)
        Me.Panel1113.Name = "Panel1113"
        Me.Panel1113.Size = New System.Drawing.Size(15, 15)
        Me.Panel1113.TabIndex = 23
        '
        'Panel1114
        '
        Me.Panel1114.BackColor = System.Drawing.Color.White
        Me.Panel1114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1114.Location = New System.Drawing.Point(42, 84)
        Me.Panel1114.Name = "Panel1114"
        Me.Panel1114.Size = New System.Drawing.Size(15, 15)
        Me.Panel1114.TabIndex = 173
        '
        'Panel1115
        '
        Me.Panel1115.BackColor = System.Drawing.Color.White
        Me.Panel1115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1115.Location = New System.Drawing.Point(28, 98)
        Me.Panel1115.Name = "Panel1115"
        Me.Panel1115.Size = New System.Drawing.Size(15, 15)
        Me.Panel1115.TabIndex = 22
        '
        'Panel1116
        '
        Me.Panel1116.BackColor = System.Drawing.Color.White
        Me.Panel1116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1116.Location = New System.Drawing.Point(28, 84)
        Me.Panel1116.Name = "Panel1116"
        Me.Panel1116.Size = New System.Drawing.Size(15, 15)
        Me.Panel1116.TabIndex = 172
        '
        'Panel1117
        '
        Me.Panel1117.BackColor = System.Drawing.Color.White
        Me.Panel1117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1117.Location = New System.Drawing.Point(14, 98)
        Me.Panel1117.Name = "Panel1117"
        Me.Panel1117.Size = New System.Drawing.Size(15, 15)
        Me.Panel1117.TabIndex = 21
        '
        'Panel1118
        '
        Me.Panel1118.BackColor = System.Drawing.Color.White
        Me.Panel1118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1118.Location = New System.Drawing.Point(14, 84)
        Me.Panel1118.Name = "Panel1118"
        Me.Panel1118.Size = New System.Drawing.Size(15, 15)
        Me.Panel1118.TabIndex = 171
        '
        'Panel1119
        '
        Me.Panel1119.BackColor = System.Drawing.Color.White
        Me.Panel1119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1119.Location = New System.Drawing.Point(0, 98)
        Me.Panel1119.Name = "Panel1119"
        Me.Panel1119.Size = New System.Drawing.Size(15, 15)
        Me.Panel1119.TabIndex = 20
        '
        'Panel1120
        '
        Me.Panel1120.BackColor = System.Drawing.Color.White
        Me.Panel1120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1120.Location = New System.Drawing.Point(0, 84)
        Me.Panel1120.Name = "Panel1120"
        Me.Panel1120.Size = New System.Drawing.Size(15, 15)
        Me.Panel1120.TabIndex = 170
        '
        'Panel1121
        '
        Me.Panel1121.BackColor = System.Drawing.Color.White
        Me.Panel1121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1121.Location = New System.Drawing.Point(406, 70)
        Me.Panel1121.Name = "Panel1121"
        Me.Panel1121.Size = New System.Drawing.Size(15, 15)
        Me.Panel1121.TabIndex = 169
        '
        'Panel1122
        '
        Me.Panel1122.BackColor = System.Drawing.Color.White
        Me.Panel1122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1122.Location = New System.Drawing.Point(392, 70)
        Me.Panel1122.Name = "Panel1122"
        Me.Panel1122.Size = New System.Drawing.Size(15, 15)
        Me.Panel1122.TabIndex = 168
        '
        'Panel1123
        '
        Me.Panel1123.BackColor = System.Drawing.Color.White
        Me.Panel1123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1123.Location = New System.Drawing.Point(378, 70)
        Me.Panel1123.Name = "Panel1123"
        Me.Panel1123.Size = New System.Drawing.Size(15, 15)
        Me.Panel1123.TabIndex = 167
        '
        'Panel1124
        '
        Me.Panel1124.BackColor = System.Drawing.Color.White
        Me.Panel1124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1124.Location = New System.Drawing.Point(364, 70)
        Me.Panel1124.Name = "Panel1124"
        Me.Panel1124.Size = New System.Drawing.Size(15, 15)
        Me.Panel1124.TabIndex = 166
        '
        'Panel1125
        '
        Me.Panel1125.BackColor = System.Drawing.Color.White
        Me.Panel1125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1125.Location = New System.Drawing.Point(350, 70)
        Me.Panel1125.Name = "Panel1125"
        Me.Panel1125.Size = New System.Drawing.Size(15, 15)
        Me.Panel1125.TabIndex = 165
        '
        'Panel1126
        '
        Me.Panel1126.BackColor = System.Drawing.Color.White
        Me.Panel1126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1126.Location = New System.Drawing.Point(336, 70)
        Me.Panel1126.Name = "Panel1126"
        Me.Panel1126.Size = New System.Drawing.Size(15, 15)
        Me.Panel1126.TabIndex = 164
        '
        'Panel1127
        '
        Me.Panel1127.BackColor = System.Drawing.Color.White
        Me.Panel1127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1127.Location = New System.Drawing.Point(322, 70)
        Me.Panel1127.Name = "Panel1127"
        Me.Panel1127.Size = New System.Drawing.Size(15, 15)
        Me.Panel1127.TabIndex = 163
        '
        'Panel1128
        '
        Me.Panel1128.BackColor = System.Drawing.Color.White
        Me.Panel1128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1128.Location = New System.Drawing.Point(308, 70)
        Me.Panel1128.Name = "Panel1128"
        Me.Panel1128.Size = New System.Drawing.Size(15, 15)
        Me.Panel1128.TabIndex = 162
        '
        'Panel1129
        '
        Me.Panel1129.BackColor = System.Drawing.Color.White
        Me.Panel1129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1129.Location = New System.Drawing.Point(294, 70)
        Me.Panel1129.Name = "Panel1129"
        Me.Panel1129.Size = New System.Drawing.Size(15, 15)
        Me.Panel1129.TabIndex = 161
        '
        'Panel1130
        '
        Me.Panel1130.BackColor = System.Drawing.Color.White
        Me.Panel1130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1130.Location = New System.Drawing.Point(280, 70)
        Me.Panel1130.Name = "Panel1130"
        Me.Panel1130.Size = New System.Drawing.Size(15, 15)
        Me.Panel1130.TabIndex = 160
        '
        'Panel1131
        '
        Me.Panel1131.BackColor = System.Drawing.Color.White
        Me.Panel1131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1131.Location = New System.Drawing.Point(266, 70)
        Me.Panel1131.Name = "Panel1131"
        Me.Panel1131.Size = New System.Drawing.Size(15, 15)
        Me.Panel1131.TabIndex = 159
        '
        'Panel1132
        '
        Me.Panel1132.BackColor = System.Drawing.Color.White
        Me.Panel1132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1132.Location = New System.Drawing.Point(252, 70)
        Me.Panel1132.Name = "Panel1132"
        Me.Panel1132.Size = New System.Drawing.Size(15, 15)
        Me.Panel1132.TabIndex = 158
        '
        'Panel1133
        '
        Me.Panel1133.BackColor = System.Drawing.Color.White
        Me.Panel1133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1133.Location = New System.Drawing.Point(238, 70)
        Me.Panel1133.Name = "Panel1133"
        Me.Panel1133.Size = New System.Drawing.Size(15, 15)
        Me.Panel1133.TabIndex = 157
        '
        'Panel1134
        '
        Me.Panel1134.BackColor = System.Drawing.Color.White
        Me.Panel1134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1134.Location = New System.Drawing.Point(224, 70)
        Me.Panel1134.Name = "Panel1134"
        Me.Panel1134.Size = New System.Drawing.Size(15, 15)
        Me.Panel1134.TabIndex = 154
        '
        'Panel1135
        '
        Me.Panel1135.BackColor = System.Drawing.Color.White
        Me.Panel1135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1135.Location = New System.Drawing.Point(210, 70)
        Me.Panel1135.Name = "Panel1135"
        Me.Panel1135.Size = New System.Drawing.Size(15, 15)
        Me.Panel1135.TabIndex = 153
        '
        'Panel1136
        '
        Me.Panel1136.BackColor = System.Drawing.Color.White
        Me.Panel1136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1136.Location = New System.Drawing.Point(196, 70)
        Me.Panel1136.Name = "Panel1136"
        Me.Panel1136.Size = New System.Drawing.Size(15, 15)
        Me.Panel1136.TabIndex = 151
        '
        'Panel1137
        '
        Me.Panel1137.BackColor = System.Drawing.Color.White
        Me.Panel1137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1137.Location = New System.Drawing.Point(182, 70)
        Me.Panel1137.Name = "Panel1137"
        Me.Panel1137.Size = New System.Drawing.Size(15, 15)
        Me.Panel1137.TabIndex = 156
        '
        'Panel1138
        '
        Me.Panel1138.BackColor = System.Drawing.Color.White
        Me.Panel1138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1138.Location = New System.Drawing.Point(168, 70)
        Me.Panel1138.Name = "Panel1138"
        Me.Panel1138.Size = New System.Drawing.Size(15, 15)
        Me.Panel1138.TabIndex = 150
        '
        'Panel1139
        '
        Me.Panel1139.BackColor = System.Drawing.Color.White
        Me.Panel1139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1139.Location = New System.Drawing.Point(154, 70)
        Me.Panel1139.Name = "Panel1139"
        Me.Panel1139.Size = New System.Drawing.Size(15, 15)
        Me.Panel1139.TabIndex = 149
        '
        'Panel1140
        '
        Me.Panel1140.BackColor = System.Drawing.Color.White
        Me.Panel1140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1140.Location = New System.Drawing.Point(140, 70)
        Me.Panel1140.Name = "Panel1140"
        Me.Panel1140.Size = New System.Drawing.Size(15, 15)
        Me.Panel1140.TabIndex = 148
        '
        'Panel1141
        '
        Me.Panel1141.BackColor = System.Drawing.Color.White
        Me.Panel1141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1141.Location = New System.Drawing.Point(126, 70)
        Me.Panel1141.Name = "Panel1141"
        Me.Panel1141.Size = New System.Drawing.Size(15, 15)
        Me.Panel1141.TabIndex = 155
        '
        'Panel1142
        '
        Me.Panel1142.BackColor = System.Drawing.Color.White
        Me.Panel1142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1142.Location = New System.Drawing.Point(112, 70)
        Me.Panel1142.Name = "Panel1142"
        Me.Panel1142.Size = New System.Drawing.Size(15, 15)
        Me.Panel1142.TabIndex = 147
        '
        'Panel1143
        '
        Me.Panel1143.BackColor = System.Drawing.Color.White
        Me.Panel1143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1143.Location = New System.Drawing.Point(98, 70)
        Me.Panel1143.Name = "Panel1143"
        Me.Panel1143.Size = New System.Drawing.Size(15, 15)
        Me.Panel1143.TabIndex = 146
        '
        'Panel1144
        '
        Me.Panel1144.BackColor = System.Drawing.Color.White
        Me.Panel1144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1144.Location = New System.Drawing.Point(84, 70)
        Me.Panel1144.Name = "Panel1144"
        Me.Panel1144.Size = New System.Drawing.Size(15, 15)
        Me.Panel1144.TabIndex = 145
        '
        'Panel1145
        '
        Me.Panel1145.BackColor = System.Drawing.Color.White
        Me.Panel1145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1145.Location = New System.Drawing.Point(70, 70)
        Me.Panel1145.Name = "Panel1145"
        Me.Panel1145.Size = New System.Drawing.Size(15, 15)
        Me.Panel1145.TabIndex = 152
        '
        'Panel1146
        '
        Me.Panel1146.BackColor = System.Drawing.Color.White
        Me.Panel1146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1146.Location = New System.Drawing.Point(56, 70)
        Me.Panel1146.Name = "Panel1146"
        Me.Panel1146.Size = New System.Drawing.Size(15, 15)
        Me.Panel1146.TabIndex = 144
        '
        'Panel1147
        '
        Me.Panel1147.BackColor = System.Drawing.Color.White
        Me.Panel1147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1147.Location = New System.Drawing.Point(42, 70)
        Me.Panel1147.Name = "Panel1147"
        Me.Panel1147.Size = New System.Drawing.Size(15, 15)
        Me.Panel1147.TabIndex = 143
        '
        'Panel1148
        '
        Me.Panel1148.BackColor = System.Drawing.Color.White
        Me.Panel1148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1148.Location = New System.Drawing.Point(28, 70)
        Me.Panel1148.Name = "Panel1148"
        Me.Panel1148.Size = New System.Drawing.Size(15, 15)
        Me.Panel1148.TabIndex = 142
        '
        'Panel1149
        '
        Me.Panel1149.BackColor = System.Drawing.Color.White
        Me.Panel1149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1149.Location = New System.Drawing.Point(14, 70)
        Me.Panel1149.Name = "Panel1149"
        Me.Panel1149.Size = New System.Drawing.Size(15, 15)
        Me.Panel1149.TabIndex = 141
        '
        'Panel1150
        '
        Me.Panel1150.BackColor = System.Drawing.Color.White
        Me.Panel1150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1150.Location = New System.Drawing.Point(0, 70)
        Me.Panel1150.Name = "Panel1150"
        Me.Panel1150.Size = New System.Drawing.Size(15, 15)
        Me.Panel1150.TabIndex = 140
        '
        'Panel1151
        '
        Me.Panel1151.BackColor = System.Drawing.Color.White
        Me.Panel1151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1151.Location = New System.Drawing.Point(406, 56)
        Me.Panel1151.Name = "Panel1151"
        Me.Panel1151.Size = New System.Drawing.Size(15, 15)
        Me.Panel1151.TabIndex = 139
        '
        'Panel1152
        '
        Me.Panel1152.BackColor = System.Drawing.Color.White
        Me.Panel1152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1152.Location = New System.Drawing.Point(392, 56)
        Me.Panel1152.Name = "Panel1152"
        Me.Panel1152.Size = New System.Drawing.Size(15, 15)
        Me.Panel1152.TabIndex = 138
        '
        'Panel1153
        '
        Me.Panel1153.BackColor = System.Drawing.Color.White
        Me.Panel1153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1153.Location = New System.Drawing.Point(378, 56)
        Me.Panel1153.Name = "Panel1153"
        Me.Panel1153.Size = New System.Drawing.Size(15, 15)
        Me.Panel1153.TabIndex = 137
        '
        'Panel1154
        '
        Me.Panel1154.BackColor = System.Drawing.Color.White
        Me.Panel1154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1154.Location = New System.Drawing.Point(364, 56)
        Me.Panel1154.Name = "Panel1154"
        Me.Panel1154.Size = New System.Drawing.Size(15, 15)
        Me.Panel1154.TabIndex = 136
        '
        'Panel1155
        '
        Me.Panel1155.BackColor = System.Drawing.Color.White
        Me.Panel1155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1155.Location = New System.Drawing.Point(350, 56)
        Me.Panel1155.Name = "Panel1155"
        Me.Panel1155.Size = New System.Drawing.Size(15, 15)
        Me.Panel1155.TabIndex = 135
        '
        'Panel1156
        '
        Me.Panel1156.BackColor = System.Drawing.Color.White
        Me.Panel1156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1156.Location = New System.Drawing.Point(336, 56)
        Me.Panel1156.Name = "Panel1156"
        Me.Panel1156.Size = New System.Drawing.Size(15, 15)
        Me.Panel1156.TabIndex = 134
        '
        'Panel1157
        '
        Me.Panel1157.BackColor = System.Drawing.Color.White
        Me.Panel1157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1157.Location = New System.Drawing.Point(322, 56)
        Me.Panel1157.Name = "Panel1157"
        Me.Panel1157.Size = New System.Drawing.Size(15, 15)
        Me.Panel1157.TabIndex = 133
        '
        'Panel1158
        '
        Me.Panel1158.BackColor = System.Drawing.Color.White
        Me.Panel1158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1158.Location = New System.Drawing.Point(308, 56)
        Me.Panel1158.Name = "Panel1158"
        Me.Panel1158.Size = New System.Drawing.Size(15, 15)
        Me.Panel1158.TabIndex = 132
        '
        'Panel1159
        '
        Me.Panel1159.BackColor = System.Drawing.Color.White
        Me.Panel1159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1159.Location = New System.Drawing.Point(294, 56)
        Me.Panel1159.Name = "Panel1159"
        Me.Panel1159.Size = New System.Drawing.Size(15, 15)
        Me.Panel1159.TabIndex = 131
        '
        'Panel1160
        '
        Me.Panel1160.BackColor = System.Drawing.Color.White
        Me.Panel1160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1160.Location = New System.Drawing.Point(280, 56)
        Me.Panel1160.Name = "Panel1160"
        Me.Panel1160.Size = New System.Drawing.Size(15, 15)
        Me.Panel1160.TabIndex = 130
        '
        'Panel1161
        '
        Me.Panel1161.BackColor = System.Drawing.Color.White
        Me.Panel1161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1161.Location = New System.Drawing.Point(266, 56)
        Me.Panel1161.Name = "Panel1161"
        Me.Panel1161.Size = New System.Drawing.Size(15, 15)
        Me.Panel1161.TabIndex = 129
        '
        'Panel1162
        '
        Me.Panel1162.BackColor = System.Drawing.Color.White
        Me.Panel1162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1162.Location = New System.Drawing.Point(252, 56)
        Me.Panel1162.Name = "Panel1162"
        Me.Panel1162.Size = New System.Drawing.Size(15, 15)
        Me.Panel1162.TabIndex = 128
        '
        'Panel1163
        '
        Me.Panel1163.BackColor = System.Drawing.Color.White
        Me.Panel1163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1163.Location = New System.Drawing.Point(238, 56)
        Me.Panel1163.Name = "Panel1163"
        Me.Panel1163.Size = New System.Drawing.Size(15, 15)
        Me.Panel1163.TabIndex = 127
        '
        'Panel1164
        '
        Me.Panel1164.BackColor = System.Drawing.Color.White
        Me.Panel1164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1164.Location = New System.Drawing.Point(224, 56)
        Me.Panel1164.Name = "Panel1164"
        Me.Panel1164.Size = New System.Drawing.Size(15, 15)
        Me.Panel1164.TabIndex = 124
        '
        'Panel1165
        '
        Me.Panel1165.BackColor = System.Drawing.Color.White
        Me.Panel1165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1165.Location = New System.Drawing.Point(210, 56)
        Me.Panel1165.Name = "Panel1165"
        Me.Panel1165.Size = New System.Drawing.Size(15, 15)
        Me.Panel1165.TabIndex = 123
        '
        'Panel1166
        '
        Me.Panel1166.BackColor = System.Drawing.Color.White
        Me.Panel1166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1166.Location = New System.Drawing.Point(196, 56)
        Me.Panel1166.Name = "Panel1166"
        Me.Panel1166.Size = New System.Drawing.Size(15, 15)
        Me.Panel1166.TabIndex = 121
        '
        'Panel1167
        '
        Me.Panel1167.BackColor = System.Drawing.Color.White
        Me.Panel1167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1167.Location = New System.Drawing.Point(182, 56)
        Me.Panel1167.Name = "Panel1167"
        Me.Panel1167.Size = New System.Drawing.Size(15, 15)
        Me.Panel1167.TabIndex = 126
        '
        'Panel1168
        '
        Me.Panel1168.BackColor = System.Drawing.Color.White
        Me.Panel1168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1168.Location = New System.Drawing.Point(168, 56)
        Me.Panel1168.Name = "Panel1168"
        Me.Panel1168.Size = New System.Drawing.Size(15, 15)
        Me.Panel1168.TabIndex = 120
        '
        'Panel1169
        '
        Me.Panel1169.BackColor = System.Drawing.Color.White
        Me.Panel1169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1169.Location = New System.Drawing.Point(154, 56)
        Me.Panel1169.Name = "Panel1169"
        Me.Panel1169.Size = New System.Drawing.Size(15, 15)
        Me.Panel1169.TabIndex = 119
        '
        'Panel1170
        '
        Me.Panel1170.BackColor = System.Drawing.Color.White
        Me.Panel1170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1170.Location = New System.Drawing.Point(140, 56)
        Me.Panel1170.Name = "Panel1170"
        Me.Panel1170.Size = New System.Drawing.Size(15, 15)
        Me.Panel1170.TabIndex = 118
        '
        'Panel1171
        '
        Me.Panel1171.BackColor = System.Drawing.Color.White
        Me.Panel1171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1171.Location = New System.Drawing.Point(126, 56)
        Me.Panel1171.Name = "Panel1171"
        Me.Panel1171.Size = New System.Drawing.Size(15, 15)
        Me.Panel1171.TabIndex = 125
        '
        'Panel1172
        '
        Me.Panel1172.BackColor = System.Drawing.Color.White
        Me.Panel1172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1172.Location = New System.Drawing.Point(112, 56)
        Me.Panel1172.Name = "Panel1172"
        Me.Panel1172.Size = New System.Drawing.Size(15, 15)
        Me.Panel1172.TabIndex = 117
        '
        'Panel1173
        '
        Me.Panel1173.BackColor = System.Drawing.Color.White
        Me.Panel1173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1173.Location = New System.Drawing.Point(98, 56)
        Me.Panel1173.Name = "Panel1173"
        Me.Panel1173.Size = New System.Drawing.Size(15, 15)
        Me.Panel1173.TabIndex = 116
        '
        'Panel1174
        '
        Me.Panel1174.BackColor = System.Drawing.Color.White
        Me.Panel1174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1174.Location = New System.Drawing.Point(84, 56)
        Me.Panel1174.Name = "Panel1174"
        Me.Panel1174.Size = New System.Drawing.Size(15, 15)
        Me.Panel1174.TabIndex = 115
        '
        'Panel1175
        '
        Me.Panel1175.BackColor = System.Drawing.Color.White
        Me.Panel1175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1175.Location = New System.Drawing.Point(70, 56)
        Me.Panel1175.Name = "Panel1175"
        Me.Panel1175.Size = New System.Drawing.Size(15, 15)
        Me.Panel1175.TabIndex = 122
        '
        'Panel1176
        '
        Me.Panel1176.BackColor = System.Drawing.Color.White
        Me.Panel1176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1176.Location = New System.Drawing.Point(56, 56)
        Me.Panel1176.Name = "Panel1176"
        Me.Panel1176.Size = New System.Drawing.Size(15, 15)
        Me.Panel1176.TabIndex = 114
        '
        'Panel1177
        '
        Me.Panel1177.BackColor = System.Drawing.Color.White
        Me.Panel1177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1177.Location = New System.Drawing.Point(42, 56)
        Me.Panel1177.Name = "Panel1177"
        Me.Panel1177.Size = New System.Drawing.Size(15, 15)
        Me.Panel1177.TabIndex = 113
        '
        'Panel1178
        '
        Me.Panel1178.BackColor = System.Drawing.Color.White
        Me.Panel1178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1178.Location = New System.Drawing.Point(28, 56)
        Me.Panel1178.Name = "Panel1178"
        Me.Panel1178.Size = New System.Drawing.Size(15, 15)
        Me.Panel1178.TabIndex = 112
        '
        'Panel1179
        '
        Me.Panel1179.BackColor = System.Drawing.Color.White
        Me.Panel1179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1179.Location = New System.Drawing.Point(14, 56)
        Me.Panel1179.Name = "Panel1179"
        Me.Panel1179.Size = New System.Drawing.Size(15, 15)
        Me.Panel1179.TabIndex = 111
        '
        'Panel1180
        '
        Me.Panel1180.BackColor = System.Drawing.Color.White
        Me.Panel1180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1180.Location = New System.Drawing.Point(0, 56)
        Me.Panel1180.Name = "Panel1180"
        Me.Panel1180.Size = New System.Drawing.Size(15, 15)
        Me.Panel1180.TabIndex = 110
        '
        'Panel1181
        '
        Me.Panel1181.BackColor = System.Drawing.Color.White
        Me.Panel1181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1181.Location = New System.Drawing.Point(406, 42)
        Me.Panel1181.Name = "Panel1181"
        Me.Panel1181.Size = New System.Drawing.Size(15, 15)
        Me.Panel1181.TabIndex = 109
        '
        'Panel1182
        '
        Me.Panel1182.BackColor = System.Drawing.Color.White
        Me.Panel1182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1182.Location = New System.Drawing.Point(392, 42)
        Me.Panel1182.Name = "Panel1182"
        Me.Panel1182.Size = New System.Drawing.Size(15, 15)
        Me.Panel1182.TabIndex = 108
        '
        'Panel1183
        '
        Me.Panel1183.BackColor = System.Drawing.Color.White
        Me.Panel1183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1183.Location = New System.Drawing.Point(378, 42)
        Me.Panel1183.Name = "Panel1183"
        Me.Panel1183.Size = New System.Drawing.Size(15, 15)
        Me.Panel1183.TabIndex = 107
        '
        'Panel1184
        '
        Me.Panel1184.BackColor = System.Drawing.Color.White
        Me.Panel1184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1184.Location = New System.Drawing.Point(364, 42)
        Me.Panel1184.Name = "Panel1184"
        Me.Panel1184.Size = New System.Drawing.Size(15, 15)
        Me.Panel1184.TabIndex = 106
        '
        'Panel1185
        '
        Me.Panel1185.BackColor = System.Drawing.Color.White
        Me.Panel1185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1185.Location = New System.Drawing.Point(350, 42)
        Me.Panel1185.Name = "Panel1185"
        Me.Panel1185.Size = New System.Drawing.Size(15, 15)
        Me.Panel1185.TabIndex = 105
        '
        'Panel1186
        '
        Me.Panel1186.BackColor = System.Drawing.Color.White
        Me.Panel1186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1186.Location = New System.Drawing.Point(336, 42)
        Me.Panel1186.Name = "Panel1186"
        Me.Panel1186.Size = New System.Drawing.Size(15, 15)
        Me.Panel1186.TabIndex = 104
        '
        'Panel1187
        '
        Me.Panel1187.BackColor = System.Drawing.Color.White
        Me.Panel1187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1187.Location = New System.Drawing.Point(322, 42)
        Me.Panel1187.Name = "Panel1187"
        Me.Panel1187.Size = New System.Drawing.Size(15, 15)
        Me.Panel1187.TabIndex = 103
        '
        'Panel1188
        '
        Me.Panel1188.BackColor = System.Drawing.Color.White
        Me.Panel1188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1188.Location = New System.Drawing.Point(308, 42)
        Me.Panel1188.Name = "Panel1188"
        Me.Panel1188.Size = New System.Drawing.Size(15, 15)
        Me.Panel1188.TabIndex = 102
        '
        'Panel1189
        '
        Me.Panel1189.BackColor = System.Drawing.Color.White
        Me.Panel1189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1189.Location = New System.Drawing.Point(294, 42)
        Me.Panel1189.Name = "Panel1189"
        Me.Panel1189.Size = New System.Drawing.Size(15, 15)
        Me.Panel1189.TabIndex = 101
        '
        'Panel1190
        '
        Me.Panel1190.BackColor = System.Drawing.Color.White
        Me.Panel1190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1190.Location = New System.Drawing.Point(280, 42)
        Me.Panel1190.Name = "Panel1190"
        Me.Panel1190.Size = New System.Drawing.Size(15, 15)
        Me.Panel1190.TabIndex = 100
        '
        'Panel1191
        '
        Me.Panel1191.BackColor = System.Drawing.Color.White
        Me.Panel1191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1191.Location = New System.Drawing.Point(266, 42)
        Me.Panel1191.Name = "Panel1191"
        Me.Panel1191.Size = New System.Drawing.Size(15, 15)
        Me.Panel1191.TabIndex = 99
        '
        'Panel1192
        '
        Me.Panel1192.BackColor = System.Drawing.Color.White
        Me.Panel1192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1192.Location = New System.Drawing.Point(252, 42)
        Me.Panel1192.Name = "Panel1192"
        Me.Panel1192.Size = New System.Drawing.Size(15, 15)
        Me.Panel1192.TabIndex = 98
        '
        'Panel1193
        '
        Me.Panel1193.BackColor = System.Drawing.Color.White
        Me.Panel1193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1193.Location = New System.Drawing.Point(238, 42)
        Me.Panel1193.Name = "Panel1193"
        Me.Panel1193.Size = New System.Drawing.Size(15, 15)
        Me.Panel1193.TabIndex = 97
        '
        'Panel1194
        '
        Me.Panel1194.BackColor = System.Drawing.Color.White
    End Sub
End Class
