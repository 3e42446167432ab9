Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        'Panel2073
        Me.Panel2073.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2073.Location = New System.Drawing.Point(378, 280)
        Me.Panel2073.Name = "Panel2073"
        Me.Panel2073.Size = New System.Drawing.Size(15, 15)
        Me.Panel2073.TabIndex = 1073
        'Panel2074
        Me.Panel2074.BackColor = System.Drawing.Color.White
        Me.Panel2074.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2074.Location = New System.Drawing.Point(364, 280)
        Me.Panel2074.Name = "Panel2074"
        Me.Panel2074.Size = New System.Drawing.Size(15, 15)
        Me.Panel2074.TabIndex = 1072
        'Panel2075
        Me.Panel2075.BackColor = System.Drawing.Color.White
        Me.Panel2075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2075.Location = New System.Drawing.Point(350, 280)
        Me.Panel2075.Name = "Panel2075"
        Me.Panel2075.Size = New System.Drawing.Size(15, 15)
        Me.Panel2075.TabIndex = 1071
        'Panel2076
        Me.Panel2076.BackColor = System.Drawing.Color.White
        Me.Panel2076.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2076.Location = New System.Drawing.Point(336, 280)
        Me.Panel2076.Name = "Panel2076"
        Me.Panel2076.Size = New System.Drawing.Size(15, 15)
        Me.Panel2076.TabIndex = 1070
        'Panel2077
        Me.Panel2077.BackColor = System.Drawing.Color.White
        Me.Panel2077.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2077.Location = New System.Drawing.Point(322, 280)
        Me.Panel2077.Name = "Panel2077"
        Me.Panel2077.Size = New System.Drawing.Size(15, 15)
        Me.Panel2077.TabIndex = 1069
        'Panel2078
        Me.Panel2078.BackColor = System.Drawing.Color.White
        Me.Panel2078.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2078.Location = New System.Drawing.Point(308, 280)
        Me.Panel2078.Name = "Panel2078"
        Me.Panel2078.Size = New System.Drawing.Size(15, 15)
        Me.Panel2078.TabIndex = 1068
        'Panel2079
        Me.Panel2079.BackColor = System.Drawing.Color.White
        Me.Panel2079.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2079.Location = New System.Drawing.Point(294, 280)
        Me.Panel2079.Name = "Panel2079"
        Me.Panel2079.Size = New System.Drawing.Size(15, 15)
        Me.Panel2079.TabIndex = 1067
        'Panel2080
        Me.Panel2080.BackColor = System.Drawing.Color.White
        Me.Panel2080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2080.Location = New System.Drawing.Point(280, 280)
        Me.Panel2080.Name = "Panel2080"
        Me.Panel2080.Size = New System.Drawing.Size(15, 15)
        Me.Panel2080.TabIndex = 1066
        'Panel2081
        Me.Panel2081.BackColor = System.Drawing.Color.White
        Me.Panel2081.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2081.Location = New System.Drawing.Point(266, 280)
        Me.Panel2081.Name = "Panel2081"
        Me.Panel2081.Size = New System.Drawing.Size(15, 15)
        Me.Panel2081.TabIndex = 1065
        'Panel2082
        Me.Panel2082.BackColor = System.Drawing.Color.White
        Me.Panel2082.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2082.Location = New System.Drawing.Point(252, 280)
        Me.Panel2082.Name = "Panel2082"
        Me.Panel2082.Size = New System.Drawing.Size(15, 15)
        Me.Panel2082.TabIndex = 1064
        'Panel2083
        Me.Panel2083.BackColor = System.Drawing.Color.White
        Me.Panel2083.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2083.Location = New System.Drawing.Point(238, 280)
        Me.Panel2083.Name = "Panel2083"
        Me.Panel2083.Size = New System.Drawing.Size(15, 15)
        Me.Panel2083.TabIndex = 1063
        'Panel2084
        Me.Panel2084.BackColor = System.Drawing.Color.White
        Me.Panel2084.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2084.Location = New System.Drawing.Point(224, 280)
        Me.Panel2084.Name = "Panel2084"
        Me.Panel2084.Size = New System.Drawing.Size(15, 15)
        Me.Panel2084.TabIndex = 1062
        'Panel2085
        Me.Panel2085.BackColor = System.Drawing.Color.White
        Me.Panel2085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2085.Location = New System.Drawing.Point(210, 280)
        Me.Panel2085.Name = "Panel2085"
        Me.Panel2085.Size = New System.Drawing.Size(15, 15)
        Me.Panel2085.TabIndex = 1061
        'Panel2086
        Me.Panel2086.BackColor = System.Drawing.Color.White
        Me.Panel2086.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2086.Location = New System.Drawing.Point(196, 280)
        Me.Panel2086.Name = "Panel2086"
        Me.Panel2086.Size = New System.Drawing.Size(15, 15)
        Me.Panel2086.TabIndex = 1060
        'Panel2087
        Me.Panel2087.BackColor = System.Drawing.Color.White
        Me.Panel2087.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2087.Location = New System.Drawing.Point(182, 280)
        Me.Panel2087.Name = "Panel2087"
        Me.Panel2087.Size = New System.Drawing.Size(15, 15)
        Me.Panel2087.TabIndex = 1059
        'Panel2088
        Me.Panel2088.BackColor = System.Drawing.Color.White
        Me.Panel2088.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2088.Location = New System.Drawing.Point(168, 280)
        Me.Panel2088.Name = "Panel2088"
        Me.Panel2088.Size = New System.Drawing.Size(15, 15)
        Me.Panel2088.TabIndex = 1058
        'Panel2089
        Me.Panel2089.BackColor = System.Drawing.Color.White
        Me.Panel2089.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2089.Location = New System.Drawing.Point(154, 280)
        Me.Panel2089.Name = "Panel2089"
        Me.Panel2089.Size = New System.Drawing.Size(15, 15)
        Me.Panel2089.TabIndex = 1057
        'Panel2090
        Me.Panel2090.BackColor = System.Drawing.Color.White
        Me.Panel2090.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2090.Location = New System.Drawing.Point(140, 280)
        Me.Panel2090.Name = "Panel2090"
        Me.Panel2090.Size = New System.Drawing.Size(15, 15)
        Me.Panel2090.TabIndex = 1056
        'Panel2091
        Me.Panel2091.BackColor = System.Drawing.Color.White
        Me.Panel2091.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2091.Location = New System.Drawing.Point(126, 280)
        Me.Panel2091.Name = "Panel2091"
        Me.Panel2091.Size = New System.Drawing.Size(15, 15)
        Me.Panel2091.TabIndex = 1055
        'Panel2092
        Me.Panel2092.BackColor = System.Drawing.Color.White
        Me.Panel2092.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2092.Location = New System.Drawing.Point(112, 280)
        Me.Panel2092.Name = "Panel2092"
        Me.Panel2092.Size = New System.Drawing.Size(15, 15)
        Me.Panel2092.TabIndex = 1054
        'Panel2093
        Me.Panel2093.BackColor = System.Drawing.Color.White
        Me.Panel2093.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2093.Location = New System.Drawing.Point(98, 280)
        Me.Panel2093.Name = "Panel2093"
        Me.Panel2093.Size = New System.Drawing.Size(15, 15)
        Me.Panel2093.TabIndex = 1053
        'Panel2094
        Me.Panel2094.BackColor = System.Drawing.Color.White
        Me.Panel2094.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2094.Location = New System.Drawing.Point(84, 280)
        Me.Panel2094.Name = "Panel2094"
        Me.Panel2094.Size = New System.Drawing.Size(15, 15)
        Me.Panel2094.TabIndex = 1052
        'Panel2095
        Me.Panel2095.BackColor = System.Drawing.Color.White
        Me.Panel2095.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2095.Location = New System.Drawing.Point(70, 280)
        Me.Panel2095.Name = "Panel2095"
        Me.Panel2095.Size = New System.Drawing.Size(15, 15)
        Me.Panel2095.TabIndex = 1051
        'Panel2096
        Me.Panel2096.BackColor = System.Drawing.Color.White
        Me.Panel2096.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2096.Location = New System.Drawing.Point(56, 280)
        Me.Panel2096.Name = "Panel2096"
        Me.Panel2096.Size = New System.Drawing.Size(15, 15)
        Me.Panel2096.TabIndex = 1050
        'Panel2097
        Me.Panel2097.BackColor = System.Drawing.Color.White
        Me.Panel2097.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2097.Location = New System.Drawing.Point(42, 280)
        Me.Panel2097.Name = "Panel2097"
        Me.Panel2097.Size = New System.Drawing.Size(15, 15)
        Me.Panel2097.TabIndex = 1049
        'Panel2098
        Me.Panel2098.BackColor = System.Drawing.Color.White
        Me.Panel2098.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2098.Location = New System.Drawing.Point(28, 280)
        Me.Panel2098.Name = "Panel2098"
        Me.Panel2098.Size = New System.Drawing.Size(15, 15)
        Me.Panel2098.TabIndex = 1048
        'Panel2099
        Me.Panel2099.BackColor = System.Drawing.Color.White
        Me.Panel2099.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2099.Location = New System.Drawing.Point(14, 280)
        Me.Panel2099.Name = "Panel2099"
        Me.Panel2099.Size = New System.Drawing.Size(15, 15)
        Me.Panel2099.TabIndex = 1047
        'Panel2100
        Me.Panel2100.BackColor = System.Drawing.Color.White
        Me.Panel2100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2100.Location = New System.Drawing.Point(0, 280)
        Me.Panel2100.Name = "Panel2100"
        Me.Panel2100.Size = New System.Drawing.Size(15, 15)
        Me.Panel2100.TabIndex = 1046
        'Panel2101
        Me.Panel2101.BackColor = System.Drawing.Color.White
        Me.Panel2101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2101.Location = New System.Drawing.Point(546, 266)
        Me.Panel2101.Name = "Panel2101"
        Me.Panel2101.Size = New System.Drawing.Size(15, 15)
        Me.Panel2101.TabIndex = 1045
        'Panel2102
        Me.Panel2102.BackColor = System.Drawing.Color.White
        Me.Panel2102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2102.Location = New System.Drawing.Point(532, 266)
        Me.Panel2102.Name = "Panel2102"
        Me.Panel2102.Size = New System.Drawing.Size(15, 15)
        Me.Panel2102.TabIndex = 1044
        'Panel2103
        Me.Panel2103.BackColor = System.Drawing.Color.White
        Me.Panel2103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2103.Location = New System.Drawing.Point(518, 266)
        Me.Panel2103.Name = "Panel2103"
        Me.Panel2103.Size = New System.Drawing.Size(15, 15)
        Me.Panel2103.TabIndex = 1043
        'Panel2104
        Me.Panel2104.BackColor = System.Drawing.Color.White
        Me.Panel2104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2104.Location = New System.Drawing.Point(504, 266)
        Me.Panel2104.Name = "Panel2104"
        Me.Panel2104.Size = New System.Drawing.Size(15, 15)
        Me.Panel2104.TabIndex = 1042
        'Panel2105
        Me.Panel2105.BackColor = System.Drawing.Color.White
        Me.Panel2105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2105.Location = New System.Drawing.Point(490, 266)
        Me.Panel2105.Name = "Panel2105"
        Me.Panel2105.Size = New System.Drawing.Size(15, 15)
        Me.Panel2105.TabIndex = 1041
        'Panel2106
        Me.Panel2106.BackColor = System.Drawing.Color.White
        Me.Panel2106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2106.Location = New System.Drawing.Point(476, 266)
        Me.Panel2106.Name = "Panel2106"
        Me.Panel2106.Size = New System.Drawing.Size(15, 15)
        Me.Panel2106.TabIndex = 1040
        'Panel2107
        Me.Panel2107.BackColor = System.Drawing.Color.White
        Me.Panel2107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2107.Location = New System.Drawing.Point(462, 266)
        Me.Panel2107.Name = "Panel2107"
        Me.Panel2107.Size = New System.Drawing.Size(15, 15)
        Me.Panel2107.TabIndex = 1039
        'Panel2108
        Me.Panel2108.BackColor = System.Drawing.Color.White
        Me.Panel2108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2108.Location = New System.Drawing.Point(448, 266)
        Me.Panel2108.Name = "Panel2108"
        Me.Panel2108.Size = New System.Drawing.Size(15, 15)
        Me.Panel2108.TabIndex = 1038
        'Panel2109
        Me.Panel2109.BackColor = System.Drawing.Color.White
        Me.Panel2109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2109.Location = New System.Drawing.Point(434, 266)
        Me.Panel2109.Name = "Panel2109"
        Me.Panel2109.Size = New System.Drawing.Size(15, 15)
        Me.Panel2109.TabIndex = 1037
        'Panel2110
        Me.Panel2110.BackColor = System.Drawing.Color.White
        Me.Panel2110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2110.Location = New System.Drawing.Point(420, 266)
        Me.Panel2110.Name = "Panel2110"
        Me.Panel2110.Size = New System.Drawing.Size(15, 15)
        Me.Panel2110.TabIndex = 1036
        'Panel2111
        Me.Panel2111.BackColor = System.Drawing.Color.White
        Me.Panel2111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2111.Location = New System.Drawing.Point(406, 266)
        Me.Panel2111.Name = "Panel2111"
        Me.Panel2111.Size = New System.Drawing.Size(15, 15)
        Me.Panel2111.TabIndex = 1035
        'Panel2112
        Me.Panel2112.BackColor = System.Drawing.Color.White
        Me.Panel2112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2112.Location = New System.Drawing.Point(392, 266)
        Me.Panel2112.Name = "Panel2112"
        Me.Panel2112.Size = New System.Drawing.Size(15, 15)
        Me.Panel2112.TabIndex = 1034
        'Panel2113
        Me.Panel2113.BackColor = System.Drawing.Color.White
        Me.Panel2113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2113.Location = New System.Drawing.Point(378, 266)
        Me.Panel2113.Name = "Panel2113"
        Me.Panel2113.Size = New System.Drawing.Size(15, 15)
        Me.Panel2113.TabIndex = 1033
        'Panel2114
        Me.Panel2114.BackColor = System.Drawing.Color.White
        Me.Panel2114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2114.Location = New System.Drawing.Point(364, 266)
        Me.Panel2114.Name = "Panel2114"
        Me.Panel2114.Size = New System.Drawing.Size(15, 15)
        Me.Panel2114.TabIndex = 1032
        'Panel2115
        Me.Panel2115.BackColor = System.Drawing.Color.White
        Me.Panel2115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2115.Location = New System.Drawing.Point(350, 266)
        Me.Panel2115.Name = "Panel2115"
        Me.Panel2115.Size = New System.Drawing.Size(15, 15)
        Me.Panel2115.TabIndex = 1031
        'Panel2116
        Me.Panel2116.BackColor = System.Drawing.Color.White
        Me.Panel2116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2116.Location = New System.Drawing.Point(336, 266)
        Me.Panel2116.Name = "Panel2116"
        Me.Panel2116.Size = New System.Drawing.Size(15, 15)
        Me.Panel2116.TabIndex = 1030
        'Panel2117
        Me.Panel2117.BackColor = System.Drawing.Color.White
        Me.Panel2117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2117.Location = New System.Drawing.Point(322, 266)
        Me.Panel2117.Name = "Panel2117"
        Me.Panel2117.Size = New System.Drawing.Size(15, 15)
        Me.Panel2117.TabIndex = 1029
        'Panel2118
        Me.Panel2118.BackColor = System.Drawing.Color.White
        Me.Panel2118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2118.Location = New System.Drawing.Point(308, 266)
        Me.Panel2118.Name = "Panel2118"
        Me.Panel2118.Size = New System.Drawing.Size(15, 15)
        Me.Panel2118.TabIndex = 1028
        'Panel2119
        Me.Panel2119.BackColor = System.Drawing.Color.White
        Me.Panel2119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2119.Location = New System.Drawing.Point(294, 266)
        Me.Panel2119.Name = "Panel2119"
        Me.Panel2119.Size = New System.Drawing.Size(15, 15)
        Me.Panel2119.TabIndex = 1027
        'Panel2120
        Me.Panel2120.BackColor = System.Drawing.Color.White
        Me.Panel2120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2120.Location = New System.Drawing.Point(280, 266)
        Me.Panel2120.Name = "Panel2120"
        Me.Panel2120.Size = New System.Drawing.Size(15, 15)
        Me.Panel2120.TabIndex = 1026
        'Panel2121
        Me.Panel2121.BackColor = System.Drawing.Color.White
        Me.Panel2121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2121.Location = New System.Drawing.Point(266, 266)
        Me.Panel2121.Name = "Panel2121"
        Me.Panel2121.Size = New System.Drawing.Size(15, 15)
        Me.Panel2121.TabIndex = 1025
        'Panel2122
        Me.Panel2122.BackColor = System.Drawing.Color.White
        Me.Panel2122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2122.Location = New System.Drawing.Point(252, 266)
        Me.Panel2122.Name = "Panel2122"
        Me.Panel2122.Size = New System.Drawing.Size(15, 15)
        Me.Panel2122.TabIndex = 1024
        'Panel2123
        Me.Panel2123.BackColor = System.Drawing.Color.White
        Me.Panel2123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2123.Location = New System.Drawing.Point(238, 266)
        Me.Panel2123.Name = "Panel2123"
        Me.Panel2123.Size = New System.Drawing.Size(15, 15)
        Me.Panel2123.TabIndex = 1023
        'Panel2124
        Me.Panel2124.BackColor = System.Drawing.Color.White
        Me.Panel2124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2124.Location = New System.Drawing.Point(224, 266)
        Me.Panel2124.Name = "Panel2124"
        Me.Panel2124.Size = New System.Drawing.Size(15, 15)
        Me.Panel2124.TabIndex = 1022
        'Panel2125
        Me.Panel2125.BackColor = System.Drawing.Color.White
        Me.Panel2125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2125.Location = New System.Drawing.Point(210, 266)
        Me.Panel2125.Name = "Panel2125"
        Me.Panel2125.Size = New System.Drawing.Size(15, 15)
        Me.Panel2125.TabIndex = 1021
        'Panel2126
        Me.Panel2126.BackColor = System.Drawing.Color.White
        Me.Panel2126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2126.Location = New System.Drawing.Point(196, 266)
        Me.Panel2126.Name = "Panel2126"
        Me.Panel2126.Size = New System.Drawing.Size(15, 15)
        Me.Panel2126.TabIndex = 1020
        'Panel2127
        Me.Panel2127.BackColor = System.Drawing.Color.White
        Me.Panel2127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2127.Location = New System.Drawing.Point(182, 266)
        Me.Panel2127.Name = "Panel2127"
        Me.Panel2127.Size = New System.Drawing.Size(15, 15)
        Me.Panel2127.TabIndex = 1019
        'Panel2128
        Me.Panel2128.BackColor = System.Drawing.Color.White
        Me.Panel2128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2128.Location = New System.Drawing.Point(168, 266)
        Me.Panel2128.Name = "Panel2128"
        Me.Panel2128.Size = New System.Drawing.Size(15, 15)
        Me.Panel2128.TabIndex = 1018
        'Panel2129
        Me.Panel2129.BackColor = System.Drawing.Color.White
        Me.Panel2129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2129.Location = New System.Drawing.Point(154, 266)
        Me.Panel2129.Name = "Panel2129"
        Me.Panel2129.Size = New System.Drawing.Size(15, 15)
        Me.Panel2129.TabIndex = 1017
        'Panel2130
        Me.Panel2130.BackColor = System.Drawing.Color.White
        Me.Panel2130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2130.Location = New System.Drawing.Point(140, 266)
        Me.Panel2130.Name = "Panel2130"
        Me.Panel2130.Size = New System.Drawing.Size(15, 15)
        Me.Panel2130.TabIndex = 1016
        'Panel2131
        Me.Panel2131.BackColor = System.Drawing.Color.White
        Me.Panel2131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2131.Location = New System.Drawing.Point(126, 266)
        Me.Panel2131.Name = "Panel2131"
        Me.Panel2131.Size = New System.Drawing.Size(15, 15)
        Me.Panel2131.TabIndex = 1015
        'Panel2132
        Me.Panel2132.BackColor = System.Drawing.Color.White
        Me.Panel2132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2132.Location = New System.Drawing.Point(112, 266)
        Me.Panel2132.Name = "Panel2132"
        Me.Panel2132.Size = New System.Drawing.Size(15, 15)
        Me.Panel2132.TabIndex = 1014
        'Panel2133
        Me.Panel2133.BackColor = System.Drawing.Color.White
        Me.Panel2133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2133.Location = New System.Drawing.Point(98, 266)
        Me.Panel2133.Name = "Panel2133"
        Me.Panel2133.Size = New System.Drawing.Size(15, 15)
        Me.Panel2133.TabIndex = 1013
        'Panel2134
        Me.Panel2134.BackColor = System.Drawing.Color.White
        Me.Panel2134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2134.Location = New System.Drawing.Point(84, 266)
        Me.Panel2134.Name = "Panel2134"
        Me.Panel2134.Size = New System.Drawing.Size(15, 15)
        Me.Panel2134.TabIndex = 1012
        'Panel2135
        Me.Panel2135.BackColor = System.Drawing.Color.White
        Me.Panel2135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2135.Location = New System.Drawing.Point(70, 266)
        Me.Panel2135.Name = "Panel2135"
        Me.Panel2135.Size = New System.Drawing.Size(15, 15)
        Me.Panel2135.TabIndex = 1011
        'Panel2136
        Me.Panel2136.BackColor = System.Drawing.Color.White
        Me.Panel2136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2136.Location = New System.Drawing.Point(56, 266)
        Me.Panel2136.Name = "Panel2136"
        Me.Panel2136.Size = New System.Drawing.Size(15, 15)
        Me.Panel2136.TabIndex = 1010
        'Panel2137
        Me.Panel2137.BackColor = System.Drawing.Color.White
        Me.Panel2137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2137.Location = New System.Drawing.Point(42, 266)
        Me.Panel2137.Name = "Panel2137"
        Me.Panel2137.Size = New System.Drawing.Size(15, 15)
        Me.Panel2137.TabIndex = 1009
        'Panel2138
        Me.Panel2138.BackColor = System.Drawing.Color.White
        Me.Panel2138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2138.Location = New System.Drawing.Point(28, 266)
        Me.Panel2138.Name = "Panel2138"
        Me.Panel2138.Size = New System.Drawing.Size(15, 15)
        Me.Panel2138.TabIndex = 1008
        'Panel2139
        Me.Panel2139.BackColor = System.Drawing.Color.White
        Me.Panel2139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2139.Location = New System.Drawing.Point(14, 266)
        Me.Panel2139.Name = "Panel2139"
        Me.Panel2139.Size = New System.Drawing.Size(15, 15)
        Me.Panel2139.TabIndex = 1007
        'Panel2140
        Me.Panel2140.BackColor = System.Drawing.Color.White
        Me.Panel2140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2140.Location = New System.Drawing.Point(0, 266)
        Me.Panel2140.Name = "Panel2140"
        Me.Panel2140.Size = New System.Drawing.Size(15, 15)
        Me.Panel2140.TabIndex = 1006
        'Panel2141
        Me.Panel2141.BackColor = System.Drawing.Color.White
        Me.Panel2141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2141.Location = New System.Drawing.Point(546, 252)
        Me.Panel2141.Name = "Panel2141"
        Me.Panel2141.Size = New System.Drawing.Size(15, 15)
        Me.Panel2141.TabIndex = 1005
        'Panel2142
        Me.Panel2142.BackColor = System.Drawing.Color.White
        Me.Panel2142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2142.Location = New System.Drawing.Point(532, 252)
        Me.Panel2142.Name = "Panel2142"
        Me.Panel2142.Size = New System.Drawing.Size(15, 15)
        Me.Panel2142.TabIndex = 1004
        'Panel2143
        Me.Panel2143.BackColor = System.Drawing.Color.White
        Me.Panel2143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2143.Location = New System.Drawing.Point(518, 252)
        Me.Panel2143.Name = "Panel2143"
        Me.Panel2143.Size = New System.Drawing.Size(15, 15)
        Me.Panel2143.TabIndex = 1003
        'Panel2144
        Me.Panel2144.BackColor = System.Drawing.Color.White
        Me.Panel2144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2144.Location = New System.Drawing.Point(504, 252)
        Me.Panel2144.Name = "Panel2144"
        Me.Panel2144.Size = New System.Drawing.Size(15, 15)
        Me.Panel2144.TabIndex = 1002
        'Panel2145
        Me.Panel2145.BackColor = System.Drawing.Color.White
        Me.Panel2145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2145.Location = New System.Drawing.Point(490, 252)
        Me.Panel2145.Name = "Panel2145"
        Me.Panel2145.Size = New System.Drawing.Size(15, 15)
        Me.Panel2145.TabIndex = 1001
        'Panel2146
        Me.Panel2146.BackColor = System.Drawing.Color.White
        Me.Panel2146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2146.Location = New System.Drawing.Point(476, 252)
        Me.Panel2146.Name = "Panel2146"
        Me.Panel2146.Size = New System.Drawing.Size(15, 15)
        Me.Panel2146.TabIndex = 1000
        'Panel2147
        Me.Panel2147.BackColor = System.Drawing.Color.White
        Me.Panel2147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2147.Location = New System.Drawing.Point(462, 252)
        Me.Panel2147.Name = "Panel2147"
        Me.Panel2147.Size = New System.Drawing.Size(15, 15)
        Me.Panel2147.TabIndex = 999
        'Panel2148
        Me.Panel2148.BackColor = System.Drawing.Color.White
        Me.Panel2148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2148.Location = New System.Drawing.Point(448, 252)
        Me.Panel2148.Name = "Panel2148"
        Me.Panel2148.Size = New System.Drawing.Size(15, 15)
        Me.Panel2148.TabIndex = 998
        'Panel2149
        Me.Panel2149.BackColor = System.Drawing.Color.White
        Me.Panel2149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2149.Location = New System.Drawing.Point(434, 252)
        Me.Panel2149.Name = "Panel2149"
        Me.Panel2149.Size = New System.Drawing.Size(15, 15)
        Me.Panel2149.TabIndex = 997
        'Panel2150
        Me.Panel2150.BackColor = System.Drawing.Color.White
        Me.Panel2150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2150.Location = New System.Drawing.Point(420, 252)
        Me.Panel2150.Name = "Panel2150"
        Me.Panel2150.Size = New System.Drawing.Size(15, 15)
        Me.Panel2150.TabIndex = 996
        'Panel2151
        Me.Panel2151.BackColor = System.Drawing.Color.White
        Me.Panel2151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2151.Location = New System.Drawing.Point(406, 252)
        Me.Panel2151.Name = "Panel2151"
        Me.Panel2151.Size = New System.Drawing.Size(15, 15)
        Me.Panel2151.TabIndex = 995
        'Panel2152
        Me.Panel2152.BackColor = System.Drawing.Color.White
        Me.Panel2152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2152.Location = New System.Drawing.Point(392, 252)
        Me.Panel2152.Name = "Panel2152"
        Me.Panel2152.Size = New System.Drawing.Size(15, 15)
        Me.Panel2152.TabIndex = 994
        'Panel2153
        Me.Panel2153.BackColor = System.Drawing.Color.White
        Me.Panel2153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2153.Location = New System.Drawing.Point(378, 252)
        Me.Panel2153.Name = "Panel2153"
        Me.Panel2153.Size = New System.Drawing.Size(15, 15)
        Me.Panel2153.TabIndex = 993
        'Panel2154
        Me.Panel2154.BackColor = System.Drawing.Color.White
        Me.Panel2154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2154.Location = New System.Drawing.Point(364, 252)
        Me.Panel2154.Name = "Panel2154"
        Me.Panel2154.Size = New System.Drawing.Size(15, 15)
        Me.Panel2154.TabIndex = 992
        'Panel2155
        Me.Panel2155.BackColor = System.Drawing.Color.White
        Me.Panel2155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2155.Location = New System.Drawing.Point(350, 252)
        Me.Panel2155.Name = "Panel2155"
        Me.Panel2155.Size = New System.Drawing.Size(15, 15)
        Me.Panel2155.TabIndex = 991
        'Panel2156
        Me.Panel2156.BackColor = System.Drawing.Color.White
        Me.Panel2156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2156.Location = New System.Drawing.Point(336, 252)
        Me.Panel2156.Name = "Panel2156"
        Me.Panel2156.Size = New System.Drawing.Size(15, 15)
        Me.Panel2156.TabIndex = 990
        'Panel2157
        Me.Panel2157.BackColor = System.Drawing.Color.White
        Me.Panel2157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2157.Location = New System.Drawing.Point(322, 252)
        Me.Panel2157.Name = "Panel2157"
        Me.Panel2157.Size = New System.Drawing.Size(15, 15)
        Me.Panel2157.TabIndex = 989
        'Panel2158
        Me.Panel2158.BackColor = System.Drawing.Color.White
        Me.Panel2158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2158.Location = New System.Drawing.Point(308, 252)
        Me.Panel2158.Name = "Panel2158"
        Me.Panel2158.Size = New System.Drawing.Size(15, 15)
        Me.Panel2158.TabIndex = 988
        'Panel2159
        Me.Panel2159.BackColor = System.Drawing.Color.White
        Me.Panel2159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2159.Location = New System.Drawing.Point(294, 252)
        Me.Panel2159.Name = "Panel2159"
        Me.Panel2159.Size = New System.Drawing.Size(15, 15)
        Me.Panel2159.TabIndex = 987
        'Panel2160
        Me.Panel2160.BackColor = System.Drawing.Color.White
        Me.Panel2160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2160.Location = New System.Drawing.Point(280, 252)
        Me.Panel2160.Name = "Panel2160"
        Me.Panel2160.Size = New System.Drawing.Size(15, 15)
        Me.Panel2160.TabIndex = 986
        'Panel2161
        Me.Panel2161.BackColor = System.Drawing.Color.White
        Me.Panel2161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2161.Location = New System.Drawing.Point(266, 252)
        Me.Panel2161.Name = "Panel2161"
        Me.Panel2161.Size = New System.Drawing.Size(15, 15)
        Me.Panel2161.TabIndex = 985
        'Panel2162
        Me.Panel2162.BackColor = System.Drawing.Color.White
        Me.Panel2162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2162.Location = New System.Drawing.Point(252, 252)
        Me.Panel2162.Name = "Panel2162"
        Me.Panel2162.Size = New System.Drawing.Size(15, 15)
        Me.Panel2162.TabIndex = 984
        'Panel2163
        Me.Panel2163.BackColor = System.Drawing.Color.White
        Me.Panel2163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2163.Location = New System.Drawing.Point(238, 252)
        Me.Panel2163.Name = "Panel2163"
        Me.Panel2163.Size = New System.Drawing.Size(15, 15)
        Me.Panel2163.TabIndex = 983
        'Panel2164
        Me.Panel2164.BackColor = System.Drawing.Color.White
        Me.Panel2164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2164.Location = New System.Drawing.Point(224, 252)
        Me.Panel2164.Name = "Panel2164"
        Me.Panel2164.Size = New System.Drawing.Size(15, 15)
        Me.Panel2164.TabIndex = 982
        'Panel2165
        Me.Panel2165.BackColor = System.Drawing.Color.White
        Me.Panel2165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2165.Location = New System.Drawing.Point(210, 252)
        Me.Panel2165.Name = "Panel2165"
        Me.Panel2165.Size = New System.Drawing.Size(15, 15)
        Me.Panel2165.TabIndex = 981
        'Panel2166
        Me.Panel2166.BackColor = System.Drawing.Color.White
        Me.Panel2166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2166.Location = New System.Drawing.Point(196, 252)
        Me.Panel2166.Name = "Panel2166"
        Me.Panel2166.Size = New System.Drawing.Size(15, 15)
        Me.Panel2166.TabIndex = 980
        'Panel2167
        Me.Panel2167.BackColor = System.Drawing.Color.White
        Me.Panel2167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2167.Location = New System.Drawing.Point(182, 252)
        Me.Panel2167.Name = "Panel2167"
        Me.Panel2167.Size = New System.Drawing.Size(15, 15)
        Me.Panel2167.TabIndex = 979
        'Panel2168
        Me.Panel2168.BackColor = System.Drawing.Color.White
        Me.Panel2168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2168.Location = New System.Drawing.Point(168, 252)
        Me.Panel2168.Name = "Panel2168"
        Me.Panel2168.Size = New System.Drawing.Size(15, 15)
        Me.Panel2168.TabIndex = 978
        'Panel2169
        Me.Panel2169.BackColor = System.Drawing.Color.White
        Me.Panel2169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2169.Location = New System.Drawing.Point(154, 252)
        Me.Panel2169.Name = "Panel2169"
        Me.Panel2169.Size = New System.Drawing.Size(15, 15)
        Me.Panel2169.TabIndex = 977
        'Panel2170
        Me.Panel2170.BackColor = System.Drawing.Color.White
        Me.Panel2170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2170.Location = New System.Drawing.Point(140, 252)
        Me.Panel2170.Name = "Panel2170"
        Me.Panel2170.Size = New System.Drawing.Size(15, 15)
        Me.Panel2170.TabIndex = 976
        'Panel2171
        Me.Panel2171.BackColor = System.Drawing.Color.White
        Me.Panel2171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2171.Location = New System.Drawing.Point(126, 252)
        Me.Panel2171.Name = "Panel2171"
        Me.Panel2171.Size = New System.Drawing.Size(15, 15)
        Me.Panel2171.TabIndex = 975
        'Panel2172
        Me.Panel2172.BackColor = System.Drawing.Color.White
        Me.Panel2172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2172.Location = New System.Drawing.Point(112, 252)
        Me.Panel2172.Name = "Panel2172"
        Me.Panel2172.Size = New System.Drawing.Size(15, 15)
        Me.Panel2172.TabIndex = 974
        'Panel2173
        Me.Panel2173.BackColor = System.Drawing.Color.White
        Me.Panel2173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2173.Location = New System.Drawing.Point(98, 252)
        Me.Panel2173.Name = "Panel2173"
        Me.Panel2173.Size = New System.Drawing.Size(15, 15)
        Me.Panel2173.TabIndex = 973
        'Panel2174
        Me.Panel2174.BackColor = System.Drawing.Color.White
        Me.Panel2174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2174.Location = New System.Drawing.Point(84, 252)
        Me.Panel2174.Name = "Panel2174"
        Me.Panel2174.Size = New System.Drawing.Size(15, 15)
        Me.Panel2174.TabIndex = 972
        'Panel2175
        Me.Panel2175.BackColor = System.Drawing.Color.White
        Me.Panel2175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2175.Location = New System.Drawing.Point(70, 252)
        Me.Panel2175.Name = "Panel2175"
        Me.Panel2175.Size = New System.Drawing.Size(15, 15)
        Me.Panel2175.TabIndex = 971
        'Panel2176
        Me.Panel2176.BackColor = System.Drawing.Color.White
        Me.Panel2176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2176.Location = New System.Drawing.Point(56, 252)
        Me.Panel2176.Name = "Panel2176"
        Me.Panel2176.Size = New System.Drawing.Size(15, 15)
        Me.Panel2176.TabIndex = 970
        'Panel2177
        Me.Panel2177.BackColor = System.Drawing.Color.White
        Me.Panel2177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2177.Location = New System.Drawing.Point(42, 252)
        Me.Panel2177.Name = "Panel2177"
        Me.Panel2177.Size = New System.Drawing.Size(15, 15)
        Me.Panel2177.TabIndex = 969
        'Panel2178
        Me.Panel2178.BackColor = System.Drawing.Color.White
        Me.Panel2178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2178.Location = New System.Drawing.Point(28, 252)
        Me.Panel2178.Name = "Panel2178"
        Me.Panel2178.Size = New System.Drawing.Size(15, 15)
        Me.Panel2178.TabIndex = 968
        'Panel2179
        Me.Panel2179.BackColor = System.Drawing.Color.White
        Me.Panel2179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2179.Location = New System.Drawing.Point(14, 252)
        Me.Panel2179.Name = "Panel2179"
        Me.Panel2179.Size = New System.Drawing.Size(15, 15)
        Me.Panel2179.TabIndex = 967
        'Panel2180
        Me.Panel2180.BackColor = System.Drawing.Color.White
        Me.Panel2180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2180.Location = New System.Drawing.Point(0, 252)
        Me.Panel2180.Name = "Panel2180"
        Me.Panel2180.Size = New System.Drawing.Size(15, 15)
        Me.Panel2180.TabIndex = 966
        'Panel2181
        Me.Panel2181.BackColor = System.Drawing.Color.White
        Me.Panel2181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2181.Location = New System.Drawing.Point(546, 238)
        Me.Panel2181.Name = "Panel2181"
        Me.Panel2181.Size = New System.Drawing.Size(15, 15)
        Me.Panel2181.TabIndex = 965
        'Panel2182
        Me.Panel2182.BackColor = System.Drawing.Color.White
        Me.Panel2182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2182.Location = New System.Drawing.Point(532, 238)
        Me.Panel2182.Name = "Panel2182"
        Me.Panel2182.Size = New System.Drawing.Size(15, 15)
        Me.Panel2182.TabIndex = 964
        'Panel2183
        Me.Panel2183.BackColor = System.Drawing.Color.White
        Me.Panel2183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2183.Location = New System.Drawing.Point(518, 238)
        Me.Panel2183.Name = "Panel2183"
        Me.Panel2183.Size = New System.Drawing.Size(15, 15)
        Me.Panel2183.TabIndex = 963
        'Panel2184
        Me.Panel2184.BackColor = System.Drawing.Color.White
        Me.Panel2184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2184.Location = New System.Drawing.Point(504, 238)
        Me.Panel2184.Name = "Panel2184"
        Me.Panel2184.Size = New System.Drawing.Size(15, 15)
        Me.Panel2184.TabIndex = 962
        'Panel2185
        Me.Panel2185.BackColor = System.Drawing.Color.White
        Me.Panel2185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2185.Location = New System.Drawing.Point(490, 238)
        Me.Panel2185.Name = "Panel2185"
        Me.Panel2185.Size = New System.Drawing.Size(15, 15)
        Me.Panel2185.TabIndex = 961
        'Panel2186
        Me.Panel2186.BackColor = System.Drawing.Color.White
        Me.Panel2186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2186.Location = New System.Drawing.Point(476, 238)
        Me.Panel2186.Name = "Panel2186"
        Me.Panel2186.Size = New System.Drawing.Size(15, 15)
        Me.Panel2186.TabIndex = 960
        'Panel2187
        Me.Panel2187.BackColor = System.Drawing.Color.White
        Me.Panel2187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2187.Location = New System.Drawing.Point(462, 238)
        Me.Panel2187.Name = "Panel2187"
        Me.Panel2187.Size = New System.Drawing.Size(15, 15)
        Me.Panel2187.TabIndex = 959
        'Panel2188
        Me.Panel2188.BackColor = System.Drawing.Color.White
        Me.Panel2188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2188.Location = New System.Drawing.Point(448, 238)
        Me.Panel2188.Name = "Panel2188"
        Me.Panel2188.Size = New System.Drawing.Size(15, 15)
        Me.Panel2188.TabIndex = 958
        'Panel2189
        Me.Panel2189.BackColor = System.Drawing.Color.White
        Me.Panel2189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2189.Location = New System.Drawing.Point(434, 238)
        Me.Panel2189.Name = "Panel2189"
        Me.Panel2189.Size = New System.Drawing.Size(15, 15)
        Me.Panel2189.TabIndex = 957
        'Panel2190
        Me.Panel2190.BackColor = System.Drawing.Color.White
        Me.Panel2190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2190.Location = New System.Drawing.Point(420, 238)
        Me.Panel2190.Name = "Panel2190"
        Me.Panel2190.Size = New System.Drawing.Size(15, 15)
        Me.Panel2190.TabIndex = 956
        'Panel2191
        Me.Panel2191.BackColor = System.Drawing.Color.White
        Me.Panel2191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2191.Location = New System.Drawing.Point(406, 238)
        Me.Panel2191.Name = "Panel2191"
        Me.Panel2191.Size = New System.Drawing.Size(15, 15)
        Me.Panel2191.TabIndex = 955
        'Panel2192
        Me.Panel2192.BackColor = System.Drawing.Color.White
        Me.Panel2192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2192.Location = New System.Drawing.Point(392, 238)
        Me.Panel2192.Name = "Panel2192"
        Me.Panel2192.Size = New System.Drawing.Size(15, 15)
        Me.Panel2192.TabIndex = 954
        'Panel2193
        Me.Panel2193.BackColor = System.Drawing.Color.White
        Me.Panel2193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2193.Location = New System.Drawing.Point(378, 238)
        Me.Panel2193.Name = "Panel2193"
        Me.Panel2193.Size = New System.Drawing.Size(15, 15)
        Me.Panel2193.TabIndex = 953
        'Panel2194
        Me.Panel2194.BackColor = System.Drawing.Color.White
        Me.Panel2194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2194.Location = New System.Drawing.Point(364, 238)
        Me.Panel2194.Name = "Panel2194"
        Me.Panel2194.Size = New System.Drawing.Size(15, 15)
        Me.Panel2194.TabIndex = 952
        'Panel2195
        Me.Panel2195.BackColor = System.Drawing.Color.White
        Me.Panel2195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2195.Location = New System.Drawing.Point(350, 238)
        Me.Panel2195.Name = "Panel2195"
        Me.Panel2195.Size = New System.Drawing.Size(15, 15)
        Me.Panel2195.TabIndex = 951
        'Panel2196
        Me.Panel2196.BackColor = System.Drawing.Color.White
        Me.Panel2196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2196.Location = New System.Drawing.Point(336, 238)
        Me.Panel2196.Name = "Panel2196"
        Me.Panel2196.Size = New System.Drawing.Size(15, 15)
        Me.Panel2196.TabIndex = 950
        'Panel2197
        Me.Panel2197.BackColor = System.Drawing.Color.White
        Me.Panel2197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2197.Location = New System.Drawing.Point(322, 238)
        Me.Panel2197.Name = "Panel2197"
        Me.Panel2197.Size = New System.Drawing.Size(15, 15)
        Me.Panel2197.TabIndex = 949
        'Panel2198
        Me.Panel2198.BackColor = System.Drawing.Color.White
        Me.Panel2198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2198.Location = New System.Drawing.Point(308, 238)
        Me.Panel2198.Name = "Panel2198"
        Me.Panel2198.Size = New System.Drawing.Size(15, 15)
        Me.Panel2198.TabIndex = 948
        'Panel2199
        Me.Panel2199.BackColor = System.Drawing.Color.White
        Me.Panel2199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2199.Location = New System.Drawing.Point(294, 238)
        Me.Panel2199.Name = "Panel2199"
        Me.Panel2199.Size = New System.Drawing.Size(15, 15)
        Me.Panel2199.TabIndex = 947
        'Panel2200
        Me.Panel2200.BackColor = System.Drawing.Color.White
        Me.Panel2200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2200.Location = New System.Drawing.Point(280, 238)
        Me.Panel2200.Name = "Panel2200"
        Me.Panel2200.Size = New System.Drawing.Size(15, 15)
        Me.Panel2200.TabIndex = 946
        'Panel2201
        Me.Panel2201.BackColor = System.Drawing.Color.White
        Me.Panel2201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2201.Location = New System.Drawing.Point(266, 238)
        Me.Panel2201.Name = "Panel2201"
        Me.Panel2201.Size = New System.Drawing.Size(15, 15)
        Me.Panel2201.TabIndex = 945
        'Panel2202
        Me.Panel2202.BackColor = System.Drawing.Color.White
        Me.Panel2202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2202.Location = New System.Drawing.Point(252, 238)
        Me.Panel2202.Name = "Panel2202"
        Me.Panel2202.Size = New System.Drawing.Size(15, 15)
        Me.Panel2202.TabIndex = 944
        'Panel2203
        Me.Panel2203.BackColor = System.Drawing.Color.White
        Me.Panel2203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2203.Location = New System.Drawing.Point(238, 238)
        Me.Panel2203.Name = "Panel2203"
        Me.Panel2203.Size = New System.Drawing.Size(15, 15)
        Me.Panel2203.TabIndex = 943
        'Panel2204
        Me.Panel2204.BackColor = System.Drawing.Color.White
        Me.Panel2204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2204.Location = New System.Drawing.Point(224, 238)
        Me.Panel2204.Name = "Panel2204"
        Me.Panel2204.Size = New System.Drawing.Size(15, 15)
        Me.Panel2204.TabIndex = 942
        'Panel2205
        Me.Panel2205.BackColor = System.Drawing.Color.White
        Me.Panel2205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2205.Location = New System.Drawing.Point(210, 238)
        Me.Panel2205.Name = "Panel2205"
        Me.Panel2205.Size = New System.Drawing.Size(15, 15)
        Me.Panel2205.TabIndex = 941
        'Panel2206
        Me.Panel2206.BackColor = System.Drawing.Color.White
        Me.Panel2206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2206.Location = New System.Drawing.Point(196, 238)
        Me.Panel2206.Name = "Panel2206"
        Me.Panel2206.Size = New System.Drawing.Size(15, 15)
        Me.Panel2206.TabIndex = 940
        'Panel2207
        Me.Panel2207.BackColor = System.Drawing.Color.White
        Me.Panel2207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2207.Location = New System.Drawing.Point(182, 238)
        Me.Panel2207.Name = "Panel2207"
        Me.Panel2207.Size = New System.Drawing.Size(15, 15)
        Me.Panel2207.TabIndex = 939
        'Panel2208
        Me.Panel2208.BackColor = System.Drawing.Color.White
        Me.Panel2208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2208.Location = New System.Drawing.Point(168, 238)
        Me.Panel2208.Name = "Panel2208"
        Me.Panel2208.Size = New System.Drawing.Size(15, 15)
        Me.Panel2208.TabIndex = 938
        'Panel2209
        Me.Panel2209.BackColor = System.Drawing.Color.White
        Me.Panel2209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2209.Location = New System.Drawing.Point(154, 238)
        Me.Panel2209.Name = "Panel2209"
        Me.Panel2209.Size = New System.Drawing.Size(15, 15)
        Me.Panel2209.TabIndex = 937
        'Panel2210
        Me.Panel2210.BackColor = System.Drawing.Color.White
        Me.Panel2210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2210.Location = New System.Drawing.Point(140, 238)
        Me.Panel2210.Name = "Panel2210"
        Me.Panel2210.Size = New System.Drawing.Size(15, 15)
    End Sub

End Class
