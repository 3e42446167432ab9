Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        '
        'Panel159
        '
        Me.Panel159.TabIndex = 173
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.White
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel160.Location = New System.Drawing.Point(0, 98)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(15, 15)
        Me.Panel160.TabIndex = 172
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.Color.White
        Me.Panel121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel121.Location = New System.Drawing.Point(266, 84)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(15, 15)
        Me.Panel121.TabIndex = 171
        '
        'Panel122
        '
        Me.Panel122.BackColor = System.Drawing.Color.White
        Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel122.Location = New System.Drawing.Point(252, 84)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(15, 15)
        Me.Panel122.TabIndex = 170
        '
        'Panel123
        '
        Me.Panel123.BackColor = System.Drawing.Color.White
        Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel123.Location = New System.Drawing.Point(238, 84)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(15, 15)
        Me.Panel123.TabIndex = 169
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.White
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel124.Location = New System.Drawing.Point(224, 84)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(15, 15)
        Me.Panel124.TabIndex = 168
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.White
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel125.Location = New System.Drawing.Point(210, 84)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(15, 15)
        Me.Panel125.TabIndex = 167
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.White
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel126.Location = New System.Drawing.Point(196, 84)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(15, 15)
        Me.Panel126.TabIndex = 166
        '
        'Panel127
        '
        Me.Panel127.BackColor = System.Drawing.Color.White
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel127.Location = New System.Drawing.Point(182, 84)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(15, 15)
        Me.Panel127.TabIndex = 165
        '
        'Panel128
        '
        Me.Panel128.BackColor = System.Drawing.Color.White
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel128.Location = New System.Drawing.Point(168, 84)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(15, 15)
        Me.Panel128.TabIndex = 164
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.White
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel129.Location = New System.Drawing.Point(154, 84)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(15, 15)
        Me.Panel129.TabIndex = 163
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.White
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel130.Location = New System.Drawing.Point(140, 84)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(15, 15)
        Me.Panel130.TabIndex = 162
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.White
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel131.Location = New System.Drawing.Point(126, 84)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(15, 15)
        Me.Panel131.TabIndex = 161
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.White
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel132.Location = New System.Drawing.Point(112, 84)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(15, 15)
        Me.Panel132.TabIndex = 160
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.White
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel133.Location = New System.Drawing.Point(98, 84)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(15, 15)
        Me.Panel133.TabIndex = 159
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.White
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel134.Location = New System.Drawing.Point(84, 84)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(15, 15)
        Me.Panel134.TabIndex = 158
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.White
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel135.Location = New System.Drawing.Point(70, 84)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(15, 15)
        Me.Panel135.TabIndex = 157
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.White
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel136.Location = New System.Drawing.Point(56, 84)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(15, 15)
        Me.Panel136.TabIndex = 156
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.White
        Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel137.Location = New System.Drawing.Point(42, 84)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(15, 15)
        Me.Panel137.TabIndex = 155
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.White
        Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel138.Location = New System.Drawing.Point(28, 84)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(15, 15)
        Me.Panel138.TabIndex = 154
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.White
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel139.Location = New System.Drawing.Point(14, 84)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(15, 15)
        Me.Panel139.TabIndex = 153
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.White
        Me.Panel140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel140.Location = New System.Drawing.Point(0, 84)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(15, 15)
        Me.Panel140.TabIndex = 152
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.White
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel101.Location = New System.Drawing.Point(266, 70)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(15, 15)
        Me.Panel101.TabIndex = 151
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.White
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel102.Location = New System.Drawing.Point(252, 70)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(15, 15)
        Me.Panel102.TabIndex = 150
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.White
        Me.Panel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel103.Location = New System.Drawing.Point(238, 70)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(15, 15)
        Me.Panel103.TabIndex = 149
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.White
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel104.Location = New System.Drawing.Point(224, 70)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(15, 15)
        Me.Panel104.TabIndex = 148
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.White
        Me.Panel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel105.Location = New System.Drawing.Point(210, 70)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(15, 15)
        Me.Panel105.TabIndex = 147
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.White
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel106.Location = New System.Drawing.Point(196, 70)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(15, 15)
        Me.Panel106.TabIndex = 146
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.White
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel107.Location = New System.Drawing.Point(182, 70)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(15, 15)
        Me.Panel107.TabIndex = 145
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.White
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel108.Location = New System.Drawing.Point(168, 70)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(15, 15)
        Me.Panel108.TabIndex = 144
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.White
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel109.Location = New System.Drawing.Point(154, 70)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(15, 15)
        Me.Panel109.TabIndex = 143
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.White
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel110.Location = New System.Drawing.Point(140, 70)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(15, 15)
        Me.Panel110.TabIndex = 142
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.White
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel111.Location = New System.Drawing.Point(126, 70)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(15, 15)
        Me.Panel111.TabIndex = 141
        '
        'Panel112
        '
        Me.Panel112.BackColor = System.Drawing.Color.White
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel112.Location = New System.Drawing.Point(112, 70)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(15, 15)
        Me.Panel112.TabIndex = 140
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.White
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel113.Location = New System.Drawing.Point(98, 70)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(15, 15)
        Me.Panel113.TabIndex = 139
        '
        'Panel114
        '
        Me.Panel114.BackColor = System.Drawing.Color.White
        Me.Panel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel114.Location = New System.Drawing.Point(84, 70)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(15, 15)
        Me.Panel114.TabIndex = 138
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.White
        Me.Panel115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel115.Location = New System.Drawing.Point(70, 70)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(15, 15)
        Me.Panel115.TabIndex = 137
        '
        'Panel116
        '
        Me.Panel116.BackColor = System.Drawing.Color.White
        Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel116.Location = New System.Drawing.Point(56, 70)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(15, 15)
        Me.Panel116.TabIndex = 136
        '
        'Panel117
        '
        Me.Panel117.BackColor = System.Drawing.Color.White
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel117.Location = New System.Drawing.Point(42, 70)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(15, 15)
        Me.Panel117.TabIndex = 135
        '
        'Panel118
        '
        Me.Panel118.BackColor = System.Drawing.Color.White
        Me.Panel118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel118.Location = New System.Drawing.Point(28, 70)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(15, 15)
        Me.Panel118.TabIndex = 134
        '
        'Panel119
        '
        Me.Panel119.BackColor = System.Drawing.Color.White
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel119.Location = New System.Drawing.Point(14, 70)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(15, 15)
        Me.Panel119.TabIndex = 133
        '
        'Panel120
        '
        Me.Panel120.BackColor = System.Drawing.Color.White
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel120.Location = New System.Drawing.Point(0, 70)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(15, 15)
        Me.Panel120.TabIndex = 132
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.White
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel81.Location = New System.Drawing.Point(266, 56)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(15, 15)
        Me.Panel81.TabIndex = 131
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.White
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel82.Location = New System.Drawing.Point(252, 56)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(15, 15)
        Me.Panel82.TabIndex = 130
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.White
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel83.Location = New System.Drawing.Point(238, 56)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(15, 15)
        Me.Panel83.TabIndex = 129
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.White
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel84.Location = New System.Drawing.Point(224, 56)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(15, 15)
        Me.Panel84.TabIndex = 128
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.White
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel85.Location = New System.Drawing.Point(210, 56)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(15, 15)
        Me.Panel85.TabIndex = 127
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.White
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel86.Location = New System.Drawing.Point(196, 56)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(15, 15)
        Me.Panel86.TabIndex = 126
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.White
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel87.Location = New System.Drawing.Point(182, 56)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(15, 15)
        Me.Panel87.TabIndex = 125
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.White
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel88.Location = New System.Drawing.Point(168, 56)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(15, 15)
        Me.Panel88.TabIndex = 124
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.White
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel89.Location = New System.Drawing.Point(154, 56)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(15, 15)
        Me.Panel89.TabIndex = 123
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.White
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel90.Location = New System.Drawing.Point(140, 56)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(15, 15)
        Me.Panel90.TabIndex = 122
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.White
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel91.Location = New System.Drawing.Point(126, 56)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(15, 15)
        Me.Panel91.TabIndex = 121
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.White
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel92.Location = New System.Drawing.Point(112, 56)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(15, 15)
        Me.Panel92.TabIndex = 120
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.White
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel93.Location = New System.Drawing.Point(98, 56)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(15, 15)
        Me.Panel93.TabIndex = 119
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.White
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel94.Location = New System.Drawing.Point(84, 56)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(15, 15)
        Me.Panel94.TabIndex = 118
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.White
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel95.Location = New System.Drawing.Point(70, 56)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(15, 15)
        Me.Panel95.TabIndex = 117
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.White
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel96.Location = New System.Drawing.Point(56, 56)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(15, 15)
        Me.Panel96.TabIndex = 116
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.Color.White
        Me.Panel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel97.Location = New System.Drawing.Point(42, 56)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(15, 15)
        Me.Panel97.TabIndex = 115
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.White
        Me.Panel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel98.Location = New System.Drawing.Point(28, 56)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(15, 15)
        Me.Panel98.TabIndex = 114
        '
        'Panel99
        '
        Me.Panel99.BackColor = System.Drawing.Color.White
        Me.Panel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel99.Location = New System.Drawing.Point(14, 56)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(15, 15)
        Me.Panel99.TabIndex = 113
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.White
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel100.Location = New System.Drawing.Point(0, 56)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(15, 15)
        Me.Panel100.TabIndex = 112
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.White
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel61.Location = New System.Drawing.Point(266, 42)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(15, 15)
        Me.Panel61.TabIndex = 111
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.White
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel62.Location = New System.Drawing.Point(252, 42)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(15, 15)
        Me.Panel62.TabIndex = 110
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.White
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel63.Location = New System.Drawing.Point(238, 42)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(15, 15)
        Me.Panel63.TabIndex = 109
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.White
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel64.Location = New System.Drawing.Point(224, 42)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(15, 15)
        Me.Panel64.TabIndex = 108
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.White
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel65.Location = New System.Drawing.Point(210, 42)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(15, 15)
        Me.Panel65.TabIndex = 107
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.White
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel66.Location = New System.Drawing.Point(196, 42)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(15, 15)
        Me.Panel66.TabIndex = 106
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.White
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel67.Location = New System.Drawing.Point(182, 42)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(15, 15)
        Me.Panel67.TabIndex = 105
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.White
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel68.Location = New System.Drawing.Point(168, 42)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(15, 15)
        Me.Panel68.TabIndex = 104
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.White
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel69.Location = New System.Drawing.Point(154, 42)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(15, 15)
        Me.Panel69.TabIndex = 103
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.White
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel70.Location = New System.Drawing.Point(140, 42)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(15, 15)
        Me.Panel70.TabIndex = 102
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.White
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel71.Location = New System.Drawing.Point(126, 42)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(15, 15)
        Me.Panel71.TabIndex = 101
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.White
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel72.Location = New System.Drawing.Point(112, 42)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(15, 15)
        Me.Panel72.TabIndex = 100
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.White
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel73.Location = New System.Drawing.Point(98, 42)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(15, 15)
        Me.Panel73.TabIndex = 99
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.White
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel74.Location = New System.Drawing.Point(84, 42)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(15, 15)
        Me.Panel74.TabIndex = 98
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.White
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel75.Location = New System.Drawing.Point(70, 42)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(15, 15)
        Me.Panel75.TabIndex = 97
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.White
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel76.Location = New System.Drawing.Point(56, 42)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(15, 15)
        Me.Panel76.TabIndex = 96
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.White
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel77.Location = New System.Drawing.Point(42, 42)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(15, 15)
        Me.Panel77.TabIndex = 95
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.White
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel78.Location = New System.Drawing.Point(28, 42)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(15, 15)
        Me.Panel78.TabIndex = 94
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.White
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel79.Location = New System.Drawing.Point(14, 42)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(15, 15)
        Me.Panel79.TabIndex = 93
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.White
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel80.Location = New System.Drawing.Point(0, 42)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(15, 15)
        Me.Panel80.TabIndex = 92
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.White
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel41.Location = New System.Drawing.Point(266, 28)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(15, 15)
        Me.Panel41.TabIndex = 91
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.White
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel42.Location = New System.Drawing.Point(252, 28)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(15, 15)
        Me.Panel42.TabIndex = 90
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.White
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel43.Location = New System.Drawing.Point(238, 28)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(15, 15)
        Me.Panel43.TabIndex = 89
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.White
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel44.Location = New System.Drawing.Point(224, 28)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(15, 15)
        Me.Panel44.TabIndex = 88
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.White
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel45.Location = New System.Drawing.Point(210, 28)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(15, 15)
        Me.Panel45.TabIndex = 87
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.White
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel46.Location = New System.Drawing.Point(196, 28)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(15, 15)
        Me.Panel46.TabIndex = 86
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel47.Location = New System.Drawing.Point(182, 28)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(15, 15)
        Me.Panel47.TabIndex = 85
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.White
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel48.Location = New System.Drawing.Point(168, 28)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(15, 15)
        Me.Panel48.TabIndex = 84
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.White
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel49.Location = New System.Drawing.Point(154, 28)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(15, 15)
        Me.Panel49.TabIndex = 83
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel50.Location = New System.Drawing.Point(140, 28)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(15, 15)
        Me.Panel50.TabIndex = 82
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.White
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel51.Location = New System.Drawing.Point(126, 28)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(15, 15)
        Me.Panel51.TabIndex = 81
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.White
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel52.Location = New System.Drawing.Point(112, 28)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(15, 15)
        Me.Panel52.TabIndex = 80
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.White
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel53.Location = New System.Drawing.Point(98, 28)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(15, 15)
        Me.Panel53.TabIndex = 79
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.White
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel54.Location = New System.Drawing.Point(84, 28)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(15, 15)
        Me.Panel54.TabIndex = 78
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.White
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel55.Location = New System.Drawing.Point(70, 28)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(15, 15)
        Me.Panel55.TabIndex = 77
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.White
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel56.Location = New System.Drawing.Point(56, 28)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(15, 15)
        Me.Panel56.TabIndex = 76
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.White
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel57.Location = New System.Drawing.Point(42, 28)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(15, 15)
        Me.Panel57.TabIndex = 75
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.White
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel58.Location = New System.Drawing.Point(28, 28)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(15, 15)
        Me.Panel58.TabIndex = 74
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.White
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel59.Location = New System.Drawing.Point(14, 28)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(15, 15)
        Me.Panel59.TabIndex = 73
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.White
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel60.Location = New System.Drawing.Point(0, 28)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(15, 15)
        Me.Panel60.TabIndex = 72
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel21.Location = New System.Drawing.Point(266, 14)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(15, 15)
        Me.Panel21.TabIndex = 71
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel20.Location = New System.Drawing.Point(266, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(15, 15)
        Me.Panel20.TabIndex = 51
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel22.Location = New System.Drawing.Point(252, 14)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(15, 15)
        Me.Panel22.TabIndex = 70
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel19.Location = New System.Drawing.Point(252, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(15, 15)
        Me.Panel19.TabIndex = 50
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel23.Location = New System.Drawing.Point(238, 14)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(15, 15)
        Me.Panel23.TabIndex = 69
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel18.Location = New System.Drawing.Point(238, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(15, 15)
        Me.Panel18.TabIndex = 49
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel24.Location = New System.Drawing.Point(224, 14)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(15, 15)
        Me.Panel24.TabIndex = 68
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel17.Location = New System.Drawing.Point(224, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(15, 15)
        Me.Panel17.TabIndex = 48
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel25.Location = New System.Drawing.Point(210, 14)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(15, 15)
        Me.Panel25.TabIndex = 67
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel16.Location = New System.Drawing.Point(210, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(15, 15)
        Me.Panel16.TabIndex = 47
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.White
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel26.Location = New System.Drawing.Point(196, 14)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(15, 15)
        Me.Panel26.TabIndex = 66
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel15.Location = New System.Drawing.Point(196, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(15, 15)
        Me.Panel15.TabIndex = 46
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel27.Location = New System.Drawing.Point(182, 14)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(15, 15)
        Me.Panel27.TabIndex = 65
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel14.Location = New System.Drawing.Point(182, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(15, 15)
        Me.Panel14.TabIndex = 45
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel28.Location = New System.Drawing.Point(168, 14)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(15, 15)
        Me.Panel28.TabIndex = 64
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel13.Location = New System.Drawing.Point(168, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(15, 15)
        Me.Panel13.TabIndex = 44
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel29.Location = New System.Drawing.Point(154, 14)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(15, 15)
        Me.Panel29.TabIndex = 63
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel12.Location = New System.Drawing.Point(154, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(15, 15)
        Me.Panel12.TabIndex = 43
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel30.Location = New System.Drawing.Point(140, 14)
        Me.Panel30.Name = "Panel30"

    End Sub

End Class
