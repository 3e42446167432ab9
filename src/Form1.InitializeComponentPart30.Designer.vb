Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        '
        'Panel959
        '
        Me.Panel959.Size = New System.Drawing.Size(15, 15)
        Me.Panel959.TabIndex = 269
        '
        'Panel960
        '
        Me.Panel960.BackColor = System.Drawing.Color.White
        Me.Panel960.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel960.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel960.Location = New System.Drawing.Point(140, 154)
        Me.Panel960.Name = "Panel960"
        Me.Panel960.Size = New System.Drawing.Size(15, 15)
        Me.Panel960.TabIndex = 268
        '
        'Panel961
        '
        Me.Panel961.BackColor = System.Drawing.Color.White
        Me.Panel961.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel961.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel961.Location = New System.Drawing.Point(126, 154)
        Me.Panel961.Name = "Panel961"
        Me.Panel961.Size = New System.Drawing.Size(15, 15)
        Me.Panel961.TabIndex = 275
        '
        'Panel962
        '
        Me.Panel962.BackColor = System.Drawing.Color.White
        Me.Panel962.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel962.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel962.Location = New System.Drawing.Point(112, 154)
        Me.Panel962.Name = "Panel962"
        Me.Panel962.Size = New System.Drawing.Size(15, 15)
        Me.Panel962.TabIndex = 267
        '
        'Panel963
        '
        Me.Panel963.BackColor = System.Drawing.Color.White
        Me.Panel963.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel963.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel963.Location = New System.Drawing.Point(98, 154)
        Me.Panel963.Name = "Panel963"
        Me.Panel963.Size = New System.Drawing.Size(15, 15)
        Me.Panel963.TabIndex = 266
        '
        'Panel964
        '
        Me.Panel964.BackColor = System.Drawing.Color.White
        Me.Panel964.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel964.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel964.Location = New System.Drawing.Point(84, 154)
        Me.Panel964.Name = "Panel964"
        Me.Panel964.Size = New System.Drawing.Size(15, 15)
        Me.Panel964.TabIndex = 265
        '
        'Panel965
        '
        Me.Panel965.BackColor = System.Drawing.Color.White
        Me.Panel965.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel965.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel965.Location = New System.Drawing.Point(70, 154)
        Me.Panel965.Name = "Panel965"
        Me.Panel965.Size = New System.Drawing.Size(15, 15)
        Me.Panel965.TabIndex = 272
        '
        'Panel966
        '
        Me.Panel966.BackColor = System.Drawing.Color.White
        Me.Panel966.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel966.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel966.Location = New System.Drawing.Point(56, 154)
        Me.Panel966.Name = "Panel966"
        Me.Panel966.Size = New System.Drawing.Size(15, 15)
        Me.Panel966.TabIndex = 264
        '
        'Panel967
        '
        Me.Panel967.BackColor = System.Drawing.Color.White
        Me.Panel967.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel967.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel967.Location = New System.Drawing.Point(42, 154)
        Me.Panel967.Name = "Panel967"
        Me.Panel967.Size = New System.Drawing.Size(15, 15)
        Me.Panel967.TabIndex = 263
        '
        'Panel968
        '
        Me.Panel968.BackColor = System.Drawing.Color.White
        Me.Panel968.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel968.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel968.Location = New System.Drawing.Point(28, 154)
        Me.Panel968.Name = "Panel968"
        Me.Panel968.Size = New System.Drawing.Size(15, 15)
        Me.Panel968.TabIndex = 262
        '
        'Panel969
        '
        Me.Panel969.BackColor = System.Drawing.Color.White
        Me.Panel969.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel969.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel969.Location = New System.Drawing.Point(14, 154)
        Me.Panel969.Name = "Panel969"
        Me.Panel969.Size = New System.Drawing.Size(15, 15)
        Me.Panel969.TabIndex = 261
        '
        'Panel970
        '
        Me.Panel970.BackColor = System.Drawing.Color.White
        Me.Panel970.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel970.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel970.Location = New System.Drawing.Point(0, 154)
        Me.Panel970.Name = "Panel970"
        Me.Panel970.Size = New System.Drawing.Size(15, 15)
        Me.Panel970.TabIndex = 260
        '
        'Panel971
        '
        Me.Panel971.BackColor = System.Drawing.Color.White
        Me.Panel971.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel971.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel971.Location = New System.Drawing.Point(406, 140)
        Me.Panel971.Name = "Panel971"
        Me.Panel971.Size = New System.Drawing.Size(15, 15)
        Me.Panel971.TabIndex = 259
        '
        'Panel972
        '
        Me.Panel972.BackColor = System.Drawing.Color.White
        Me.Panel972.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel972.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel972.Location = New System.Drawing.Point(392, 140)
        Me.Panel972.Name = "Panel972"
        Me.Panel972.Size = New System.Drawing.Size(15, 15)
        Me.Panel972.TabIndex = 258
        '
        'Panel973
        '
        Me.Panel973.BackColor = System.Drawing.Color.White
        Me.Panel973.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel973.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel973.Location = New System.Drawing.Point(378, 140)
        Me.Panel973.Name = "Panel973"
        Me.Panel973.Size = New System.Drawing.Size(15, 15)
        Me.Panel973.TabIndex = 257
        '
        'Panel974
        '
        Me.Panel974.BackColor = System.Drawing.Color.White
        Me.Panel974.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel974.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel974.Location = New System.Drawing.Point(364, 140)
        Me.Panel974.Name = "Panel974"
        Me.Panel974.Size = New System.Drawing.Size(15, 15)
        Me.Panel974.TabIndex = 256
        '
        'Panel975
        '
        Me.Panel975.BackColor = System.Drawing.Color.White
        Me.Panel975.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel975.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel975.Location = New System.Drawing.Point(350, 140)
        Me.Panel975.Name = "Panel975"
        Me.Panel975.Size = New System.Drawing.Size(15, 15)
        Me.Panel975.TabIndex = 255
        '
        'Panel976
        '
        Me.Panel976.BackColor = System.Drawing.Color.White
        Me.Panel976.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel976.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel976.Location = New System.Drawing.Point(336, 140)
        Me.Panel976.Name = "Panel976"
        Me.Panel976.Size = New System.Drawing.Size(15, 15)
        Me.Panel976.TabIndex = 254
        '
        'Panel977
        '
        Me.Panel977.BackColor = System.Drawing.Color.White
        Me.Panel977.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel977.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel977.Location = New System.Drawing.Point(322, 140)
        Me.Panel977.Name = "Panel977"
        Me.Panel977.Size = New System.Drawing.Size(15, 15)
        Me.Panel977.TabIndex = 253
        '
        'Panel978
        '
        Me.Panel978.BackColor = System.Drawing.Color.White
        Me.Panel978.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel978.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel978.Location = New System.Drawing.Point(308, 140)
        Me.Panel978.Name = "Panel978"
        Me.Panel978.Size = New System.Drawing.Size(15, 15)
        Me.Panel978.TabIndex = 252
        '
        'Panel979
        '
        Me.Panel979.BackColor = System.Drawing.Color.White
        Me.Panel979.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel979.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel979.Location = New System.Drawing.Point(294, 140)
        Me.Panel979.Name = "Panel979"
        Me.Panel979.Size = New System.Drawing.Size(15, 15)
        Me.Panel979.TabIndex = 251
        '
        'Panel980
        '
        Me.Panel980.BackColor = System.Drawing.Color.White
        Me.Panel980.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel980.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel980.Location = New System.Drawing.Point(280, 140)
        Me.Panel980.Name = "Panel980"
        Me.Panel980.Size = New System.Drawing.Size(15, 15)
        Me.Panel980.TabIndex = 250
        '
        'Panel981
        '
        Me.Panel981.BackColor = System.Drawing.Color.White
        Me.Panel981.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel981.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel981.Location = New System.Drawing.Point(266, 140)
        Me.Panel981.Name = "Panel981"
        Me.Panel981.Size = New System.Drawing.Size(15, 15)
        Me.Panel981.TabIndex = 249
        '
        'Panel982
        '
        Me.Panel982.BackColor = System.Drawing.Color.White
        Me.Panel982.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel982.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel982.Location = New System.Drawing.Point(252, 140)
        Me.Panel982.Name = "Panel982"
        Me.Panel982.Size = New System.Drawing.Size(15, 15)
        Me.Panel982.TabIndex = 248
        '
        'Panel983
        '
        Me.Panel983.BackColor = System.Drawing.Color.White
        Me.Panel983.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel983.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel983.Location = New System.Drawing.Point(238, 140)
        Me.Panel983.Name = "Panel983"
        Me.Panel983.Size = New System.Drawing.Size(15, 15)
        Me.Panel983.TabIndex = 247
        '
        'Panel984
        '
        Me.Panel984.BackColor = System.Drawing.Color.White
        Me.Panel984.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel984.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel984.Location = New System.Drawing.Point(224, 140)
        Me.Panel984.Name = "Panel984"
        Me.Panel984.Size = New System.Drawing.Size(15, 15)
        Me.Panel984.TabIndex = 244
        '
        'Panel985
        '
        Me.Panel985.BackColor = System.Drawing.Color.White
        Me.Panel985.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel985.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel985.Location = New System.Drawing.Point(210, 140)
        Me.Panel985.Name = "Panel985"
        Me.Panel985.Size = New System.Drawing.Size(15, 15)
        Me.Panel985.TabIndex = 243
        '
        'Panel986
        '
        Me.Panel986.BackColor = System.Drawing.Color.White
        Me.Panel986.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel986.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel986.Location = New System.Drawing.Point(196, 140)
        Me.Panel986.Name = "Panel986"
        Me.Panel986.Size = New System.Drawing.Size(15, 15)
        Me.Panel986.TabIndex = 241
        '
        'Panel987
        '
        Me.Panel987.BackColor = System.Drawing.Color.White
        Me.Panel987.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel987.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel987.Location = New System.Drawing.Point(182, 140)
        Me.Panel987.Name = "Panel987"
        Me.Panel987.Size = New System.Drawing.Size(15, 15)
        Me.Panel987.TabIndex = 246
        '
        'Panel988
        '
        Me.Panel988.BackColor = System.Drawing.Color.White
        Me.Panel988.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel988.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel988.Location = New System.Drawing.Point(168, 140)
        Me.Panel988.Name = "Panel988"
        Me.Panel988.Size = New System.Drawing.Size(15, 15)
        Me.Panel988.TabIndex = 240
        '
        'Panel989
        '
        Me.Panel989.BackColor = System.Drawing.Color.White
        Me.Panel989.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel989.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel989.Location = New System.Drawing.Point(154, 140)
        Me.Panel989.Name = "Panel989"
        Me.Panel989.Size = New System.Drawing.Size(15, 15)
        Me.Panel989.TabIndex = 239
        '
        'Panel990
        '
        Me.Panel990.BackColor = System.Drawing.Color.White
        Me.Panel990.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel990.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel990.Location = New System.Drawing.Point(140, 140)
        Me.Panel990.Name = "Panel990"
        Me.Panel990.Size = New System.Drawing.Size(15, 15)
        Me.Panel990.TabIndex = 238
        '
        'Panel991
        '
        Me.Panel991.BackColor = System.Drawing.Color.White
        Me.Panel991.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel991.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel991.Location = New System.Drawing.Point(126, 140)
        Me.Panel991.Name = "Panel991"
        Me.Panel991.Size = New System.Drawing.Size(15, 15)
        Me.Panel991.TabIndex = 245
        '
        'Panel992
        '
        Me.Panel992.BackColor = System.Drawing.Color.White
        Me.Panel992.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel992.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel992.Location = New System.Drawing.Point(112, 140)
        Me.Panel992.Name = "Panel992"
        Me.Panel992.Size = New System.Drawing.Size(15, 15)
        Me.Panel992.TabIndex = 237
        '
        'Panel993
        '
        Me.Panel993.BackColor = System.Drawing.Color.White
        Me.Panel993.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel993.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel993.Location = New System.Drawing.Point(98, 140)
        Me.Panel993.Name = "Panel993"
        Me.Panel993.Size = New System.Drawing.Size(15, 15)
        Me.Panel993.TabIndex = 236
        '
        'Panel994
        '
        Me.Panel994.BackColor = System.Drawing.Color.White
        Me.Panel994.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel994.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel994.Location = New System.Drawing.Point(84, 140)
        Me.Panel994.Name = "Panel994"
        Me.Panel994.Size = New System.Drawing.Size(15, 15)
        Me.Panel994.TabIndex = 235
        '
        'Panel995
        '
        Me.Panel995.BackColor = System.Drawing.Color.White
        Me.Panel995.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel995.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel995.Location = New System.Drawing.Point(70, 140)
        Me.Panel995.Name = "Panel995"
        Me.Panel995.Size = New System.Drawing.Size(15, 15)
        Me.Panel995.TabIndex = 242
        '
        'Panel996
        '
        Me.Panel996.BackColor = System.Drawing.Color.White
        Me.Panel996.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel996.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel996.Location = New System.Drawing.Point(56, 140)
        Me.Panel996.Name = "Panel996"
        Me.Panel996.Size = New System.Drawing.Size(15, 15)
        Me.Panel996.TabIndex = 234
        '
        'Panel997
        '
        Me.Panel997.BackColor = System.Drawing.Color.White
        Me.Panel997.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel997.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel997.Location = New System.Drawing.Point(42, 140)
        Me.Panel997.Name = "Panel997"
        Me.Panel997.Size = New System.Drawing.Size(15, 15)
        Me.Panel997.TabIndex = 233
        '
        'Panel998
        '
        Me.Panel998.BackColor = System.Drawing.Color.White
        Me.Panel998.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel998.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel998.Location = New System.Drawing.Point(28, 140)
        Me.Panel998.Name = "Panel998"
        Me.Panel998.Size = New System.Drawing.Size(15, 15)
        Me.Panel998.TabIndex = 232
        '
        'Panel999
        '
        Me.Panel999.BackColor = System.Drawing.Color.White
        Me.Panel999.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel999.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel999.Location = New System.Drawing.Point(14, 140)
        Me.Panel999.Name = "Panel999"
        Me.Panel999.Size = New System.Drawing.Size(15, 15)
        Me.Panel999.TabIndex = 231
        '
        'Panel1000
        '
        Me.Panel1000.BackColor = System.Drawing.Color.White
        Me.Panel1000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1000.Location = New System.Drawing.Point(0, 140)
        Me.Panel1000.Name = "Panel1000"
        Me.Panel1000.Size = New System.Drawing.Size(15, 15)
        Me.Panel1000.TabIndex = 230
        '
        'Panel1001
        '
        Me.Panel1001.BackColor = System.Drawing.Color.White
        Me.Panel1001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1001.Location = New System.Drawing.Point(406, 126)
        Me.Panel1001.Name = "Panel1001"
        Me.Panel1001.Size = New System.Drawing.Size(15, 15)
        Me.Panel1001.TabIndex = 229
        '
        'Panel1002
        '
        Me.Panel1002.BackColor = System.Drawing.Color.White
        Me.Panel1002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1002.Location = New System.Drawing.Point(392, 126)
        Me.Panel1002.Name = "Panel1002"
        Me.Panel1002.Size = New System.Drawing.Size(15, 15)
        Me.Panel1002.TabIndex = 228
        '
        'Panel1003
        '
        Me.Panel1003.BackColor = System.Drawing.Color.White
        Me.Panel1003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1003.Location = New System.Drawing.Point(378, 126)
        Me.Panel1003.Name = "Panel1003"
        Me.Panel1003.Size = New System.Drawing.Size(15, 15)
        Me.Panel1003.TabIndex = 227
        '
        'Panel1004
        '
        Me.Panel1004.BackColor = System.Drawing.Color.White
        Me.Panel1004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1004.Location = New System.Drawing.Point(364, 126)
        Me.Panel1004.Name = "Panel1004"
        Me.Panel1004.Size = New System.Drawing.Size(15, 15)
        Me.Panel1004.TabIndex = 226
        '
        'Panel1005
        '
        Me.Panel1005.BackColor = System.Drawing.Color.White
        Me.Panel1005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1005.Location = New System.Drawing.Point(350, 126)
        Me.Panel1005.Name = "Panel1005"
        Me.Panel1005.Size = New System.Drawing.Size(15, 15)
        Me.Panel1005.TabIndex = 225
        '
        'Panel1006
        '
        Me.Panel1006.BackColor = System.Drawing.Color.White
        Me.Panel1006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1006.Location = New System.Drawing.Point(336, 126)
        Me.Panel1006.Name = "Panel1006"
        Me.Panel1006.Size = New System.Drawing.Size(15, 15)
        Me.Panel1006.TabIndex = 224
        '
        'Panel1007
        '
        Me.Panel1007.BackColor = System.Drawing.Color.White
        Me.Panel1007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1007.Location = New System.Drawing.Point(322, 126)
        Me.Panel1007.Name = "Panel1007"
        Me.Panel1007.Size = New System.Drawing.Size(15, 15)
        Me.Panel1007.TabIndex = 223
        '
        'Panel1008
        '
        Me.Panel1008.BackColor = System.Drawing.Color.White
        Me.Panel1008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1008.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1008.Location = New System.Drawing.Point(308, 126)
        Me.Panel1008.Name = "Panel1008"
        Me.Panel1008.Size = New System.Drawing.Size(15, 15)
        Me.Panel1008.TabIndex = 222
        '
        'Panel1009
        '
        Me.Panel1009.BackColor = System.Drawing.Color.White
        Me.Panel1009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1009.Location = New System.Drawing.Point(294, 126)
        Me.Panel1009.Name = "Panel1009"
        Me.Panel1009.Size = New System.Drawing.Size(15, 15)
        Me.Panel1009.TabIndex = 221
        '
        'Panel1010
        '
        Me.Panel1010.BackColor = System.Drawing.Color.White
        Me.Panel1010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1010.Location = New System.Drawing.Point(280, 126)
        Me.Panel1010.Name = "Panel1010"
        Me.Panel1010.Size = New System.Drawing.Size(15, 15)
        Me.Panel1010.TabIndex = 220
        '
        'Panel1011
        '
        Me.Panel1011.BackColor = System.Drawing.Color.White
        Me.Panel1011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1011.Location = New System.Drawing.Point(266, 126)
        Me.Panel1011.Name = "Panel1011"
        Me.Panel1011.Size = New System.Drawing.Size(15, 15)
        Me.Panel1011.TabIndex = 219
        '
        'Panel1012
        '
        Me.Panel1012.BackColor = System.Drawing.Color.White
        Me.Panel1012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1012.Location = New System.Drawing.Point(252, 126)
        Me.Panel1012.Name = "Panel1012"
        Me.Panel1012.Size = New System.Drawing.Size(15, 15)
        Me.Panel1012.TabIndex = 218
        '
        'Panel1013
        '
        Me.Panel1013.BackColor = System.Drawing.Color.White
        Me.Panel1013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1013.Location = New System.Drawing.Point(238, 126)
        Me.Panel1013.Name = "Panel1013"
        Me.Panel1013.Size = New System.Drawing.Size(15, 15)
        Me.Panel1013.TabIndex = 217
        '
        'Panel1014
        '
        Me.Panel1014.BackColor = System.Drawing.Color.White
        Me.Panel1014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1014.Location = New System.Drawing.Point(224, 126)
        Me.Panel1014.Name = "Panel1014"
        Me.Panel1014.Size = New System.Drawing.Size(15, 15)
        Me.Panel1014.TabIndex = 214
        '
        'Panel1015
        '
        Me.Panel1015.BackColor = System.Drawing.Color.White
        Me.Panel1015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1015.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1015.Location = New System.Drawing.Point(210, 126)
        Me.Panel1015.Name = "Panel1015"
        Me.Panel1015.Size = New System.Drawing.Size(15, 15)
        Me.Panel1015.TabIndex = 213
        '
        'Panel1016
        '
        Me.Panel1016.BackColor = System.Drawing.Color.White
        Me.Panel1016.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1016.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1016.Location = New System.Drawing.Point(196, 126)
        Me.Panel1016.Name = "Panel1016"
        Me.Panel1016.Size = New System.Drawing.Size(15, 15)
        Me.Panel1016.TabIndex = 211
        '
        'Panel1017
        '
        Me.Panel1017.BackColor = System.Drawing.Color.White
        Me.Panel1017.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1017.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1017.Location = New System.Drawing.Point(182, 126)
        Me.Panel1017.Name = "Panel1017"
        Me.Panel1017.Size = New System.Drawing.Size(15, 15)
        Me.Panel1017.TabIndex = 216
        '
        'Panel1018
        '
        Me.Panel1018.BackColor = System.Drawing.Color.White
        Me.Panel1018.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1018.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1018.Location = New System.Drawing.Point(168, 126)
        Me.Panel1018.Name = "Panel1018"
        Me.Panel1018.Size = New System.Drawing.Size(15, 15)
        Me.Panel1018.TabIndex = 210
        '
        'Panel1019
        '
        Me.Panel1019.BackColor = System.Drawing.Color.White
        Me.Panel1019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1019.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1019.Location = New System.Drawing.Point(154, 126)
        Me.Panel1019.Name = "Panel1019"
        Me.Panel1019.Size = New System.Drawing.Size(15, 15)
        Me.Panel1019.TabIndex = 209
        '
        'Panel1020
        '
        Me.Panel1020.BackColor = System.Drawing.Color.White
        Me.Panel1020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1020.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1020.Location = New System.Drawing.Point(140, 126)
        Me.Panel1020.Name = "Panel1020"
        Me.Panel1020.Size = New System.Drawing.Size(15, 15)
        Me.Panel1020.TabIndex = 208
        '
        'Panel1021
        '
        Me.Panel1021.BackColor = System.Drawing.Color.White
        Me.Panel1021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1021.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1021.Location = New System.Drawing.Point(126, 126)
        Me.Panel1021.Name = "Panel1021"
        Me.Panel1021.Size = New System.Drawing.Size(15, 15)
        Me.Panel1021.TabIndex = 215
        '
        'Panel1022
        '
        Me.Panel1022.BackColor = System.Drawing.Color.White
        Me.Panel1022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1022.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1022.Location = New System.Drawing.Point(112, 126)
        Me.Panel1022.Name = "Panel1022"
        Me.Panel1022.Size = New System.Drawing.Size(15, 15)
        Me.Panel1022.TabIndex = 207
        '
        'Panel1023
        '
        Me.Panel1023.BackColor = System.Drawing.Color.White
        Me.Panel1023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1023.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1023.Location = New System.Drawing.Point(98, 126)
        Me.Panel1023.Name = "Panel1023"
        Me.Panel1023.Size = New System.Drawing.Size(15, 15)
        Me.Panel1023.TabIndex = 206
        '
        'Panel1024
        '
        Me.Panel1024.BackColor = System.Drawing.Color.White
        Me.Panel1024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1024.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1024.Location = New System.Drawing.Point(84, 126)
        Me.Panel1024.Name = "Panel1024"
        Me.Panel1024.Size = New System.Drawing.Size(15, 15)
        Me.Panel1024.TabIndex = 205
        '
        'Panel1025
        '
        Me.Panel1025.BackColor = System.Drawing.Color.White
        Me.Panel1025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1025.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1025.Location = New System.Drawing.Point(70, 126)
        Me.Panel1025.Name = "Panel1025"
        Me.Panel1025.Size = New System.Drawing.Size(15, 15)
        Me.Panel1025.TabIndex = 212
        '
        'Panel1026
        '
        Me.Panel1026.BackColor = System.Drawing.Color.White
        Me.Panel1026.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1026.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1026.Location = New System.Drawing.Point(56, 126)
        Me.Panel1026.Name = "Panel1026"
        Me.Panel1026.Size = New System.Drawing.Size(15, 15)
        Me.Panel1026.TabIndex = 204
        '
        'Panel1027
        '
        Me.Panel1027.BackColor = System.Drawing.Color.White
        Me.Panel1027.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1027.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1027.Location = New System.Drawing.Point(42, 126)
        Me.Panel1027.Name = "Panel1027"
        Me.Panel1027.Size = New System.Drawing.Size(15, 15)
        Me.Panel1027.TabIndex = 203
        '
        'Panel1028
        '
        Me.Panel1028.BackColor = System.Drawing.Color.White
        Me.Panel1028.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1028.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1028.Location = New System.Drawing.Point(28, 126)
        Me.Panel1028.Name = "Panel1028"
        Me.Panel1028.Size = New System.Drawing.Size(15, 15)
        Me.Panel1028.TabIndex = 202
        '
        'Panel1029
        '
        Me.Panel1029.BackColor = System.Drawing.Color.White
        Me.Panel1029.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1029.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1029.Location = New System.Drawing.Point(14, 126)
        Me.Panel1029.Name = "Panel1029"
        Me.Panel1029.Size = New System.Drawing.Size(15, 15)
        Me.Panel1029.TabIndex = 201
        '
        'Panel1030
        '
        Me.Panel1030.BackColor = System.Drawing.Color.White
        Me.Panel1030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1030.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1030.Location = New System.Drawing.Point(0, 126)
        Me.Panel1030.Name = "Panel1030"
        Me.Panel1030.Size = New System.Drawing.Size(15, 15)
        Me.Panel1030.TabIndex = 200
        '
        'Panel1031
        '
        Me.Panel1031.BackColor = System.Drawing.Color.White
        Me.Panel1031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1031.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1031.Location = New System.Drawing.Point(406, 112)
        Me.Panel1031.Name = "Panel1031"
        Me.Panel1031.Size = New System.Drawing.Size(15, 15)
        Me.Panel1031.TabIndex = 49
        '
        'Panel1032
        '
        Me.Panel1032.BackColor = System.Drawing.Color.White
        Me.Panel1032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1032.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1032.Location = New System.Drawing.Point(406, 98)
        Me.Panel1032.Name = "Panel1032"
        Me.Panel1032.Size = New System.Drawing.Size(15, 15)
        Me.Panel1032.TabIndex = 49
        '
        'Panel1033
        '
        Me.Panel1033.BackColor = System.Drawing.Color.White
        Me.Panel1033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1033.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1033.Location = New System.Drawing.Point(392, 112)
        Me.Panel1033.Name = "Panel1033"
        Me.Panel1033.Size = New System.Drawing.Size(15, 15)
        Me.Panel1033.TabIndex = 48
        '
        'Panel1034
        '
        Me.Panel1034.BackColor = System.Drawing.Color.White
        Me.Panel1034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1034.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1034.Location = New System.Drawing.Point(406, 84)
        Me.Panel1034.Name = "Panel1034"
        Me.Panel1034.Size = New System.Drawing.Size(15, 15)
        Me.Panel1034.TabIndex = 199
        '
        'Panel1035
        '
        Me.Panel1035.BackColor = System.Drawing.Color.White
        Me.Panel1035.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1035.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1035.Location = New System.Drawing.Point(378, 112)
        Me.Panel1035.Name = "Panel1035"
        Me.Panel1035.Size = New System.Drawing.Size(15, 15)
        Me.Panel1035.TabIndex = 47
        '
        'Panel1036
        '
        Me.Panel1036.BackColor = System.Drawing.Color.White
        Me.Panel1036.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1036.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1036.Location = New System.Drawing.Point(392, 98)
        Me.Panel1036.Name = "Panel1036"
        Me.Panel1036.Size = New System.Drawing.Size(15, 15)
        Me.Panel1036.TabIndex = 48
        '
        'Panel1037
        '
        Me.Panel1037.BackColor = System.Drawing.Color.White
        Me.Panel1037.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1037.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1037.Location = New System.Drawing.Point(364, 112)
        Me.Panel1037.Name = "Panel1037"
        Me.Panel1037.Size = New System.Drawing.Size(15, 15)
        Me.Panel1037.TabIndex = 46
        '
        'Panel1038
        '
        Me.Panel1038.BackColor = System.Drawing.Color.White
        Me.Panel1038.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1038.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1038.Location = New System.Drawing.Point(392, 84)
        Me.Panel1038.Name = "Panel1038"
        Me.Panel1038.Size = New System.Drawing.Size(15, 15)
        Me.Panel1038.TabIndex = 198
        '
        'Panel1039
        '
        Me.Panel1039.BackColor = System.Drawing.Color.White
        Me.Panel1039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1039.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1039.Location = New System.Drawing.Point(350, 112)
        Me.Panel1039.Name = "Panel1039"
        Me.Panel1039.Size = New System.Drawing.Size(15, 15)
        Me.Panel1039.TabIndex = 45
        '
        'Panel1040
        '
        Me.Panel1040.BackColor = System.Drawing.Color.White
        Me.Panel1040.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1040.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1040.Location = New System.Drawing.Point(378, 98)
        Me.Panel1040.Name = "Panel1040"
        Me.Panel1040.Size = New System.Drawing.Size(15, 15)
        Me.Panel1040.TabIndex = 47
        '
        'Panel1041
        '
        Me.Panel1041.BackColor = System.Drawing.Color.White
        Me.Panel1041.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1041.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1041.Location = New System.Drawing.Point(336, 112)
        Me.Panel1041.Name = "Panel1041"
        Me.Panel1041.Size = New System.Drawing.Size(15, 15)
        Me.Panel1041.TabIndex = 44
        '
        'Panel1042
        '
        Me.Panel1042.BackColor = System.Drawing.Color.White
        Me.Panel1042.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1042.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1042.Location = New System.Drawing.Point(378, 84)
        Me.Panel1042.Name = "Panel1042"
        Me.Panel1042.Size = New System.Drawing.Size(15, 15)
        Me.Panel1042.TabIndex = 197
        '
        'Panel1043
        '
        Me.Panel1043.BackColor = System.Drawing.Color.White
        Me.Panel1043.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1043.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1043.Location = New System.Drawing.Point(322, 112)
        Me.Panel1043.Name = "Panel1043"
        Me.Panel1043.Size = New System.Drawing.Size(15, 15)
        Me.Panel1043.TabIndex = 43
        '
        'Panel1044
        '
        Me.Panel1044.BackColor = System.Drawing.Color.White
        Me.Panel1044.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1044.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1044.Location = New System.Drawing.Point(364, 98)
        Me.Panel1044.Name = "Panel1044"
        Me.Panel1044.Size = New System.Drawing.Size(15, 15)
        Me.Panel1044.TabIndex = 46
        '
        'Panel1045
        '
        Me.Panel1045.BackColor = System.Drawing.Color.White
        Me.Panel1045.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1045.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1045.Location = New System.Drawing.Point(308, 112)
        Me.Panel1045.Name = "Panel1045"
        Me.Panel1045.Size = New System.Drawing.Size(15, 15)
        Me.Panel1045.TabIndex = 42
        '
        'Panel1046
        '
        Me.Panel1046.BackColor = System.Drawing.Color.White
        Me.Panel1046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1046.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1046.Location = New System.Drawing.Point(364, 84)
        Me.Panel1046.Name = "Panel1046"
        Me.Panel1046.Size = New System.Drawing.Size(15, 15)
        Me.Panel1046.TabIndex = 196
        '
        'Panel1047
        '
        Me.Panel1047.BackColor = System.Drawing.Color.White
        Me.Panel1047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1047.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1047.Location = New System.Drawing.Point(294, 112)
        Me.Panel1047.Name = "Panel1047"
        Me.Panel1047.Size = New System.Drawing.Size(15, 15)
        Me.Panel1047.TabIndex = 41
        '
        'Panel1048
        '
        Me.Panel1048.BackColor = System.Drawing.Color.White
        Me.Panel1048.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1048.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1048.Location = New System.Drawing.Point(350, 98)
        Me.Panel1048.Name = "Panel1048"
        Me.Panel1048.Size = New System.Drawing.Size(15, 15)
        Me.Panel1048.TabIndex = 45
        '
        'Panel1049
        '
        Me.Panel1049.BackColor = System.Drawing.Color.White
        Me.Panel1049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1049.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1049.Location = New System.Drawing.Point(280, 112)
        Me.Panel1049.Name = "Panel1049"
        Me.Panel1049.Size = New System.Drawing.Size(15, 15)
        Me.Panel1049.TabIndex = 40
        '
        'Panel1050
        '
        Me.Panel1050.BackColor = System.Drawing.Color.White
        Me.Panel1050.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1050.Location = New System.Drawing.Point(350, 84)
        Me.Panel1050.Name = "Panel1050"
        Me.Panel1050.Size = New System.Drawing.Size(15, 15)
        Me.Panel1050.TabIndex = 195
        '
        'Panel1051
        '
        Me.Panel1051.BackColor = System.Drawing.Color.White
        Me.Panel1051.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1051.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1051.Location = New System.Drawing.Point(266, 112)
        Me.Panel1051.Name = "Panel1051"
        Me.Panel1051.Size = New System.Drawing.Size(15, 15)
        Me.Panel1051.TabIndex = 39
        '
        'Panel1052
        '
        Me.Panel1052.BackColor = System.Drawing.Color.White
        Me.Panel1052.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1052.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1052.Location = New System.Drawing.Point(336, 98)
        Me.Panel1052.Name = "Panel1052"
        Me.Panel1052.Size = New System.Drawing.Size(15, 15)
        Me.Panel1052.TabIndex = 44
        '
        'Panel1053
        '
        Me.Panel1053.BackColor = System.Drawing.Color.White
        Me.Panel1053.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1053.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1053.Location = New System.Drawing.Point(252, 112)
        Me.Panel1053.Name = "Panel1053"
        Me.Panel1053.Size = New System.Drawing.Size(15, 15)
        Me.Panel1053.TabIndex = 38
        '
        'Panel1054
        '
        Me.Panel1054.BackColor = System.Drawing.Color.White
        Me.Panel1054.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1054.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1054.Location = New System.Drawing.Point(336, 84)
        Me.Panel1054.Name = "Panel1054"
        Me.Panel1054.Size = New System.Drawing.Size(15, 15)
        Me.Panel1054.TabIndex = 194
        '
        'Panel1055
        '
        Me.Panel1055.BackColor = System.Drawing.Color.White
        Me.Panel1055.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1055.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1055.Location = New System.Drawing.Point(238, 112)
        Me.Panel1055.Name = "Panel1055"
        Me.Panel1055.Size = New System.Drawing.Size(15, 15)
        Me.Panel1055.TabIndex = 37
        '
        'Panel1056
        '
        Me.Panel1056.BackColor = System.Drawing.Color.White
        Me.Panel1056.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1056.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1056.Location = New System.Drawing.Point(322, 98)
        Me.Panel1056.Name = "Panel1056"
        Me.Panel1056.Size = New System.Drawing.Size(15, 15)
        Me.Panel1056.TabIndex = 43
        '
        'Panel1057
        '
        Me.Panel1057.BackColor = System.Drawing.Color.White
        Me.Panel1057.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1057.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1057.Location = New System.Drawing.Point(224, 112)
        Me.Panel1057.Name = "Panel1057"
        Me.Panel1057.Size = New System.Drawing.Size(15, 15)
        Me.Panel1057.TabIndex = 34
        '
        'Panel1058
        '
        Me.Panel1058.BackColor = System.Drawing.Color.White
        Me.Panel1058.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1058.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1058.Location = New System.Drawing.Point(322, 84)
        Me.Panel1058.Name = "Panel1058"
        Me.Panel1058.Size = New System.Drawing.Size(15, 15)
        Me.Panel1058.TabIndex = 193
        '
        'Panel1059
        '
        Me.Panel1059.BackColor = System.Drawing.Color.White
        Me.Panel1059.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1059.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1059.Location = New System.Drawing.Point(210, 112)
        Me.Panel1059.Name = "Panel1059"
        Me.Panel1059.Size = New System.Drawing.Size(15, 15)
        Me.Panel1059.TabIndex = 33
        '
        'Panel1060
        '
        Me.Panel1060.BackColor = System.Drawing.Color.White
        Me.Panel1060.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1060.Location = New System.Drawing.Point(308, 98)
        Me.Panel1060.Name = "Panel1060"
        Me.Panel1060.Size = New System.Drawing.Size(15, 15)
        Me.Panel1060.TabIndex = 42
        '
        'Panel1061
        '
        Me.Panel1061.BackColor = System.Drawing.Color.White
        Me.Panel1061.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1061.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1061.Location = New System.Drawing.Point(196, 112)
        Me.Panel1061.Name = "Panel1061"
        Me.Panel1061.Size = New System.Drawing.Size(15, 15)
        Me.Panel1061.TabIndex = 31
        '
        'Panel1062
        '
        Me.Panel1062.BackColor = System.Drawing.Color.White
        Me.Panel1062.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1062.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1062.Location = New System.Drawing.Point(308, 84)
        Me.Panel1062.Name = "Panel1062"
        Me.Panel1062.Size = New System.Drawing.Size(15, 15)
        Me.Panel1062.TabIndex = 192
        '
        'Panel1063
        '
        Me.Panel1063.BackColor = System.Drawing.Color.White
        Me.Panel1063.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1063.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1063.Location = New System.Drawing.Point(182, 112)
        Me.Panel1063.Name = "Panel1063"
        Me.Panel1063.Size = New System.Drawing.Size(15, 15)
        Me.Panel1063.TabIndex = 36
        '
        'Panel1064
        '
        Me.Panel1064.BackColor = System.Drawing.Color.White
        Me.Panel1064.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1064.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1064.Location = New System.Drawing.Point(294, 98)
        Me.Panel1064.Name = "Panel1064"
        Me.Panel1064.Size = New System.Drawing.Size(15, 15)
        Me.Panel1064.TabIndex = 41
        '
        'Panel1065
        '
        Me.Panel1065.BackColor = System.Drawing.Color.White
        Me.Panel1065.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1065.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1065.Location = New System.Drawing.Point(168, 112)
        Me.Panel1065.Name = "Panel1065"
        Me.Panel1065.Size = New System.Drawing.Size(15, 15)
        Me.Panel1065.TabIndex = 30
        '
        'Panel1066
        '
        Me.Panel1066.BackColor = System.Drawing.Color.White
        Me.Panel1066.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1066.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1066.Location = New System.Drawing.Point(294, 84)
        Me.Panel1066.Name = "Panel1066"
        Me.Panel1066.Size = New System.Drawing.Size(15, 15)
        Me.Panel1066.TabIndex = 191
        '
        'Panel1067
        '
        Me.Panel1067.BackColor = System.Drawing.Color.White
        Me.Panel1067.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1067.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1067.Location = New System.Drawing.Point(154, 112)
        Me.Panel1067.Name = "Panel1067"
        Me.Panel1067.Size = New System.Drawing.Size(15, 15)
        Me.Panel1067.TabIndex = 29
        '
        'Panel1068
        '
        Me.Panel1068.BackColor = System.Drawing.Color.White
        Me.Panel1068.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1068.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1068.Location = New System.Drawing.Point(280, 98)
        Me.Panel1068.Name = "Panel1068"
        Me.Panel1068.Size = New System.Drawing.Size(15, 15)
        Me.Panel1068.TabIndex = 40
        '
        'Panel1069
        '
        Me.Panel1069.BackColor = System.Drawing.Color.White
        Me.Panel1069.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1069.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1069.Location = New System.Drawing.Point(140, 112)
        Me.Panel1069.Name = "Panel1069"
        Me.Panel1069.Size = New System.Drawing.Size(15, 15)
        Me.Panel1069.TabIndex = 28
        '
        'Panel1070
        '
        Me.Panel1070.BackColor = System.Drawing.Color.White
        Me.Panel1070.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1070.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1070.Location = New System.Drawing.Point(280, 84)
        Me.Panel1070.Name = "Panel1070"
        Me.Panel1070.Size = New System.Drawing.Size(15, 15)
        Me.Panel1070.TabIndex = 190
        '
        'Panel1071
        '
        Me.Panel1071.BackColor = System.Drawing.Color.White
        Me.Panel1071.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1071.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1071.Location = New System.Drawing.Point(126, 112)
        Me.Panel1071.Name = "Panel1071"
        Me.Panel1071.Size = New System.Drawing.Size(15, 15)
        Me.Panel1071.TabIndex = 35
        '
        'Panel1072
        '
        Me.Panel1072.BackColor = System.Drawing.Color.White
        Me.Panel1072.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1072.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1072.Location = New System.Drawing.Point(266, 98)
        Me.Panel1072.Name = "Panel1072"
        Me.Panel1072.Size = New System.Drawing.Size(15, 15)
        Me.Panel1072.TabIndex = 39
        '
        'Panel1073
        '
        Me.Panel1073.BackColor = System.Drawing.Color.White
        Me.Panel1073.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1073.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1073.Location = New System.Drawing.Point(112, 112)
        Me.Panel1073.Name = "Panel1073"
        Me.Panel1073.Size = New System.Drawing.Size(15, 15)
        Me.Panel1073.TabIndex = 27
        '
        'Panel1074
        '
        Me.Panel1074.BackColor = System.Drawing.Color.White
        Me.Panel1074.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1074.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1074.Location = New System.Drawing.Point(266, 84)
        Me.Panel1074.Name = "Panel1074"
        Me.Panel1074.Size = New System.Drawing.Size(15, 15)
        Me.Panel1074.TabIndex = 189
        '
        'Panel1075
        '
        Me.Panel1075.BackColor = System.Drawing.Color.White
        Me.Panel1075.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1075.Location = New System.Drawing.Point(98, 112)
        Me.Panel1075.Name = "Panel1075"
        Me.Panel1075.Size = New System.Drawing.Size(15, 15)
        Me.Panel1075.TabIndex = 26
        '
        'Panel1076
        '
        Me.Panel1076.BackColor = System.Drawing.Color.White
        Me.Panel1076.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1076.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1076.Location = New System.Drawing.Point(252, 98)
        Me.Panel1076.Name = "Panel1076"
        Me.Panel1076.Size = New System.Drawing.Size(15, 15)
        Me.Panel1076.TabIndex = 38
        '
        'Panel1077
        '
        Me.Panel1077.BackColor = System.Drawing.Color.White
    End Sub
End Class
