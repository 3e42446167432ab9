Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Panel2161
        '
        Me.Panel2161.Name = "Panel2161"
        Me.Panel2161.Size = New System.Drawing.Size(15, 15)
        Me.Panel2161.TabIndex = 985
        '
        'Panel2162
        '
        Me.Panel2162.BackColor = System.Drawing.Color.White
        Me.Panel2162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2162.Location = New System.Drawing.Point(252, 252)
        Me.Panel2162.Name = "Panel2162"
        Me.Panel2162.Size = New System.Drawing.Size(15, 15)
        Me.Panel2162.TabIndex = 984
        '
        'Panel2163
        '
        Me.Panel2163.BackColor = System.Drawing.Color.White
        Me.Panel2163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2163.Location = New System.Drawing.Point(238, 252)
        Me.Panel2163.Name = "Panel2163"
        Me.Panel2163.Size = New System.Drawing.Size(15, 15)
        Me.Panel2163.TabIndex = 983
        '
        'Panel2164
        '
        Me.Panel2164.BackColor = System.Drawing.Color.White
        Me.Panel2164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2164.Location = New System.Drawing.Point(224, 252)
        Me.Panel2164.Name = "Panel2164"
        Me.Panel2164.Size = New System.Drawing.Size(15, 15)
        Me.Panel2164.TabIndex = 982
        '
        'Panel2165
        '
        Me.Panel2165.BackColor = System.Drawing.Color.White
        Me.Panel2165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2165.Location = New System.Drawing.Point(210, 252)
        Me.Panel2165.Name = "Panel2165"
        Me.Panel2165.Size = New System.Drawing.Size(15, 15)
        Me.Panel2165.TabIndex = 981
        '
        'Panel2166
        '
        Me.Panel2166.BackColor = System.Drawing.Color.White
        Me.Panel2166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2166.Location = New System.Drawing.Point(196, 252)
        Me.Panel2166.Name = "Panel2166"
        Me.Panel2166.Size = New System.Drawing.Size(15, 15)
        Me.Panel2166.TabIndex = 980
        '
        'Panel2167
        '
        Me.Panel2167.BackColor = System.Drawing.Color.White
        Me.Panel2167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2167.Location = New System.Drawing.Point(182, 252)
        Me.Panel2167.Name = "Panel2167"
        Me.Panel2167.Size = New System.Drawing.Size(15, 15)
        Me.Panel2167.TabIndex = 979
        '
        'Panel2168
        '
        Me.Panel2168.BackColor = System.Drawing.Color.White
        Me.Panel2168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2168.Location = New System.Drawing.Point(168, 252)
        Me.Panel2168.Name = "Panel2168"
        Me.Panel2168.Size = New System.Drawing.Size(15, 15)
        Me.Panel2168.TabIndex = 978
        '
        'Panel2169
        '
        Me.Panel2169.BackColor = System.Drawing.Color.White
        Me.Panel2169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2169.Location = New System.Drawing.Point(154, 252)
        Me.Panel2169.Name = "Panel2169"
        Me.Panel2169.Size = New System.Drawing.Size(15, 15)
        Me.Panel2169.TabIndex = 977
        '
        'Panel2170
        '
        Me.Panel2170.BackColor = System.Drawing.Color.White
        Me.Panel2170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2170.Location = New System.Drawing.Point(140, 252)
        Me.Panel2170.Name = "Panel2170"
        Me.Panel2170.Size = New System.Drawing.Size(15, 15)
        Me.Panel2170.TabIndex = 976
        '
        'Panel2171
        '
        Me.Panel2171.BackColor = System.Drawing.Color.White
        Me.Panel2171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2171.Location = New System.Drawing.Point(126, 252)
        Me.Panel2171.Name = "Panel2171"
        Me.Panel2171.Size = New System.Drawing.Size(15, 15)
        Me.Panel2171.TabIndex = 975
        '
        'Panel2172
        '
        Me.Panel2172.BackColor = System.Drawing.Color.White
        Me.Panel2172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2172.Location = New System.Drawing.Point(112, 252)
        Me.Panel2172.Name = "Panel2172"
        Me.Panel2172.Size = New System.Drawing.Size(15, 15)
        Me.Panel2172.TabIndex = 974
        '
        'Panel2173
        '
        Me.Panel2173.BackColor = System.Drawing.Color.White
        Me.Panel2173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2173.Location = New System.Drawing.Point(98, 252)
        Me.Panel2173.Name = "Panel2173"
        Me.Panel2173.Size = New System.Drawing.Size(15, 15)
        Me.Panel2173.TabIndex = 973
        '
        'Panel2174
        '
        Me.Panel2174.BackColor = System.Drawing.Color.White
        Me.Panel2174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2174.Location = New System.Drawing.Point(84, 252)
        Me.Panel2174.Name = "Panel2174"
        Me.Panel2174.Size = New System.Drawing.Size(15, 15)
        Me.Panel2174.TabIndex = 972
        '
        'Panel2175
        '
        Me.Panel2175.BackColor = System.Drawing.Color.White
        Me.Panel2175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2175.Location = New System.Drawing.Point(70, 252)
        Me.Panel2175.Name = "Panel2175"
        Me.Panel2175.Size = New System.Drawing.Size(15, 15)
        Me.Panel2175.TabIndex = 971
        '
        'Panel2176
        '
        Me.Panel2176.BackColor = System.Drawing.Color.White
        Me.Panel2176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2176.Location = New System.Drawing.Point(56, 252)
        Me.Panel2176.Name = "Panel2176"
        Me.Panel2176.Size = New System.Drawing.Size(15, 15)
        Me.Panel2176.TabIndex = 970
        '
        'Panel2177
        '
        Me.Panel2177.BackColor = System.Drawing.Color.White
        Me.Panel2177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2177.Location = New System.Drawing.Point(42, 252)
        Me.Panel2177.Name = "Panel2177"
        Me.Panel2177.Size = New System.Drawing.Size(15, 15)
        Me.Panel2177.TabIndex = 969
        '
        'Panel2178
        '
        Me.Panel2178.BackColor = System.Drawing.Color.White
        Me.Panel2178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2178.Location = New System.Drawing.Point(28, 252)
        Me.Panel2178.Name = "Panel2178"
        Me.Panel2178.Size = New System.Drawing.Size(15, 15)
        Me.Panel2178.TabIndex = 968
        '
        'Panel2179
        '
        Me.Panel2179.BackColor = System.Drawing.Color.White
        Me.Panel2179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2179.Location = New System.Drawing.Point(14, 252)
        Me.Panel2179.Name = "Panel2179"
        Me.Panel2179.Size = New System.Drawing.Size(15, 15)
        Me.Panel2179.TabIndex = 967
        '
        'Panel2180
        '
        Me.Panel2180.BackColor = System.Drawing.Color.White
        Me.Panel2180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2180.Location = New System.Drawing.Point(0, 252)
        Me.Panel2180.Name = "Panel2180"
        Me.Panel2180.Size = New System.Drawing.Size(15, 15)
        Me.Panel2180.TabIndex = 966
        '
        'Panel2181
        '
        Me.Panel2181.BackColor = System.Drawing.Color.White
        Me.Panel2181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2181.Location = New System.Drawing.Point(546, 238)
        Me.Panel2181.Name = "Panel2181"
        Me.Panel2181.Size = New System.Drawing.Size(15, 15)
        Me.Panel2181.TabIndex = 965
        '
        'Panel2182
        '
        Me.Panel2182.BackColor = System.Drawing.Color.White
        Me.Panel2182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2182.Location = New System.Drawing.Point(532, 238)
        Me.Panel2182.Name = "Panel2182"
        Me.Panel2182.Size = New System.Drawing.Size(15, 15)
        Me.Panel2182.TabIndex = 964
        '
        'Panel2183
        '
        Me.Panel2183.BackColor = System.Drawing.Color.White
        Me.Panel2183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2183.Location = New System.Drawing.Point(518, 238)
        Me.Panel2183.Name = "Panel2183"
        Me.Panel2183.Size = New System.Drawing.Size(15, 15)
        Me.Panel2183.TabIndex = 963
        '
        'Panel2184
        '
        Me.Panel2184.BackColor = System.Drawing.Color.White
        Me.Panel2184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2184.Location = New System.Drawing.Point(504, 238)
        Me.Panel2184.Name = "Panel2184"
        Me.Panel2184.Size = New System.Drawing.Size(15, 15)
        Me.Panel2184.TabIndex = 962
        '
        'Panel2185
        '
        Me.Panel2185.BackColor = System.Drawing.Color.White
        Me.Panel2185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2185.Location = New System.Drawing.Point(490, 238)
        Me.Panel2185.Name = "Panel2185"
        Me.Panel2185.Size = New System.Drawing.Size(15, 15)
        Me.Panel2185.TabIndex = 961
        '
        'Panel2186
        '
        Me.Panel2186.BackColor = System.Drawing.Color.White
        Me.Panel2186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2186.Location = New System.Drawing.Point(476, 238)
        Me.Panel2186.Name = "Panel2186"
        Me.Panel2186.Size = New System.Drawing.Size(15, 15)
        Me.Panel2186.TabIndex = 960
        '
        'Panel2187
        '
        Me.Panel2187.BackColor = System.Drawing.Color.White
        Me.Panel2187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2187.Location = New System.Drawing.Point(462, 238)
        Me.Panel2187.Name = "Panel2187"
        Me.Panel2187.Size = New System.Drawing.Size(15, 15)
        Me.Panel2187.TabIndex = 959
        '
        'Panel2188
        '
        Me.Panel2188.BackColor = System.Drawing.Color.White
        Me.Panel2188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2188.Location = New System.Drawing.Point(448, 238)
        Me.Panel2188.Name = "Panel2188"
        Me.Panel2188.Size = New System.Drawing.Size(15, 15)
        Me.Panel2188.TabIndex = 958
        '
        'Panel2189
        '
        Me.Panel2189.BackColor = System.Drawing.Color.White
        Me.Panel2189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2189.Location = New System.Drawing.Point(434, 238)
        Me.Panel2189.Name = "Panel2189"
        Me.Panel2189.Size = New System.Drawing.Size(15, 15)
        Me.Panel2189.TabIndex = 957
        '
        'Panel2190
        '
        Me.Panel2190.BackColor = System.Drawing.Color.White
        Me.Panel2190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2190.Location = New System.Drawing.Point(420, 238)
        Me.Panel2190.Name = "Panel2190"
        Me.Panel2190.Size = New System.Drawing.Size(15, 15)
        Me.Panel2190.TabIndex = 956
        '
        'Panel2191
        '
        Me.Panel2191.BackColor = System.Drawing.Color.White
        Me.Panel2191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2191.Location = New System.Drawing.Point(406, 238)
        Me.Panel2191.Name = "Panel2191"
        Me.Panel2191.Size = New System.Drawing.Size(15, 15)
        Me.Panel2191.TabIndex = 955
        '
        'Panel2192
        '
        Me.Panel2192.BackColor = System.Drawing.Color.White
        Me.Panel2192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2192.Location = New System.Drawing.Point(392, 238)
        Me.Panel2192.Name = "Panel2192"
        Me.Panel2192.Size = New System.Drawing.Size(15, 15)
        Me.Panel2192.TabIndex = 954
        '
        'Panel2193
        '
        Me.Panel2193.BackColor = System.Drawing.Color.White
        Me.Panel2193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2193.Location = New System.Drawing.Point(378, 238)
        Me.Panel2193.Name = "Panel2193"
        Me.Panel2193.Size = New System.Drawing.Size(15, 15)
        Me.Panel2193.TabIndex = 953
        '
        'Panel2194
        '
        Me.Panel2194.BackColor = System.Drawing.Color.White
        Me.Panel2194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2194.Location = New System.Drawing.Point(364, 238)
        Me.Panel2194.Name = "Panel2194"
        Me.Panel2194.Size = New System.Drawing.Size(15, 15)
        Me.Panel2194.TabIndex = 952
        '
        'Panel2195
        '
        Me.Panel2195.BackColor = System.Drawing.Color.White
        Me.Panel2195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2195.Location = New System.Drawing.Point(350, 238)
        Me.Panel2195.Name = "Panel2195"
        Me.Panel2195.Size = New System.Drawing.Size(15, 15)
        Me.Panel2195.TabIndex = 951
        '
        'Panel2196
        '
        Me.Panel2196.BackColor = System.Drawing.Color.White
        Me.Panel2196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2196.Location = New System.Drawing.Point(336, 238)
        Me.Panel2196.Name = "Panel2196"
        Me.Panel2196.Size = New System.Drawing.Size(15, 15)
        Me.Panel2196.TabIndex = 950
        '
        'Panel2197
        '
        Me.Panel2197.BackColor = System.Drawing.Color.White
        Me.Panel2197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2197.Location = New System.Drawing.Point(322, 238)
        Me.Panel2197.Name = "Panel2197"
        Me.Panel2197.Size = New System.Drawing.Size(15, 15)
        Me.Panel2197.TabIndex = 949
        '
        'Panel2198
        '
        Me.Panel2198.BackColor = System.Drawing.Color.White
        Me.Panel2198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2198.Location = New System.Drawing.Point(308, 238)
        Me.Panel2198.Name = "Panel2198"
        Me.Panel2198.Size = New System.Drawing.Size(15, 15)
        Me.Panel2198.TabIndex = 948
        '
        'Panel2199
        '
        Me.Panel2199.BackColor = System.Drawing.Color.White
        Me.Panel2199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2199.Location = New System.Drawing.Point(294, 238)
        Me.Panel2199.Name = "Panel2199"
        Me.Panel2199.Size = New System.Drawing.Size(15, 15)
        Me.Panel2199.TabIndex = 947
        '
        'Panel2200
        '
        Me.Panel2200.BackColor = System.Drawing.Color.White
        Me.Panel2200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2200.Location = New System.Drawing.Point(280, 238)
        Me.Panel2200.Name = "Panel2200"
        Me.Panel2200.Size = New System.Drawing.Size(15, 15)
        Me.Panel2200.TabIndex = 946
        '
        'Panel2201
        '
        Me.Panel2201.BackColor = System.Drawing.Color.White
        Me.Panel2201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2201.Location = New System.Drawing.Point(266, 238)
        Me.Panel2201.Name = "Panel2201"
        Me.Panel2201.Size = New System.Drawing.Size(15, 15)
        Me.Panel2201.TabIndex = 945
        '
        'Panel2202
        '
        Me.Panel2202.BackColor = System.Drawing.Color.White
        Me.Panel2202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2202.Location = New System.Drawing.Point(252, 238)
        Me.Panel2202.Name = "Panel2202"
        Me.Panel2202.Size = New System.Drawing.Size(15, 15)
        Me.Panel2202.TabIndex = 944
        '
        'Panel2203
        '
        Me.Panel2203.BackColor = System.Drawing.Color.White
        Me.Panel2203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2203.Location = New System.Drawing.Point(238, 238)
        Me.Panel2203.Name = "Panel2203"
        Me.Panel2203.Size = New System.Drawing.Size(15, 15)
        Me.Panel2203.TabIndex = 943
        '
        'Panel2204
        '
        Me.Panel2204.BackColor = System.Drawing.Color.White
        Me.Panel2204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2204.Location = New System.Drawing.Point(224, 238)
        Me.Panel2204.Name = "Panel2204"
        Me.Panel2204.Size = New System.Drawing.Size(15, 15)
        Me.Panel2204.TabIndex = 942
        '
        'Panel2205
        '
        Me.Panel2205.BackColor = System.Drawing.Color.White
        Me.Panel2205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2205.Location = New System.Drawing.Point(210, 238)
        Me.Panel2205.Name = "Panel2205"
        Me.Panel2205.Size = New System.Drawing.Size(15, 15)
        Me.Panel2205.TabIndex = 941
        '
        'Panel2206
        '
        Me.Panel2206.BackColor = System.Drawing.Color.White
        Me.Panel2206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2206.Location = New System.Drawing.Point(196, 238)
        Me.Panel2206.Name = "Panel2206"
        Me.Panel2206.Size = New System.Drawing.Size(15, 15)
        Me.Panel2206.TabIndex = 940
        '
        'Panel2207
        '
        Me.Panel2207.BackColor = System.Drawing.Color.White
        Me.Panel2207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2207.Location = New System.Drawing.Point(182, 238)
        Me.Panel2207.Name = "Panel2207"
        Me.Panel2207.Size = New System.Drawing.Size(15, 15)
        Me.Panel2207.TabIndex = 939
        '
        'Panel2208
        '
        Me.Panel2208.BackColor = System.Drawing.Color.White
        Me.Panel2208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2208.Location = New System.Drawing.Point(168, 238)
        Me.Panel2208.Name = "Panel2208"
        Me.Panel2208.Size = New System.Drawing.Size(15, 15)
        Me.Panel2208.TabIndex = 938
        '
        'Panel2209
        '
        Me.Panel2209.BackColor = System.Drawing.Color.White
        Me.Panel2209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2209.Location = New System.Drawing.Point(154, 238)
        Me.Panel2209.Name = "Panel2209"
        Me.Panel2209.Size = New System.Drawing.Size(15, 15)
        Me.Panel2209.TabIndex = 937
        '
        'Panel2210
        '
        Me.Panel2210.BackColor = System.Drawing.Color.White
        Me.Panel2210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2210.Location = New System.Drawing.Point(140, 238)
        Me.Panel2210.Name = "Panel2210"
        Me.Panel2210.Size = New System.Drawing.Size(15, 15)
        Me.Panel2210.TabIndex = 936
        '
        'Panel2211
        '
        Me.Panel2211.BackColor = System.Drawing.Color.White
        Me.Panel2211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2211.Location = New System.Drawing.Point(126, 238)
        Me.Panel2211.Name = "Panel2211"
        Me.Panel2211.Size = New System.Drawing.Size(15, 15)
        Me.Panel2211.TabIndex = 935
        '
        'Panel2212
        '
        Me.Panel2212.BackColor = System.Drawing.Color.White
        Me.Panel2212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2212.Location = New System.Drawing.Point(112, 238)
        Me.Panel2212.Name = "Panel2212"
        Me.Panel2212.Size = New System.Drawing.Size(15, 15)
        Me.Panel2212.TabIndex = 934
        '
        'Panel2213
        '
        Me.Panel2213.BackColor = System.Drawing.Color.White
        Me.Panel2213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2213.Location = New System.Drawing.Point(98, 238)
        Me.Panel2213.Name = "Panel2213"
        Me.Panel2213.Size = New System.Drawing.Size(15, 15)
        Me.Panel2213.TabIndex = 933
        '
        'Panel2214
        '
        Me.Panel2214.BackColor = System.Drawing.Color.White
        Me.Panel2214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2214.Location = New System.Drawing.Point(84, 238)
        Me.Panel2214.Name = "Panel2214"
        Me.Panel2214.Size = New System.Drawing.Size(15, 15)
        Me.Panel2214.TabIndex = 932
        '
        'Panel2215
        '
        Me.Panel2215.BackColor = System.Drawing.Color.White
        Me.Panel2215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2215.Location = New System.Drawing.Point(70, 238)
        Me.Panel2215.Name = "Panel2215"
        Me.Panel2215.Size = New System.Drawing.Size(15, 15)
        Me.Panel2215.TabIndex = 931
        '
        'Panel2216
        '
        Me.Panel2216.BackColor = System.Drawing.Color.White
        Me.Panel2216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2216.Location = New System.Drawing.Point(56, 238)
        Me.Panel2216.Name = "Panel2216"
        Me.Panel2216.Size = New System.Drawing.Size(15, 15)
        Me.Panel2216.TabIndex = 930
        '
        'Panel2217
        '
        Me.Panel2217.BackColor = System.Drawing.Color.White
        Me.Panel2217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2217.Location = New System.Drawing.Point(42, 238)
        Me.Panel2217.Name = "Panel2217"
        Me.Panel2217.Size = New System.Drawing.Size(15, 15)
        Me.Panel2217.TabIndex = 929
        '
        'Panel2218
        '
        Me.Panel2218.BackColor = System.Drawing.Color.White
        Me.Panel2218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2218.Location = New System.Drawing.Point(28, 238)
        Me.Panel2218.Name = "Panel2218"
        Me.Panel2218.Size = New System.Drawing.Size(15, 15)
        Me.Panel2218.TabIndex = 928
        '
        'Panel2219
        '
        Me.Panel2219.BackColor = System.Drawing.Color.White
        Me.Panel2219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2219.Location = New System.Drawing.Point(14, 238)
        Me.Panel2219.Name = "Panel2219"
        Me.Panel2219.Size = New System.Drawing.Size(15, 15)
        Me.Panel2219.TabIndex = 927
        '
        'Panel2220
        '
        Me.Panel2220.BackColor = System.Drawing.Color.White
        Me.Panel2220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2220.Location = New System.Drawing.Point(0, 238)
        Me.Panel2220.Name = "Panel2220"
        Me.Panel2220.Size = New System.Drawing.Size(15, 15)
        Me.Panel2220.TabIndex = 926
        '
        'Panel2221
        '
        Me.Panel2221.BackColor = System.Drawing.Color.White
        Me.Panel2221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2221.Location = New System.Drawing.Point(546, 224)
        Me.Panel2221.Name = "Panel2221"
        Me.Panel2221.Size = New System.Drawing.Size(15, 15)
        Me.Panel2221.TabIndex = 925
        '
        'Panel2222
        '
        Me.Panel2222.BackColor = System.Drawing.Color.White
        Me.Panel2222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2222.Location = New System.Drawing.Point(532, 224)
        Me.Panel2222.Name = "Panel2222"
        Me.Panel2222.Size = New System.Drawing.Size(15, 15)
        Me.Panel2222.TabIndex = 924
        '
        'Panel2223
        '
        Me.Panel2223.BackColor = System.Drawing.Color.White
        Me.Panel2223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2223.Location = New System.Drawing.Point(518, 224)
        Me.Panel2223.Name = "Panel2223"
        Me.Panel2223.Size = New System.Drawing.Size(15, 15)
        Me.Panel2223.TabIndex = 923
        '
        'Panel2224
        '
        Me.Panel2224.BackColor = System.Drawing.Color.White
        Me.Panel2224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2224.Location = New System.Drawing.Point(504, 224)
        Me.Panel2224.Name = "Panel2224"
        Me.Panel2224.Size = New System.Drawing.Size(15, 15)
        Me.Panel2224.TabIndex = 922
        '
        'Panel2225
        '
        Me.Panel2225.BackColor = System.Drawing.Color.White
        Me.Panel2225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2225.Location = New System.Drawing.Point(490, 224)
        Me.Panel2225.Name = "Panel2225"
        Me.Panel2225.Size = New System.Drawing.Size(15, 15)
        Me.Panel2225.TabIndex = 921
        '
        'Panel2226
        '
        Me.Panel2226.BackColor = System.Drawing.Color.White
        Me.Panel2226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2226.Location = New System.Drawing.Point(476, 224)
        Me.Panel2226.Name = "Panel2226"
        Me.Panel2226.Size = New System.Drawing.Size(15, 15)
        Me.Panel2226.TabIndex = 920
        '
        'Panel2227
        '
        Me.Panel2227.BackColor = System.Drawing.Color.White
        Me.Panel2227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2227.Location = New System.Drawing.Point(462, 224)
        Me.Panel2227.Name = "Panel2227"
        Me.Panel2227.Size = New System.Drawing.Size(15, 15)
        Me.Panel2227.TabIndex = 919
        '
        'Panel2228
        '
        Me.Panel2228.BackColor = System.Drawing.Color.White
        Me.Panel2228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2228.Location = New System.Drawing.Point(448, 224)
        Me.Panel2228.Name = "Panel2228"
        Me.Panel2228.Size = New System.Drawing.Size(15, 15)
        Me.Panel2228.TabIndex = 918
        '
        'Panel2229
        '
        Me.Panel2229.BackColor = System.Drawing.Color.White
        Me.Panel2229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2229.Location = New System.Drawing.Point(434, 224)
        Me.Panel2229.Name = "Panel2229"
        Me.Panel2229.Size = New System.Drawing.Size(15, 15)
        Me.Panel2229.TabIndex = 917
        '
        'Panel2230
        '
        Me.Panel2230.BackColor = System.Drawing.Color.White
        Me.Panel2230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2230.Location = New System.Drawing.Point(420, 224)
        Me.Panel2230.Name = "Panel2230"
        Me.Panel2230.Size = New System.Drawing.Size(15, 15)
        Me.Panel2230.TabIndex = 916
        '
        'Panel2231
        '
        Me.Panel2231.BackColor = System.Drawing.Color.White
        Me.Panel2231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2231.Location = New System.Drawing.Point(406, 224)
        Me.Panel2231.Name = "Panel2231"
        Me.Panel2231.Size = New System.Drawing.Size(15, 15)
        Me.Panel2231.TabIndex = 915
        '
        'Panel2232
        '
        Me.Panel2232.BackColor = System.Drawing.Color.White
        Me.Panel2232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2232.Location = New System.Drawing.Point(392, 224)
        Me.Panel2232.Name = "Panel2232"
        Me.Panel2232.Size = New System.Drawing.Size(15, 15)
        Me.Panel2232.TabIndex = 914
        '
        'Panel2233
        '
        Me.Panel2233.BackColor = System.Drawing.Color.White
        Me.Panel2233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2233.Location = New System.Drawing.Point(378, 224)
        Me.Panel2233.Name = "Panel2233"
        Me.Panel2233.Size = New System.Drawing.Size(15, 15)
        Me.Panel2233.TabIndex = 913
        '
        'Panel2234
        '
        Me.Panel2234.BackColor = System.Drawing.Color.White
        Me.Panel2234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2234.Location = New System.Drawing.Point(364, 224)
        Me.Panel2234.Name = "Panel2234"
        Me.Panel2234.Size = New System.Drawing.Size(15, 15)
        Me.Panel2234.TabIndex = 912
        '
        'Panel2235
        '
        Me.Panel2235.BackColor = System.Drawing.Color.White
        Me.Panel2235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2235.Location = New System.Drawing.Point(350, 224)
        Me.Panel2235.Name = "Panel2235"
        Me.Panel2235.Size = New System.Drawing.Size(15, 15)
        Me.Panel2235.TabIndex = 911
        '
        'Panel2236
        '
        Me.Panel2236.BackColor = System.Drawing.Color.White
        Me.Panel2236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2236.Location = New System.Drawing.Point(336, 224)
        Me.Panel2236.Name = "Panel2236"
        Me.Panel2236.Size = New System.Drawing.Size(15, 15)
        Me.Panel2236.TabIndex = 910
        '
        'Panel2237
        '
        Me.Panel2237.BackColor = System.Drawing.Color.White
        Me.Panel2237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2237.Location = New System.Drawing.Point(322, 224)
        Me.Panel2237.Name = "Panel2237"
        Me.Panel2237.Size = New System.Drawing.Size(15, 15)
        Me.Panel2237.TabIndex = 909
        '
        'Panel2238
        '
        Me.Panel2238.BackColor = System.Drawing.Color.White
        Me.Panel2238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2238.Location = New System.Drawing.Point(308, 224)
        Me.Panel2238.Name = "Panel2238"
        Me.Panel2238.Size = New System.Drawing.Size(15, 15)
        Me.Panel2238.TabIndex = 908
        '
        'Panel2239
        '
        Me.Panel2239.BackColor = System.Drawing.Color.White
        Me.Panel2239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2239.Location = New System.Drawing.Point(294, 224)
        Me.Panel2239.Name = "Panel2239"
        Me.Panel2239.Size = New System.Drawing.Size(15, 15)
        Me.Panel2239.TabIndex = 907
        '
        'Panel2240
        '
        Me.Panel2240.BackColor = System.Drawing.Color.White
        Me.Panel2240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2240.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2240.Location = New System.Drawing.Point(280, 224)
        Me.Panel2240.Name = "Panel2240"
        Me.Panel2240.Size = New System.Drawing.Size(15, 15)
        Me.Panel2240.TabIndex = 906
        '
        'Panel2241
        '
        Me.Panel2241.BackColor = System.Drawing.Color.White
        Me.Panel2241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2241.Location = New System.Drawing.Point(266, 224)
        Me.Panel2241.Name = "Panel2241"
        Me.Panel2241.Size = New System.Drawing.Size(15, 15)
        Me.Panel2241.TabIndex = 905
        '
        'Panel2242
        '
        Me.Panel2242.BackColor = System.Drawing.Color.White
        Me.Panel2242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2242.Location = New System.Drawing.Point(252, 224)
        Me.Panel2242.Name = "Panel2242"
        Me.Panel2242.Size = New System.Drawing.Size(15, 15)
        Me.Panel2242.TabIndex = 904
        '
        'Panel2243
        '
        Me.Panel2243.BackColor = System.Drawing.Color.White
        Me.Panel2243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2243.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2243.Location = New System.Drawing.Point(238, 224)
        Me.Panel2243.Name = "Panel2243"
        Me.Panel2243.Size = New System.Drawing.Size(15, 15)
        Me.Panel2243.TabIndex = 903
        '
        'Panel2244
        '
        Me.Panel2244.BackColor = System.Drawing.Color.White
        Me.Panel2244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2244.Location = New System.Drawing.Point(224, 224)
        Me.Panel2244.Name = "Panel2244"
        Me.Panel2244.Size = New System.Drawing.Size(15, 15)
        Me.Panel2244.TabIndex = 902
        '
        'Panel2245
        '
        Me.Panel2245.BackColor = System.Drawing.Color.White
        Me.Panel2245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2245.Location = New System.Drawing.Point(210, 224)
        Me.Panel2245.Name = "Panel2245"
        Me.Panel2245.Size = New System.Drawing.Size(15, 15)
        Me.Panel2245.TabIndex = 901
        '
        'Panel2246
        '
        Me.Panel2246.BackColor = System.Drawing.Color.White
        Me.Panel2246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2246.Location = New System.Drawing.Point(196, 224)
        Me.Panel2246.Name = "Panel2246"
        Me.Panel2246.Size = New System.Drawing.Size(15, 15)
        Me.Panel2246.TabIndex = 900
        '
        'Panel2247
        '
        Me.Panel2247.BackColor = System.Drawing.Color.White
        Me.Panel2247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2247.Location = New System.Drawing.Point(182, 224)
        Me.Panel2247.Name = "Panel2247"
        Me.Panel2247.Size = New System.Drawing.Size(15, 15)
        Me.Panel2247.TabIndex = 899
        '
        'Panel2248
        '
        Me.Panel2248.BackColor = System.Drawing.Color.White
        Me.Panel2248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2248.Location = New System.Drawing.Point(168, 224)
        Me.Panel2248.Name = "Panel2248"
        Me.Panel2248.Size = New System.Drawing.Size(15, 15)
        Me.Panel2248.TabIndex = 898
        '
        'Panel2249
        '
        Me.Panel2249.BackColor = System.Drawing.Color.White
        Me.Panel2249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2249.Location = New System.Drawing.Point(154, 224)
        Me.Panel2249.Name = "Panel2249"
        Me.Panel2249.Size = New System.Drawing.Size(15, 15)
        Me.Panel2249.TabIndex = 897
        '
        'Panel2250
        '
        Me.Panel2250.BackColor = System.Drawing.Color.White
        Me.Panel2250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2250.Location = New System.Drawing.Point(140, 224)
        Me.Panel2250.Name = "Panel2250"
        Me.Panel2250.Size = New System.Drawing.Size(15, 15)
        Me.Panel2250.TabIndex = 896
        '
        'Panel2251
        '
        Me.Panel2251.BackColor = System.Drawing.Color.White
        Me.Panel2251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2251.Location = New System.Drawing.Point(126, 224)
        Me.Panel2251.Name = "Panel2251"
        Me.Panel2251.Size = New System.Drawing.Size(15, 15)
        Me.Panel2251.TabIndex = 895
        '
        'Panel2252
        '
        Me.Panel2252.BackColor = System.Drawing.Color.White
        Me.Panel2252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2252.Location = New System.Drawing.Point(112, 224)
        Me.Panel2252.Name = "Panel2252"
        Me.Panel2252.Size = New System.Drawing.Size(15, 15)
        Me.Panel2252.TabIndex = 894
        '
        'Panel2253
        '
        Me.Panel2253.BackColor = System.Drawing.Color.White
        Me.Panel2253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2253.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2253.Location = New System.Drawing.Point(98, 224)
        Me.Panel2253.Name = "Panel2253"
        Me.Panel2253.Size = New System.Drawing.Size(15, 15)
        Me.Panel2253.TabIndex = 893
        '
        'Panel2254
        '
        Me.Panel2254.BackColor = System.Drawing.Color.White
        Me.Panel2254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2254.Location = New System.Drawing.Point(84, 224)
        Me.Panel2254.Name = "Panel2254"
        Me.Panel2254.Size = New System.Drawing.Size(15, 15)
        Me.Panel2254.TabIndex = 892
        '
        'Panel2255
        '
        Me.Panel2255.BackColor = System.Drawing.Color.White
        Me.Panel2255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2255.Location = New System.Drawing.Point(70, 224)
        Me.Panel2255.Name = "Panel2255"
        Me.Panel2255.Size = New System.Drawing.Size(15, 15)
        Me.Panel2255.TabIndex = 891
        '
        'Panel2256
        '
        Me.Panel2256.BackColor = System.Drawing.Color.White
        Me.Panel2256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2256.Location = New System.Drawing.Point(56, 224)
        Me.Panel2256.Name = "Panel2256"
        Me.Panel2256.Size = New System.Drawing.Size(15, 15)
        Me.Panel2256.TabIndex = 890
        '
        'Panel2257
        '
        Me.Panel2257.BackColor = System.Drawing.Color.White
        Me.Panel2257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2257.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2257.Location = New System.Drawing.Point(42, 224)
        Me.Panel2257.Name = "Panel2257"
        Me.Panel2257.Size = New System.Drawing.Size(15, 15)
        Me.Panel2257.TabIndex = 889
        '
        'Panel2258
        '
        Me.Panel2258.BackColor = System.Drawing.Color.White
        Me.Panel2258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2258.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2258.Location = New System.Drawing.Point(28, 224)
        Me.Panel2258.Name = "Panel2258"
        Me.Panel2258.Size = New System.Drawing.Size(15, 15)
        Me.Panel2258.TabIndex = 888
        '
        'Panel2259
        '
        Me.Panel2259.BackColor = System.Drawing.Color.White
        Me.Panel2259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2259.Location = New System.Drawing.Point(14, 224)
        Me.Panel2259.Name = "Panel2259"
        Me.Panel2259.Size = New System.Drawing.Size(15, 15)
        Me.Panel2259.TabIndex = 887
        '
        'Panel2260
        '
        Me.Panel2260.BackColor = System.Drawing.Color.White
        Me.Panel2260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2260.Location = New System.Drawing.Point(0, 224)
        Me.Panel2260.Name = "Panel2260"
        Me.Panel2260.Size = New System.Drawing.Size(15, 15)
        Me.Panel2260.TabIndex = 886
        '
        'Panel2261
        '
        Me.Panel2261.BackColor = System.Drawing.Color.White
        Me.Panel2261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2261.Location = New System.Drawing.Point(546, 210)
        Me.Panel2261.Name = "Panel2261"
        Me.Panel2261.Size = New System.Drawing.Size(15, 15)
        Me.Panel2261.TabIndex = 885
        '
        'Panel2262
        '
        Me.Panel2262.BackColor = System.Drawing.Color.White
        Me.Panel2262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2262.Location = New System.Drawing.Point(532, 210)
        Me.Panel2262.Name = "Panel2262"
        Me.Panel2262.Size = New System.Drawing.Size(15, 15)
        Me.Panel2262.TabIndex = 884
        '
        'Panel2263
        '
        Me.Panel2263.BackColor = System.Drawing.Color.White
        Me.Panel2263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2263.Location = New System.Drawing.Point(518, 210)
        Me.Panel2263.Name = "Panel2263"
        Me.Panel2263.Size = New System.Drawing.Size(15, 15)
        Me.Panel2263.TabIndex = 883
        '
        'Panel2264
        '
        Me.Panel2264.BackColor = System.Drawing.Color.White
        Me.Panel2264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2264.Location = New System.Drawing.Point(504, 210)
        Me.Panel2264.Name = "Panel2264"
        Me.Panel2264.Size = New System.Drawing.Size(15, 15)
        Me.Panel2264.TabIndex = 882
        '
        'Panel2265
        '
        Me.Panel2265.BackColor = System.Drawing.Color.White
        Me.Panel2265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2265.Location = New System.Drawing.Point(490, 210)
        Me.Panel2265.Name = "Panel2265"
        Me.Panel2265.Size = New System.Drawing.Size(15, 15)
        Me.Panel2265.TabIndex = 881
        '
        'Panel2266
        '
        Me.Panel2266.BackColor = System.Drawing.Color.White
        Me.Panel2266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2266.Location = New System.Drawing.Point(476, 210)
        Me.Panel2266.Name = "Panel2266"
        Me.Panel2266.Size = New System.Drawing.Size(15, 15)
        Me.Panel2266.TabIndex = 880
        '
        'Panel2267
        '
        Me.Panel2267.BackColor = System.Drawing.Color.White
        Me.Panel2267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2267.Location = New System.Drawing.Point(462, 210)
        Me.Panel2267.Name = "Panel2267"
        Me.Panel2267.Size = New System.Drawing.Size(15, 15)
        Me.Panel2267.TabIndex = 879
        '
        'Panel2268
        '
        Me.Panel2268.BackColor = System.Drawing.Color.White
        Me.Panel2268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2268.Location = New System.Drawing.Point(448, 210)
        Me.Panel2268.Name = "Panel2268"
        Me.Panel2268.Size = New System.Drawing.Size(15, 15)
        Me.Panel2268.TabIndex = 878
        '
        'Panel2269
        '
        Me.Panel2269.BackColor = System.Drawing.Color.White
        Me.Panel2269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2269.Location = New System.Drawing.Point(434, 210)
        Me.Panel2269.Name = "Panel2269"
        Me.Panel2269.Size = New System.Drawing.Size(15, 15)
        Me.Panel2269.TabIndex = 877
        '
        'Panel2270
        '
        Me.Panel2270.BackColor = System.Drawing.Color.White
        Me.Panel2270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2270.Location = New System.Drawing.Point(420, 210)
        Me.Panel2270.Name = "Panel2270"
        Me.Panel2270.Size = New System.Drawing.Size(15, 15)
        Me.Panel2270.TabIndex = 876
        '
        'Panel2271
        '
        Me.Panel2271.BackColor = System.Drawing.Color.White
        Me.Panel2271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2271.Location = New System.Drawing.Point(406, 210)
        Me.Panel2271.Name = "Panel2271"
        Me.Panel2271.Size = New System.Drawing.Size(15, 15)
        Me.Panel2271.TabIndex = 875
        '
        'Panel2272
        '
        Me.Panel2272.BackColor = System.Drawing.Color.White
        Me.Panel2272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2272.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2272.Location = New System.Drawing.Point(392, 210)
        Me.Panel2272.Name = "Panel2272"
        Me.Panel2272.Size = New System.Drawing.Size(15, 15)
        Me.Panel2272.TabIndex = 874
        '
        'Panel2273
        '
        Me.Panel2273.BackColor = System.Drawing.Color.White
        Me.Panel2273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2273.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2273.Location = New System.Drawing.Point(378, 210)
        Me.Panel2273.Name = "Panel2273"
        Me.Panel2273.Size = New System.Drawing.Size(15, 15)
        Me.Panel2273.TabIndex = 873
        '
        'Panel2274
        '
        Me.Panel2274.BackColor = System.Drawing.Color.White
        Me.Panel2274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2274.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2274.Location = New System.Drawing.Point(364, 210)
        Me.Panel2274.Name = "Panel2274"
        Me.Panel2274.Size = New System.Drawing.Size(15, 15)
        Me.Panel2274.TabIndex = 872
        '
        'Panel2275
        '
        Me.Panel2275.BackColor = System.Drawing.Color.White
        Me.Panel2275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2275.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2275.Location = New System.Drawing.Point(350, 210)
        Me.Panel2275.Name = "Panel2275"
        Me.Panel2275.Size = New System.Drawing.Size(15, 15)
        Me.Panel2275.TabIndex = 871
        '
        'Panel2276
        '
        Me.Panel2276.BackColor = System.Drawing.Color.White
        Me.Panel2276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2276.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2276.Location = New System.Drawing.Point(336, 210)
        Me.Panel2276.Name = "Panel2276"
        Me.Panel2276.Size = New System.Drawing.Size(15, 15)
        Me.Panel2276.TabIndex = 870
        '
        'Panel2277
        '
        Me.Panel2277.BackColor = System.Drawing.Color.White
        Me.Panel2277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2277.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2277.Location = New System.Drawing.Point(322, 210)
        Me.Panel2277.Name = "Panel2277"
        Me.Panel2277.Size = New System.Drawing.Size(15, 15)
        Me.Panel2277.TabIndex = 869
        '
        'Panel2278
        '
        Me.Panel2278.BackColor = System.Drawing.Color.White
        Me.Panel2278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
