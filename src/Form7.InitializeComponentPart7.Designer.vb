Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Panel992
        '
        Me.Panel992.Size = New System.Drawing.Size(15, 15)
        Me.Panel992.TabIndex = 237
        '
        'Panel993
        '
        Me.Panel993.BackColor = System.Drawing.Color.White
        Me.Panel993.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel993.Location = New System.Drawing.Point(98, 140)
        Me.Panel993.Name = "Panel993"
        Me.Panel993.Size = New System.Drawing.Size(15, 15)
        Me.Panel993.TabIndex = 236
        '
        'Panel994
        '
        Me.Panel994.BackColor = System.Drawing.Color.White
        Me.Panel994.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel994.Location = New System.Drawing.Point(84, 140)
        Me.Panel994.Name = "Panel994"
        Me.Panel994.Size = New System.Drawing.Size(15, 15)
        Me.Panel994.TabIndex = 235
        '
        'Panel995
        '
        Me.Panel995.BackColor = System.Drawing.Color.White
        Me.Panel995.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel995.Location = New System.Drawing.Point(70, 140)
        Me.Panel995.Name = "Panel995"
        Me.Panel995.Size = New System.Drawing.Size(15, 15)
        Me.Panel995.TabIndex = 242
        '
        'Panel996
        '
        Me.Panel996.BackColor = System.Drawing.Color.White
        Me.Panel996.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel996.Location = New System.Drawing.Point(56, 140)
        Me.Panel996.Name = "Panel996"
        Me.Panel996.Size = New System.Drawing.Size(15, 15)
        Me.Panel996.TabIndex = 234
        '
        'Panel997
        '
        Me.Panel997.BackColor = System.Drawing.Color.White
        Me.Panel997.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel997.Location = New System.Drawing.Point(42, 140)
        Me.Panel997.Name = "Panel997"
        Me.Panel997.Size = New System.Drawing.Size(15, 15)
        Me.Panel997.TabIndex = 233
        '
        'Panel998
        '
        Me.Panel998.BackColor = System.Drawing.Color.White
        Me.Panel998.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel998.Location = New System.Drawing.Point(28, 140)
        Me.Panel998.Name = "Panel998"
        Me.Panel998.Size = New System.Drawing.Size(15, 15)
        Me.Panel998.TabIndex = 232
        '
        'Panel999
        '
        Me.Panel999.BackColor = System.Drawing.Color.White
        Me.Panel999.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel999.Location = New System.Drawing.Point(14, 140)
        Me.Panel999.Name = "Panel999"
        Me.Panel999.Size = New System.Drawing.Size(15, 15)
        Me.Panel999.TabIndex = 231
        '
        'Panel1000
        '
        Me.Panel1000.BackColor = System.Drawing.Color.White
        Me.Panel1000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1000.Location = New System.Drawing.Point(0, 140)
        Me.Panel1000.Name = "Panel1000"
        Me.Panel1000.Size = New System.Drawing.Size(15, 15)
        Me.Panel1000.TabIndex = 230
        '
        'Panel1001
        '
        Me.Panel1001.BackColor = System.Drawing.Color.White
        Me.Panel1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1001.Location = New System.Drawing.Point(406, 126)
        Me.Panel1001.Name = "Panel1001"
        Me.Panel1001.Size = New System.Drawing.Size(15, 15)
        Me.Panel1001.TabIndex = 229
        '
        'Panel1002
        '
        Me.Panel1002.BackColor = System.Drawing.Color.White
        Me.Panel1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1002.Location = New System.Drawing.Point(392, 126)
        Me.Panel1002.Name = "Panel1002"
        Me.Panel1002.Size = New System.Drawing.Size(15, 15)
        Me.Panel1002.TabIndex = 228
        '
        'Panel1003
        '
        Me.Panel1003.BackColor = System.Drawing.Color.White
        Me.Panel1003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1003.Location = New System.Drawing.Point(378, 126)
        Me.Panel1003.Name = "Panel1003"
        Me.Panel1003.Size = New System.Drawing.Size(15, 15)
        Me.Panel1003.TabIndex = 227
        '
        'Panel1004
        '
        Me.Panel1004.BackColor = System.Drawing.Color.White
        Me.Panel1004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1004.Location = New System.Drawing.Point(364, 126)
        Me.Panel1004.Name = "Panel1004"
        Me.Panel1004.Size = New System.Drawing.Size(15, 15)
        Me.Panel1004.TabIndex = 226
        '
        'Panel1005
        '
        Me.Panel1005.BackColor = System.Drawing.Color.White
        Me.Panel1005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1005.Location = New System.Drawing.Point(350, 126)
        Me.Panel1005.Name = "Panel1005"
        Me.Panel1005.Size = New System.Drawing.Size(15, 15)
        Me.Panel1005.TabIndex = 225
        '
        'Panel1006
        '
        Me.Panel1006.BackColor = System.Drawing.Color.White
        Me.Panel1006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1006.Location = New System.Drawing.Point(336, 126)
        Me.Panel1006.Name = "Panel1006"
        Me.Panel1006.Size = New System.Drawing.Size(15, 15)
        Me.Panel1006.TabIndex = 224
        '
        'Panel1007
        '
        Me.Panel1007.BackColor = System.Drawing.Color.White
        Me.Panel1007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1007.Location = New System.Drawing.Point(322, 126)
        Me.Panel1007.Name = "Panel1007"
        Me.Panel1007.Size = New System.Drawing.Size(15, 15)
        Me.Panel1007.TabIndex = 223
        '
        'Panel1008
        '
        Me.Panel1008.BackColor = System.Drawing.Color.White
        Me.Panel1008.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1008.Location = New System.Drawing.Point(308, 126)
        Me.Panel1008.Name = "Panel1008"
        Me.Panel1008.Size = New System.Drawing.Size(15, 15)
        Me.Panel1008.TabIndex = 222
        '
        'Panel1009
        '
        Me.Panel1009.BackColor = System.Drawing.Color.White
        Me.Panel1009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1009.Location = New System.Drawing.Point(294, 126)
        Me.Panel1009.Name = "Panel1009"
        Me.Panel1009.Size = New System.Drawing.Size(15, 15)
        Me.Panel1009.TabIndex = 221
        '
        'Panel1010
        '
        Me.Panel1010.BackColor = System.Drawing.Color.White
        Me.Panel1010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1010.Location = New System.Drawing.Point(280, 126)
        Me.Panel1010.Name = "Panel1010"
        Me.Panel1010.Size = New System.Drawing.Size(15, 15)
        Me.Panel1010.TabIndex = 220
        '
        'Panel1011
        '
        Me.Panel1011.BackColor = System.Drawing.Color.White
        Me.Panel1011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1011.Location = New System.Drawing.Point(266, 126)
        Me.Panel1011.Name = "Panel1011"
        Me.Panel1011.Size = New System.Drawing.Size(15, 15)
        Me.Panel1011.TabIndex = 219
        '
        'Panel1012
        '
        Me.Panel1012.BackColor = System.Drawing.Color.White
        Me.Panel1012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1012.Location = New System.Drawing.Point(252, 126)
        Me.Panel1012.Name = "Panel1012"
        Me.Panel1012.Size = New System.Drawing.Size(15, 15)
        Me.Panel1012.TabIndex = 218
        '
        'Panel1013
        '
        Me.Panel1013.BackColor = System.Drawing.Color.White
        Me.Panel1013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1013.Location = New System.Drawing.Point(238, 126)
        Me.Panel1013.Name = "Panel1013"
        Me.Panel1013.Size = New System.Drawing.Size(15, 15)
        Me.Panel1013.TabIndex = 217
        '
        'Panel1014
        '
        Me.Panel1014.BackColor = System.Drawing.Color.White
        Me.Panel1014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1014.Location = New System.Drawing.Point(224, 126)
        Me.Panel1014.Name = "Panel1014"
        Me.Panel1014.Size = New System.Drawing.Size(15, 15)
        Me.Panel1014.TabIndex = 214
        '
        'Panel1015
        '
        Me.Panel1015.BackColor = System.Drawing.Color.White
        Me.Panel1015.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1015.Location = New System.Drawing.Point(210, 126)
        Me.Panel1015.Name = "Panel1015"
        Me.Panel1015.Size = New System.Drawing.Size(15, 15)
        Me.Panel1015.TabIndex = 213
        '
        'Panel1016
        '
        Me.Panel1016.BackColor = System.Drawing.Color.White
        Me.Panel1016.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1016.Location = New System.Drawing.Point(196, 126)
        Me.Panel1016.Name = "Panel1016"
        Me.Panel1016.Size = New System.Drawing.Size(15, 15)
        Me.Panel1016.TabIndex = 211
        '
        'Panel1017
        '
        Me.Panel1017.BackColor = System.Drawing.Color.White
        Me.Panel1017.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1017.Location = New System.Drawing.Point(182, 126)
        Me.Panel1017.Name = "Panel1017"
        Me.Panel1017.Size = New System.Drawing.Size(15, 15)
        Me.Panel1017.TabIndex = 216
        '
        'Panel1018
        '
        Me.Panel1018.BackColor = System.Drawing.Color.White
        Me.Panel1018.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1018.Location = New System.Drawing.Point(168, 126)
        Me.Panel1018.Name = "Panel1018"
        Me.Panel1018.Size = New System.Drawing.Size(15, 15)
        Me.Panel1018.TabIndex = 210
        '
        'Panel1019
        '
        Me.Panel1019.BackColor = System.Drawing.Color.White
        Me.Panel1019.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1019.Location = New System.Drawing.Point(154, 126)
        Me.Panel1019.Name = "Panel1019"
        Me.Panel1019.Size = New System.Drawing.Size(15, 15)
        Me.Panel1019.TabIndex = 209
        '
        'Panel1020
        '
        Me.Panel1020.BackColor = System.Drawing.Color.White
        Me.Panel1020.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1020.Location = New System.Drawing.Point(140, 126)
        Me.Panel1020.Name = "Panel1020"
        Me.Panel1020.Size = New System.Drawing.Size(15, 15)
        Me.Panel1020.TabIndex = 208
        '
        'Panel1021
        '
        Me.Panel1021.BackColor = System.Drawing.Color.White
        Me.Panel1021.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1021.Location = New System.Drawing.Point(126, 126)
        Me.Panel1021.Name = "Panel1021"
        Me.Panel1021.Size = New System.Drawing.Size(15, 15)
        Me.Panel1021.TabIndex = 215
        '
        'Panel1022
        '
        Me.Panel1022.BackColor = System.Drawing.Color.White
        Me.Panel1022.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1022.Location = New System.Drawing.Point(112, 126)
        Me.Panel1022.Name = "Panel1022"
        Me.Panel1022.Size = New System.Drawing.Size(15, 15)
        Me.Panel1022.TabIndex = 207
        '
        'Panel1023
        '
        Me.Panel1023.BackColor = System.Drawing.Color.White
        Me.Panel1023.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1023.Location = New System.Drawing.Point(98, 126)
        Me.Panel1023.Name = "Panel1023"
        Me.Panel1023.Size = New System.Drawing.Size(15, 15)
        Me.Panel1023.TabIndex = 206
        '
        'Panel1024
        '
        Me.Panel1024.BackColor = System.Drawing.Color.White
        Me.Panel1024.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1024.Location = New System.Drawing.Point(84, 126)
        Me.Panel1024.Name = "Panel1024"
        Me.Panel1024.Size = New System.Drawing.Size(15, 15)
        Me.Panel1024.TabIndex = 205
        '
        'Panel1025
        '
        Me.Panel1025.BackColor = System.Drawing.Color.White
        Me.Panel1025.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1025.Location = New System.Drawing.Point(70, 126)
        Me.Panel1025.Name = "Panel1025"
        Me.Panel1025.Size = New System.Drawing.Size(15, 15)
        Me.Panel1025.TabIndex = 212
        '
        'Panel1026
        '
        Me.Panel1026.BackColor = System.Drawing.Color.White
        Me.Panel1026.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1026.Location = New System.Drawing.Point(56, 126)
        Me.Panel1026.Name = "Panel1026"
        Me.Panel1026.Size = New System.Drawing.Size(15, 15)
        Me.Panel1026.TabIndex = 204
        '
        'Panel1027
        '
        Me.Panel1027.BackColor = System.Drawing.Color.White
        Me.Panel1027.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1027.Location = New System.Drawing.Point(42, 126)
        Me.Panel1027.Name = "Panel1027"
        Me.Panel1027.Size = New System.Drawing.Size(15, 15)
        Me.Panel1027.TabIndex = 203
        '
        'Panel1028
        '
        Me.Panel1028.BackColor = System.Drawing.Color.White
        Me.Panel1028.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1028.Location = New System.Drawing.Point(28, 126)
        Me.Panel1028.Name = "Panel1028"
        Me.Panel1028.Size = New System.Drawing.Size(15, 15)
        Me.Panel1028.TabIndex = 202
        '
        'Panel1029
        '
        Me.Panel1029.BackColor = System.Drawing.Color.White
        Me.Panel1029.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1029.Location = New System.Drawing.Point(14, 126)
        Me.Panel1029.Name = "Panel1029"
        Me.Panel1029.Size = New System.Drawing.Size(15, 15)
        Me.Panel1029.TabIndex = 201
        '
        'Panel1030
        '
        Me.Panel1030.BackColor = System.Drawing.Color.White
        Me.Panel1030.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1030.Location = New System.Drawing.Point(0, 126)
        Me.Panel1030.Name = "Panel1030"
        Me.Panel1030.Size = New System.Drawing.Size(15, 15)
        Me.Panel1030.TabIndex = 200
        '
        'Panel1031
        '
        Me.Panel1031.BackColor = System.Drawing.Color.White
        Me.Panel1031.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1031.Location = New System.Drawing.Point(406, 112)
        Me.Panel1031.Name = "Panel1031"
        Me.Panel1031.Size = New System.Drawing.Size(15, 15)
        Me.Panel1031.TabIndex = 49
        '
        'Panel1032
        '
        Me.Panel1032.BackColor = System.Drawing.Color.White
        Me.Panel1032.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1032.Location = New System.Drawing.Point(406, 98)
        Me.Panel1032.Name = "Panel1032"
        Me.Panel1032.Size = New System.Drawing.Size(15, 15)
        Me.Panel1032.TabIndex = 49
        '
        'Panel1033
        '
        Me.Panel1033.BackColor = System.Drawing.Color.White
        Me.Panel1033.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1033.Location = New System.Drawing.Point(392, 112)
        Me.Panel1033.Name = "Panel1033"
        Me.Panel1033.Size = New System.Drawing.Size(15, 15)
        Me.Panel1033.TabIndex = 48
        '
        'Panel1034
        '
        Me.Panel1034.BackColor = System.Drawing.Color.White
        Me.Panel1034.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1034.Location = New System.Drawing.Point(406, 84)
        Me.Panel1034.Name = "Panel1034"
        Me.Panel1034.Size = New System.Drawing.Size(15, 15)
        Me.Panel1034.TabIndex = 199
        '
        'Panel1035
        '
        Me.Panel1035.BackColor = System.Drawing.Color.White
        Me.Panel1035.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1035.Location = New System.Drawing.Point(378, 112)
        Me.Panel1035.Name = "Panel1035"
        Me.Panel1035.Size = New System.Drawing.Size(15, 15)
        Me.Panel1035.TabIndex = 47
        '
        'Panel1036
        '
        Me.Panel1036.BackColor = System.Drawing.Color.White
        Me.Panel1036.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1036.Location = New System.Drawing.Point(392, 98)
        Me.Panel1036.Name = "Panel1036"
        Me.Panel1036.Size = New System.Drawing.Size(15, 15)
        Me.Panel1036.TabIndex = 48
        '
        'Panel1037
        '
        Me.Panel1037.BackColor = System.Drawing.Color.White
        Me.Panel1037.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1037.Location = New System.Drawing.Point(364, 112)
        Me.Panel1037.Name = "Panel1037"
        Me.Panel1037.Size = New System.Drawing.Size(15, 15)
        Me.Panel1037.TabIndex = 46
        '
        'Panel1038
        '
        Me.Panel1038.BackColor = System.Drawing.Color.White
        Me.Panel1038.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1038.Location = New System.Drawing.Point(392, 84)
        Me.Panel1038.Name = "Panel1038"
        Me.Panel1038.Size = New System.Drawing.Size(15, 15)
        Me.Panel1038.TabIndex = 198
        '
        'Panel1039
        '
        Me.Panel1039.BackColor = System.Drawing.Color.White
        Me.Panel1039.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1039.Location = New System.Drawing.Point(350, 112)
        Me.Panel1039.Name = "Panel1039"
        Me.Panel1039.Size = New System.Drawing.Size(15, 15)
        Me.Panel1039.TabIndex = 45
        '
        'Panel1040
        '
        Me.Panel1040.BackColor = System.Drawing.Color.White
        Me.Panel1040.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1040.Location = New System.Drawing.Point(378, 98)
        Me.Panel1040.Name = "Panel1040"
        Me.Panel1040.Size = New System.Drawing.Size(15, 15)
        Me.Panel1040.TabIndex = 47
        '
        'Panel1041
        '
        Me.Panel1041.BackColor = System.Drawing.Color.White
        Me.Panel1041.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1041.Location = New System.Drawing.Point(336, 112)
        Me.Panel1041.Name = "Panel1041"
        Me.Panel1041.Size = New System.Drawing.Size(15, 15)
        Me.Panel1041.TabIndex = 44
        '
        'Panel1042
        '
        Me.Panel1042.BackColor = System.Drawing.Color.White
        Me.Panel1042.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1042.Location = New System.Drawing.Point(378, 84)
        Me.Panel1042.Name = "Panel1042"
        Me.Panel1042.Size = New System.Drawing.Size(15, 15)
        Me.Panel1042.TabIndex = 197
        '
        'Panel1043
        '
        Me.Panel1043.BackColor = System.Drawing.Color.White
        Me.Panel1043.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1043.Location = New System.Drawing.Point(322, 112)
        Me.Panel1043.Name = "Panel1043"
        Me.Panel1043.Size = New System.Drawing.Size(15, 15)
        Me.Panel1043.TabIndex = 43
        '
        'Panel1044
        '
        Me.Panel1044.BackColor = System.Drawing.Color.White
        Me.Panel1044.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1044.Location = New System.Drawing.Point(364, 98)
        Me.Panel1044.Name = "Panel1044"
        Me.Panel1044.Size = New System.Drawing.Size(15, 15)
        Me.Panel1044.TabIndex = 46
        '
        'Panel1045
        '
        Me.Panel1045.BackColor = System.Drawing.Color.White
        Me.Panel1045.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1045.Location = New System.Drawing.Point(308, 112)
        Me.Panel1045.Name = "Panel1045"
        Me.Panel1045.Size = New System.Drawing.Size(15, 15)
        Me.Panel1045.TabIndex = 42
        '
        'Panel1046
        '
        Me.Panel1046.BackColor = System.Drawing.Color.White
        Me.Panel1046.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1046.Location = New System.Drawing.Point(364, 84)
        Me.Panel1046.Name = "Panel1046"
        Me.Panel1046.Size = New System.Drawing.Size(15, 15)
        Me.Panel1046.TabIndex = 196
        '
        'Panel1047
        '
        Me.Panel1047.BackColor = System.Drawing.Color.White
        Me.Panel1047.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1047.Location = New System.Drawing.Point(294, 112)
        Me.Panel1047.Name = "Panel1047"
        Me.Panel1047.Size = New System.Drawing.Size(15, 15)
        Me.Panel1047.TabIndex = 41
        '
        'Panel1048
        '
        Me.Panel1048.BackColor = System.Drawing.Color.White
        Me.Panel1048.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1048.Location = New System.Drawing.Point(350, 98)
        Me.Panel1048.Name = "Panel1048"
        Me.Panel1048.Size = New System.Drawing.Size(15, 15)
        Me.Panel1048.TabIndex = 45
        '
        'Panel1049
        '
        Me.Panel1049.BackColor = System.Drawing.Color.White
        Me.Panel1049.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1049.Location = New System.Drawing.Point(280, 112)
        Me.Panel1049.Name = "Panel1049"
        Me.Panel1049.Size = New System.Drawing.Size(15, 15)
        Me.Panel1049.TabIndex = 40
        '
        'Panel1050
        '
        Me.Panel1050.BackColor = System.Drawing.Color.White
        Me.Panel1050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1050.Location = New System.Drawing.Point(350, 84)
        Me.Panel1050.Name = "Panel1050"
        Me.Panel1050.Size = New System.Drawing.Size(15, 15)
        Me.Panel1050.TabIndex = 195
        '
        'Panel1051
        '
        Me.Panel1051.BackColor = System.Drawing.Color.White
        Me.Panel1051.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1051.Location = New System.Drawing.Point(266, 112)
        Me.Panel1051.Name = "Panel1051"
        Me.Panel1051.Size = New System.Drawing.Size(15, 15)
        Me.Panel1051.TabIndex = 39
        '
        'Panel1052
        '
        Me.Panel1052.BackColor = System.Drawing.Color.White
        Me.Panel1052.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1052.Location = New System.Drawing.Point(336, 98)
        Me.Panel1052.Name = "Panel1052"
        Me.Panel1052.Size = New System.Drawing.Size(15, 15)
        Me.Panel1052.TabIndex = 44
        '
        'Panel1053
        '
        Me.Panel1053.BackColor = System.Drawing.Color.White
        Me.Panel1053.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1053.Location = New System.Drawing.Point(252, 112)
        Me.Panel1053.Name = "Panel1053"
        Me.Panel1053.Size = New System.Drawing.Size(15, 15)
        Me.Panel1053.TabIndex = 38
        '
        'Panel1054
        '
        Me.Panel1054.BackColor = System.Drawing.Color.White
        Me.Panel1054.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1054.Location = New System.Drawing.Point(336, 84)
        Me.Panel1054.Name = "Panel1054"
        Me.Panel1054.Size = New System.Drawing.Size(15, 15)
        Me.Panel1054.TabIndex = 194
        '
        'Panel1055
        '
        Me.Panel1055.BackColor = System.Drawing.Color.White
        Me.Panel1055.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1055.Location = New System.Drawing.Point(238, 112)
        Me.Panel1055.Name = "Panel1055"
        Me.Panel1055.Size = New System.Drawing.Size(15, 15)
        Me.Panel1055.TabIndex = 37
        '
        'Panel1056
        '
        Me.Panel1056.BackColor = System.Drawing.Color.White
        Me.Panel1056.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1056.Location = New System.Drawing.Point(322, 98)
        Me.Panel1056.Name = "Panel1056"
        Me.Panel1056.Size = New System.Drawing.Size(15, 15)
        Me.Panel1056.TabIndex = 43
        '
        'Panel1057
        '
        Me.Panel1057.BackColor = System.Drawing.Color.White
        Me.Panel1057.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1057.Location = New System.Drawing.Point(224, 112)
        Me.Panel1057.Name = "Panel1057"
        Me.Panel1057.Size = New System.Drawing.Size(15, 15)
        Me.Panel1057.TabIndex = 34
        '
        'Panel1058
        '
        Me.Panel1058.BackColor = System.Drawing.Color.White
        Me.Panel1058.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1058.Location = New System.Drawing.Point(322, 84)
        Me.Panel1058.Name = "Panel1058"
        Me.Panel1058.Size = New System.Drawing.Size(15, 15)
        Me.Panel1058.TabIndex = 193
        '
        'Panel1059
        '
        Me.Panel1059.BackColor = System.Drawing.Color.White
        Me.Panel1059.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1059.Location = New System.Drawing.Point(210, 112)
        Me.Panel1059.Name = "Panel1059"
        Me.Panel1059.Size = New System.Drawing.Size(15, 15)
        Me.Panel1059.TabIndex = 33
        '
        'Panel1060
        '
        Me.Panel1060.BackColor = System.Drawing.Color.White
        Me.Panel1060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1060.Location = New System.Drawing.Point(308, 98)
        Me.Panel1060.Name = "Panel1060"
        Me.Panel1060.Size = New System.Drawing.Size(15, 15)
        Me.Panel1060.TabIndex = 42
        '
        'Panel1061
        '
        Me.Panel1061.BackColor = System.Drawing.Color.White
        Me.Panel1061.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1061.Location = New System.Drawing.Point(196, 112)
        Me.Panel1061.Name = "Panel1061"
        Me.Panel1061.Size = New System.Drawing.Size(15, 15)
        Me.Panel1061.TabIndex = 31
        '
        'Panel1062
        '
        Me.Panel1062.BackColor = System.Drawing.Color.White
        Me.Panel1062.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1062.Location = New System.Drawing.Point(308, 84)
        Me.Panel1062.Name = "Panel1062"
        Me.Panel1062.Size = New System.Drawing.Size(15, 15)
        Me.Panel1062.TabIndex = 192
        '
        'Panel1063
        '
        Me.Panel1063.BackColor = System.Drawing.Color.White
        Me.Panel1063.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1063.Location = New System.Drawing.Point(182, 112)
        Me.Panel1063.Name = "Panel1063"
        Me.Panel1063.Size = New System.Drawing.Size(15, 15)
        Me.Panel1063.TabIndex = 36
        '
        'Panel1064
        '
        Me.Panel1064.BackColor = System.Drawing.Color.White
        Me.Panel1064.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1064.Location = New System.Drawing.Point(294, 98)
        Me.Panel1064.Name = "Panel1064"
        Me.Panel1064.Size = New System.Drawing.Size(15, 15)
        Me.Panel1064.TabIndex = 41
        '
        'Panel1065
        '
        Me.Panel1065.BackColor = System.Drawing.Color.White
        Me.Panel1065.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1065.Location = New System.Drawing.Point(168, 112)
        Me.Panel1065.Name = "Panel1065"
        Me.Panel1065.Size = New System.Drawing.Size(15, 15)
        Me.Panel1065.TabIndex = 30
        '
        'Panel1066
        '
        Me.Panel1066.BackColor = System.Drawing.Color.White
        Me.Panel1066.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1066.Location = New System.Drawing.Point(294, 84)
        Me.Panel1066.Name = "Panel1066"
        Me.Panel1066.Size = New System.Drawing.Size(15, 15)
        Me.Panel1066.TabIndex = 191
        '
        'Panel1067
        '
        Me.Panel1067.BackColor = System.Drawing.Color.White
        Me.Panel1067.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1067.Location = New System.Drawing.Point(154, 112)
        Me.Panel1067.Name = "Panel1067"
        Me.Panel1067.Size = New System.Drawing.Size(15, 15)
        Me.Panel1067.TabIndex = 29
        '
        'Panel1068
        '
        Me.Panel1068.BackColor = System.Drawing.Color.White
        Me.Panel1068.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1068.Location = New System.Drawing.Point(280, 98)
        Me.Panel1068.Name = "Panel1068"
        Me.Panel1068.Size = New System.Drawing.Size(15, 15)
        Me.Panel1068.TabIndex = 40
        '
        'Panel1069
        '
        Me.Panel1069.BackColor = System.Drawing.Color.White
        Me.Panel1069.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1069.Location = New System.Drawing.Point(140, 112)
        Me.Panel1069.Name = "Panel1069"
        Me.Panel1069.Size = New System.Drawing.Size(15, 15)
        Me.Panel1069.TabIndex = 28
        '
        'Panel1070
        '
        Me.Panel1070.BackColor = System.Drawing.Color.White
        Me.Panel1070.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1070.Location = New System.Drawing.Point(280, 84)
        Me.Panel1070.Name = "Panel1070"
        Me.Panel1070.Size = New System.Drawing.Size(15, 15)
        Me.Panel1070.TabIndex = 190
        '
        'Panel1071
        '
        Me.Panel1071.BackColor = System.Drawing.Color.White
        Me.Panel1071.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1071.Location = New System.Drawing.Point(126, 112)
        Me.Panel1071.Name = "Panel1071"
        Me.Panel1071.Size = New System.Drawing.Size(15, 15)
        Me.Panel1071.TabIndex = 35
        '
        'Panel1072
        '
        Me.Panel1072.BackColor = System.Drawing.Color.White
        Me.Panel1072.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1072.Location = New System.Drawing.Point(266, 98)
        Me.Panel1072.Name = "Panel1072"
        Me.Panel1072.Size = New System.Drawing.Size(15, 15)
        Me.Panel1072.TabIndex = 39
        '
        'Panel1073
        '
        Me.Panel1073.BackColor = System.Drawing.Color.White
        Me.Panel1073.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1073.Location = New System.Drawing.Point(112, 112)
        Me.Panel1073.Name = "Panel1073"
        Me.Panel1073.Size = New System.Drawing.Size(15, 15)
        Me.Panel1073.TabIndex = 27
        '
        'Panel1074
        '
        Me.Panel1074.BackColor = System.Drawing.Color.White
        Me.Panel1074.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1074.Location = New System.Drawing.Point(266, 84)
        Me.Panel1074.Name = "Panel1074"
        Me.Panel1074.Size = New System.Drawing.Size(15, 15)
        Me.Panel1074.TabIndex = 189
        '
        'Panel1075
        '
        Me.Panel1075.BackColor = System.Drawing.Color.White
        Me.Panel1075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1075.Location = New System.Drawing.Point(98, 112)
        Me.Panel1075.Name = "Panel1075"
        Me.Panel1075.Size = New System.Drawing.Size(15, 15)
        Me.Panel1075.TabIndex = 26
        '
        'Panel1076
        '
        Me.Panel1076.BackColor = System.Drawing.Color.White
        Me.Panel1076.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1076.Location = New System.Drawing.Point(252, 98)
        Me.Panel1076.Name = "Panel1076"
        Me.Panel1076.Size = New System.Drawing.Size(15, 15)
        Me.Panel1076.TabIndex = 38
        '
        'Panel1077
        '
        Me.Panel1077.BackColor = System.Drawing.Color.White
        Me.Panel1077.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1077.Location = New System.Drawing.Point(84, 112)
        Me.Panel1077.Name = "Panel1077"
        Me.Panel1077.Size = New System.Drawing.Size(15, 15)
        Me.Panel1077.TabIndex = 25
        '
        'Panel1078
        '
        Me.Panel1078.BackColor = System.Drawing.Color.White
        Me.Panel1078.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1078.Location = New System.Drawing.Point(252, 84)
        Me.Panel1078.Name = "Panel1078"
        Me.Panel1078.Size = New System.Drawing.Size(15, 15)
        Me.Panel1078.TabIndex = 188
        '
        'Panel1079
        '
        Me.Panel1079.BackColor = System.Drawing.Color.White
        Me.Panel1079.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1079.Location = New System.Drawing.Point(70, 112)
        Me.Panel1079.Name = "Panel1079"
        Me.Panel1079.Size = New System.Drawing.Size(15, 15)
        Me.Panel1079.TabIndex = 32
        '
        'Panel1080
        '
        Me.Panel1080.BackColor = System.Drawing.Color.White
        Me.Panel1080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1080.Location = New System.Drawing.Point(238, 98)
        Me.Panel1080.Name = "Panel1080"
        Me.Panel1080.Size = New System.Drawing.Size(15, 15)
        Me.Panel1080.TabIndex = 37
        '
        'Panel1081
        '
        Me.Panel1081.BackColor = System.Drawing.Color.White
        Me.Panel1081.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1081.Location = New System.Drawing.Point(56, 112)
        Me.Panel1081.Name = "Panel1081"
        Me.Panel1081.Size = New System.Drawing.Size(15, 15)
        Me.Panel1081.TabIndex = 24
        '
        'Panel1082
        '
        Me.Panel1082.BackColor = System.Drawing.Color.White
        Me.Panel1082.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1082.Location = New System.Drawing.Point(238, 84)
        Me.Panel1082.Name = "Panel1082"
        Me.Panel1082.Size = New System.Drawing.Size(15, 15)
        Me.Panel1082.TabIndex = 187
        '
        'Panel1083
        '
        Me.Panel1083.BackColor = System.Drawing.Color.White
        Me.Panel1083.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1083.Location = New System.Drawing.Point(42, 112)
        Me.Panel1083.Name = "Panel1083"
        Me.Panel1083.Size = New System.Drawing.Size(15, 15)
        Me.Panel1083.TabIndex = 23
        '
        'Panel1084
        '
        Me.Panel1084.BackColor = System.Drawing.Color.White
        Me.Panel1084.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1084.Location = New System.Drawing.Point(224, 98)
        Me.Panel1084.Name = "Panel1084"
        Me.Panel1084.Size = New System.Drawing.Size(15, 15)
        Me.Panel1084.TabIndex = 34
        '
        'Panel1085
        '
        Me.Panel1085.BackColor = System.Drawing.Color.White
        Me.Panel1085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1085.Location = New System.Drawing.Point(28, 112)
        Me.Panel1085.Name = "Panel1085"
        Me.Panel1085.Size = New System.Drawing.Size(15, 15)
        Me.Panel1085.TabIndex = 22
        '
        'Panel1086
        '
        Me.Panel1086.BackColor = System.Drawing.Color.White
        Me.Panel1086.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1086.Location = New System.Drawing.Point(224, 84)
        Me.Panel1086.Name = "Panel1086"
        Me.Panel1086.Size = New System.Drawing.Size(15, 15)
        Me.Panel1086.TabIndex = 184
        '
        'Panel1087
        '
        Me.Panel1087.BackColor = System.Drawing.Color.White
        Me.Panel1087.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1087.Location = New System.Drawing.Point(14, 112)
        Me.Panel1087.Name = "Panel1087"
        Me.Panel1087.Size = New System.Drawing.Size(15, 15)
        Me.Panel1087.TabIndex = 21
        '
        'Panel1088
        '
        Me.Panel1088.BackColor = System.Drawing.Color.White
        Me.Panel1088.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1088.Location = New System.Drawing.Point(210, 98)
        Me.Panel1088.Name = "Panel1088"
        Me.Panel1088.Size = New System.Drawing.Size(15, 15)
        Me.Panel1088.TabIndex = 33
        '
        'Panel1089
        '
        Me.Panel1089.BackColor = System.Drawing.Color.White
        Me.Panel1089.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1089.Location = New System.Drawing.Point(0, 112)
        Me.Panel1089.Name = "Panel1089"
        Me.Panel1089.Size = New System.Drawing.Size(15, 15)
        Me.Panel1089.TabIndex = 20
        '
        'Panel1090
        '
        Me.Panel1090.BackColor = System.Drawing.Color.White
        Me.Panel1090.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1090.Location = New System.Drawing.Point(210, 84)
        Me.Panel1090.Name = "Panel1090"
        Me.Panel1090.Size = New System.Drawing.Size(15, 15)
        Me.Panel1090.TabIndex = 183
        '
        'Panel1091
        '
        Me.Panel1091.BackColor = System.Drawing.Color.White
        Me.Panel1091.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1091.Location = New System.Drawing.Point(196, 98)
        Me.Panel1091.Name = "Panel1091"
        Me.Panel1091.Size = New System.Drawing.Size(15, 15)
        Me.Panel1091.TabIndex = 31
        '
        'Panel1092
        '
        Me.Panel1092.BackColor = System.Drawing.Color.White
        Me.Panel1092.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1092.Location = New System.Drawing.Point(196, 84)
        Me.Panel1092.Name = "Panel1092"
        Me.Panel1092.Size = New System.Drawing.Size(15, 15)
        Me.Panel1092.TabIndex = 181
        '
        'Panel1093
        '
        Me.Panel1093.BackColor = System.Drawing.Color.White
        Me.Panel1093.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1093.Location = New System.Drawing.Point(182, 98)
        Me.Panel1093.Name = "Panel1093"
        Me.Panel1093.Size = New System.Drawing.Size(15, 15)
        Me.Panel1093.TabIndex = 36
        '
        'Panel1094
        '
        Me.Panel1094.BackColor = System.Drawing.Color.White
        Me.Panel1094.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1094.Location = New System.Drawing.Point(182, 84)
        Me.Panel1094.Name = "Panel1094"
        Me.Panel1094.Size = New System.Drawing.Size(15, 15)
        Me.Panel1094.TabIndex = 186
        '
        'Panel1095
        '
        Me.Panel1095.BackColor = System.Drawing.Color.White
        Me.Panel1095.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1095.Location = New System.Drawing.Point(168, 98)
        Me.Panel1095.Name = "Panel1095"
        Me.Panel1095.Size = New System.Drawing.Size(15, 15)
        Me.Panel1095.TabIndex = 30
        '
        'Panel1096
        '
        Me.Panel1096.BackColor = System.Drawing.Color.White
        Me.Panel1096.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1096.Location = New System.Drawing.Point(168, 84)
        Me.Panel1096.Name = "Panel1096"
        Me.Panel1096.Size = New System.Drawing.Size(15, 15)
        Me.Panel1096.TabIndex = 180
        '
        'Panel1097
        '
        Me.Panel1097.BackColor = System.Drawing.Color.White
        Me.Panel1097.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1097.Location = New System.Drawing.Point(154, 98)
        Me.Panel1097.Name = "Panel1097"
        Me.Panel1097.Size = New System.Drawing.Size(15, 15)
        Me.Panel1097.TabIndex = 29
        '
        'Panel1098
        '
        Me.Panel1098.BackColor = System.Drawing.Color.White
        Me.Panel1098.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1098.Location = New System.Drawing.Point(154, 84)
        Me.Panel1098.Name = "Panel1098"
        Me.Panel1098.Size = New System.Drawing.Size(15, 15)
        Me.Panel1098.TabIndex = 179
        '
        'Panel1099
        '
        Me.Panel1099.BackColor = System.Drawing.Color.White
        Me.Panel1099.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1099.Location = New System.Drawing.Point(140, 98)
        Me.Panel1099.Name = "Panel1099"
        Me.Panel1099.Size = New System.Drawing.Size(15, 15)
        Me.Panel1099.TabIndex = 28
        '
        'Panel1100
        '
        Me.Panel1100.BackColor = System.Drawing.Color.White
        Me.Panel1100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1100.Location = New System.Drawing.Point(140, 84)
        Me.Panel1100.Name = "Panel1100"
        Me.Panel1100.Size = New System.Drawing.Size(15, 15)
        Me.Panel1100.TabIndex = 178
        '
        'Panel1101
        '
        Me.Panel1101.BackColor = System.Drawing.Color.White
        Me.Panel1101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1101.Location = New System.Drawing.Point(126, 98)
        Me.Panel1101.Name = "Panel1101"
        Me.Panel1101.Size = New System.Drawing.Size(15, 15)
        Me.Panel1101.TabIndex = 35
        '
        'Panel1102
        '
        Me.Panel1102.BackColor = System.Drawing.Color.White
        Me.Panel1102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1102.Location = New System.Drawing.Point(126, 84)
        Me.Panel1102.Name = "Panel1102"
        Me.Panel1102.Size = New System.Drawing.Size(15, 15)
        Me.Panel1102.TabIndex = 185
        '
        'Panel1103
        '
        Me.Panel1103.BackColor = System.Drawing.Color.White
        Me.Panel1103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1103.Location = New System.Drawing.Point(112, 98)
        Me.Panel1103.Name = "Panel1103"
        Me.Panel1103.Size = New System.Drawing.Size(15, 15)
        Me.Panel1103.TabIndex = 27
        '
        'Panel1104
        '
        Me.Panel1104.BackColor = System.Drawing.Color.White
        Me.Panel1104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1104.Location = New System.Drawing.Point(112, 84)
        Me.Panel1104.Name = "Panel1104"
        Me.Panel1104.Size = New System.Drawing.Size(15, 15)
        Me.Panel1104.TabIndex = 177
        '
        'Panel1105
        '
        Me.Panel1105.BackColor = System.Drawing.Color.White
        Me.Panel1105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1105.Location = New System.Drawing.Point(98, 98)
        Me.Panel1105.Name = "Panel1105"
        Me.Panel1105.Size = New System.Drawing.Size(15, 15)
        Me.Panel1105.TabIndex = 26
        '
        'Panel1106
        '
        Me.Panel1106.BackColor = System.Drawing.Color.White
        Me.Panel1106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1106.Location = New System.Drawing.Point(98, 84)
        Me.Panel1106.Name = "Panel1106"
        Me.Panel1106.Size = New System.Drawing.Size(15, 15)
        Me.Panel1106.TabIndex = 176
        '
        'Panel1107
        '
        Me.Panel1107.BackColor = System.Drawing.Color.White
        Me.Panel1107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1107.Location = New System.Drawing.Point(84, 98)
        Me.Panel1107.Name = "Panel1107"
        Me.Panel1107.Size = New System.Drawing.Size(15, 15)
        Me.Panel1107.TabIndex = 25
        '
        'Panel1108
        '
        Me.Panel1108.BackColor = System.Drawing.Color.White
        Me.Panel1108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1108.Location = New System.Drawing.Point(84, 84)
        Me.Panel1108.Name = "Panel1108"
        Me.Panel1108.Size = New System.Drawing.Size(15, 15)
        Me.Panel1108.TabIndex = 175
        '
        'Panel1109
        '
        Me.Panel1109.BackColor = System.Drawing.Color.White
        Me.Panel1109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1109.Location = New System.Drawing.Point(70, 98)
        Me.Panel1109.Name = "Panel1109"
        Me.Panel1109.Size = New System.Drawing.Size(15, 15)
        Me.Panel1109.TabIndex = 32
        '
        'Panel1110
        '
        Me.Panel1110.BackColor = System.Drawing.Color.White
        Me.Panel1110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1110.Location = New System.Drawing.Point(70, 84)
        Me.Panel1110.Name = "Panel1110"
        Me.Panel1110.Size = New System.Drawing.Size(15, 15)
        Me.Panel1110.TabIndex = 182
        '
        'Panel1111
        '
        Me.Panel1111.BackColor = System.Drawing.Color.White
        Me.Panel1111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1111.Location = New System.Drawing.Point(56, 98)
        Me.Panel1111.Name = "Panel1111"
        Me.Panel1111.Size = New System.Drawing.Size(15, 15)
        Me.Panel1111.TabIndex = 24
        '
        'Panel1112
        '
        Me.Panel1112.BackColor = System.Drawing.Color.White
        Me.Panel1112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1112.Location = New System.Drawing.Point(56, 84)
        Me.Panel1112.Name = "Panel1112"
        Me.Panel1112.Size = New System.Drawing.Size(15, 15)
        Me.Panel1112.TabIndex = 174
        '
        'Panel1113
        '
        Me.Panel1113.BackColor = System.Drawing.Color.White
        Me.Panel1113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1113.Location = New System.Drawing.Point(42, 98)
        Me.Panel1113.Name = "Panel1113"
        Me.Panel1113.Size = New System.Drawing.Size(15, 15)
        Me.Panel1113.TabIndex = 23
        '
        'Panel1114
        '
        Me.Panel1114.BackColor = System.Drawing.Color.White
        Me.Panel1114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1114.Location = New System.Drawing.Point(42, 84)
        Me.Panel1114.Name = "Panel1114"
        Me.Panel1114.Size = New System.Drawing.Size(15, 15)
        Me.Panel1114.TabIndex = 173
        '
        'Panel1115
        '
        Me.Panel1115.BackColor = System.Drawing.Color.White
        Me.Panel1115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1115.Location = New System.Drawing.Point(28, 98)
        Me.Panel1115.Name = "Panel1115"
        Me.Panel1115.Size = New System.Drawing.Size(15, 15)
        Me.Panel1115.TabIndex = 22
        '
        'Panel1116
        '
        Me.Panel1116.BackColor = System.Drawing.Color.White
        Me.Panel1116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1116.Location = New System.Drawing.Point(28, 84)
        Me.Panel1116.Name = "Panel1116"
        Me.Panel1116.Size = New System.Drawing.Size(15, 15)
        Me.Panel1116.TabIndex = 172
        '
        'Panel1117
        '
        Me.Panel1117.BackColor = System.Drawing.Color.White
        Me.Panel1117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1117.Location = New System.Drawing.Point(14, 98)
        Me.Panel1117.Name = "Panel1117"
        Me.Panel1117.Size = New System.Drawing.Size(15, 15)
        Me.Panel1117.TabIndex = 21
        '
        'Panel1118
        '
        Me.Panel1118.BackColor = System.Drawing.Color.White
        Me.Panel1118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1118.Location = New System.Drawing.Point(14, 84)
        Me.Panel1118.Name = "Panel1118"
        Me.Panel1118.Size = New System.Drawing.Size(15, 15)
        Me.Panel1118.TabIndex = 171
        '
        'Panel1119
        '
        Me.Panel1119.BackColor = System.Drawing.Color.White
        Me.Panel1119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1119.Location = New System.Drawing.Point(0, 98)
        Me.Panel1119.Name = "Panel1119"
        Me.Panel1119.Size = New System.Drawing.Size(15, 15)
        Me.Panel1119.TabIndex = 20
        '
        'Panel1120
        '
        Me.Panel1120.BackColor = System.Drawing.Color.White
        Me.Panel1120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1120.Location = New System.Drawing.Point(0, 84)
        Me.Panel1120.Name = "Panel1120"
        Me.Panel1120.Size = New System.Drawing.Size(15, 15)
        Me.Panel1120.TabIndex = 170
        '
        'Panel1121
        '
        Me.Panel1121.BackColor = System.Drawing.Color.White
        Me.Panel1121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1121.Location = New System.Drawing.Point(406, 70)
        Me.Panel1121.Name = "Panel1121"
        Me.Panel1121.Size = New System.Drawing.Size(15, 15)
        Me.Panel1121.TabIndex = 169
        '
        'Panel1122
        '
        Me.Panel1122.BackColor = System.Drawing.Color.White
        Me.Panel1122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1122.Location = New System.Drawing.Point(392, 70)
        Me.Panel1122.Name = "Panel1122"
        Me.Panel1122.Size = New System.Drawing.Size(15, 15)
        Me.Panel1122.TabIndex = 168
        '
        'Panel1123
        '
        Me.Panel1123.BackColor = System.Drawing.Color.White
        Me.Panel1123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1123.Location = New System.Drawing.Point(378, 70)
        Me.Panel1123.Name = "Panel1123"
        Me.Panel1123.Size = New System.Drawing.Size(15, 15)
        Me.Panel1123.TabIndex = 167
        '
        'Panel1124
        '
        Me.Panel1124.BackColor = System.Drawing.Color.White
        Me.Panel1124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1124.Location = New System.Drawing.Point(364, 70)
        Me.Panel1124.Name = "Panel1124"
        Me.Panel1124.Size = New System.Drawing.Size(15, 15)
        Me.Panel1124.TabIndex = 166
        '
        'Panel1125
        '
        Me.Panel1125.BackColor = System.Drawing.Color.White
        Me.Panel1125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1125.Location = New System.Drawing.Point(350, 70)
        Me.Panel1125.Name = "Panel1125"
        Me.Panel1125.Size = New System.Drawing.Size(15, 15)
        Me.Panel1125.TabIndex = 165
        '
        'Panel1126
        '
        Me.Panel1126.BackColor = System.Drawing.Color.White
        Me.Panel1126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1126.Location = New System.Drawing.Point(336, 70)
        Me.Panel1126.Name = "Panel1126"
        Me.Panel1126.Size = New System.Drawing.Size(15, 15)
        Me.Panel1126.TabIndex = 164
        '
        'Panel1127
        '
        Me.Panel1127.BackColor = System.Drawing.Color.White
        Me.Panel1127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1127.Location = New System.Drawing.Point(322, 70)
        Me.Panel1127.Name = "Panel1127"
        Me.Panel1127.Size = New System.Drawing.Size(15, 15)
        Me.Panel1127.TabIndex = 163
        '
        'Panel1128
        '
        Me.Panel1128.BackColor = System.Drawing.Color.White
        Me.Panel1128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1128.Location = New System.Drawing.Point(308, 70)
        Me.Panel1128.Name = "Panel1128"
        Me.Panel1128.Size = New System.Drawing.Size(15, 15)
        Me.Panel1128.TabIndex = 162
        '
        'Panel1129
        '
        Me.Panel1129.BackColor = System.Drawing.Color.White
        Me.Panel1129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1129.Location = New System.Drawing.Point(294, 70)
        Me.Panel1129.Name = "Panel1129"
        Me.Panel1129.Size = New System.Drawing.Size(15, 15)
        Me.Panel1129.TabIndex = 161
        '
        'Panel1130
        '
        Me.Panel1130.BackColor = System.Drawing.Color.White
        Me.Panel1130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1130.Location = New System.Drawing.Point(280, 70)
        Me.Panel1130.Name = "Panel1130"
        Me.Panel1130.Size = New System.Drawing.Size(15, 15)
        Me.Panel1130.TabIndex = 160
        '
        'Panel1131
        '
        Me.Panel1131.BackColor = System.Drawing.Color.White
        Me.Panel1131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1131.Location = New System.Drawing.Point(266, 70)
        Me.Panel1131.Name = "Panel1131"
        Me.Panel1131.Size = New System.Drawing.Size(15, 15)
        Me.Panel1131.TabIndex = 159
        '
        'Panel1132
        '
        Me.Panel1132.BackColor = System.Drawing.Color.White
        Me.Panel1132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1132.Location = New System.Drawing.Point(252, 70)
        Me.Panel1132.Name = "Panel1132"
        Me.Panel1132.Size = New System.Drawing.Size(15, 15)
        Me.Panel1132.TabIndex = 158
        '
        'Panel1133
        '
        Me.Panel1133.BackColor = System.Drawing.Color.White
        Me.Panel1133.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
