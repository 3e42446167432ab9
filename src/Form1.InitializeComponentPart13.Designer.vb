Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'Panel2045
        '
        Me.Panel2045.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2045.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2045.Location = New System.Drawing.Point(210, 294)
        Me.Panel2045.Name = "Panel2045"
        Me.Panel2045.Size = New System.Drawing.Size(15, 15)
        Me.Panel2045.TabIndex = 1101
        '
        'Panel2046
        '
        Me.Panel2046.BackColor = System.Drawing.Color.White
        Me.Panel2046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2046.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2046.Location = New System.Drawing.Point(196, 294)
        Me.Panel2046.Name = "Panel2046"
        Me.Panel2046.Size = New System.Drawing.Size(15, 15)
        Me.Panel2046.TabIndex = 1100
        '
        'Panel2047
        '
        Me.Panel2047.BackColor = System.Drawing.Color.White
        Me.Panel2047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2047.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2047.Location = New System.Drawing.Point(182, 294)
        Me.Panel2047.Name = "Panel2047"
        Me.Panel2047.Size = New System.Drawing.Size(15, 15)
        Me.Panel2047.TabIndex = 1099
        '
        'Panel2048
        '
        Me.Panel2048.BackColor = System.Drawing.Color.White
        Me.Panel2048.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2048.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2048.Location = New System.Drawing.Point(168, 294)
        Me.Panel2048.Name = "Panel2048"
        Me.Panel2048.Size = New System.Drawing.Size(15, 15)
        Me.Panel2048.TabIndex = 1098
        '
        'Panel2049
        '
        Me.Panel2049.BackColor = System.Drawing.Color.White
        Me.Panel2049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2049.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2049.Location = New System.Drawing.Point(154, 294)
        Me.Panel2049.Name = "Panel2049"
        Me.Panel2049.Size = New System.Drawing.Size(15, 15)
        Me.Panel2049.TabIndex = 1097
        '
        'Panel2050
        '
        Me.Panel2050.BackColor = System.Drawing.Color.White
        Me.Panel2050.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2050.Location = New System.Drawing.Point(140, 294)
        Me.Panel2050.Name = "Panel2050"
        Me.Panel2050.Size = New System.Drawing.Size(15, 15)
        Me.Panel2050.TabIndex = 1096
        '
        'Panel2051
        '
        Me.Panel2051.BackColor = System.Drawing.Color.White
        Me.Panel2051.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2051.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2051.Location = New System.Drawing.Point(126, 294)
        Me.Panel2051.Name = "Panel2051"
        Me.Panel2051.Size = New System.Drawing.Size(15, 15)
        Me.Panel2051.TabIndex = 1095
        '
        'Panel2052
        '
        Me.Panel2052.BackColor = System.Drawing.Color.White
        Me.Panel2052.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2052.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2052.Location = New System.Drawing.Point(112, 294)
        Me.Panel2052.Name = "Panel2052"
        Me.Panel2052.Size = New System.Drawing.Size(15, 15)
        Me.Panel2052.TabIndex = 1094
        '
        'Panel2053
        '
        Me.Panel2053.BackColor = System.Drawing.Color.White
        Me.Panel2053.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2053.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2053.Location = New System.Drawing.Point(98, 294)
        Me.Panel2053.Name = "Panel2053"
        Me.Panel2053.Size = New System.Drawing.Size(15, 15)
        Me.Panel2053.TabIndex = 1093
        '
        'Panel2054
        '
        Me.Panel2054.BackColor = System.Drawing.Color.White
        Me.Panel2054.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2054.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2054.Location = New System.Drawing.Point(84, 294)
        Me.Panel2054.Name = "Panel2054"
        Me.Panel2054.Size = New System.Drawing.Size(15, 15)
        Me.Panel2054.TabIndex = 1092
        '
        'Panel2055
        '
        Me.Panel2055.BackColor = System.Drawing.Color.White
        Me.Panel2055.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2055.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2055.Location = New System.Drawing.Point(70, 294)
        Me.Panel2055.Name = "Panel2055"
        Me.Panel2055.Size = New System.Drawing.Size(15, 15)
        Me.Panel2055.TabIndex = 1091
        '
        'Panel2056
        '
        Me.Panel2056.BackColor = System.Drawing.Color.White
        Me.Panel2056.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2056.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2056.Location = New System.Drawing.Point(56, 294)
        Me.Panel2056.Name = "Panel2056"
        Me.Panel2056.Size = New System.Drawing.Size(15, 15)
        Me.Panel2056.TabIndex = 1090
        '
        'Panel2057
        '
        Me.Panel2057.BackColor = System.Drawing.Color.White
        Me.Panel2057.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2057.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2057.Location = New System.Drawing.Point(42, 294)
        Me.Panel2057.Name = "Panel2057"
        Me.Panel2057.Size = New System.Drawing.Size(15, 15)
        Me.Panel2057.TabIndex = 1089
        '
        'Panel2058
        '
        Me.Panel2058.BackColor = System.Drawing.Color.White
        Me.Panel2058.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2058.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2058.Location = New System.Drawing.Point(28, 294)
        Me.Panel2058.Name = "Panel2058"
        Me.Panel2058.Size = New System.Drawing.Size(15, 15)
        Me.Panel2058.TabIndex = 1088
        '
        'Panel2059
        '
        Me.Panel2059.BackColor = System.Drawing.Color.White
        Me.Panel2059.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2059.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2059.Location = New System.Drawing.Point(14, 294)
        Me.Panel2059.Name = "Panel2059"
        Me.Panel2059.Size = New System.Drawing.Size(15, 15)
        Me.Panel2059.TabIndex = 1087
        '
        'Panel2060
        '
        Me.Panel2060.BackColor = System.Drawing.Color.White
        Me.Panel2060.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2060.Location = New System.Drawing.Point(0, 294)
        Me.Panel2060.Name = "Panel2060"
        Me.Panel2060.Size = New System.Drawing.Size(15, 15)
        Me.Panel2060.TabIndex = 1086
        '
        'Panel2061
        '
        Me.Panel2061.BackColor = System.Drawing.Color.White
        Me.Panel2061.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2061.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2061.Location = New System.Drawing.Point(546, 280)
        Me.Panel2061.Name = "Panel2061"
        Me.Panel2061.Size = New System.Drawing.Size(15, 15)
        Me.Panel2061.TabIndex = 1085
        '
        'Panel2062
        '
        Me.Panel2062.BackColor = System.Drawing.Color.White
        Me.Panel2062.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2062.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2062.Location = New System.Drawing.Point(532, 280)
        Me.Panel2062.Name = "Panel2062"
        Me.Panel2062.Size = New System.Drawing.Size(15, 15)
        Me.Panel2062.TabIndex = 1084
        '
        'Panel2063
        '
        Me.Panel2063.BackColor = System.Drawing.Color.White
        Me.Panel2063.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2063.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2063.Location = New System.Drawing.Point(518, 280)
        Me.Panel2063.Name = "Panel2063"
        Me.Panel2063.Size = New System.Drawing.Size(15, 15)
        Me.Panel2063.TabIndex = 1083
        '
        'Panel2064
        '
        Me.Panel2064.BackColor = System.Drawing.Color.White
        Me.Panel2064.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2064.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2064.Location = New System.Drawing.Point(504, 280)
        Me.Panel2064.Name = "Panel2064"
        Me.Panel2064.Size = New System.Drawing.Size(15, 15)
        Me.Panel2064.TabIndex = 1082
        '
        'Panel2065
        '
        Me.Panel2065.BackColor = System.Drawing.Color.White
        Me.Panel2065.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2065.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2065.Location = New System.Drawing.Point(490, 280)
        Me.Panel2065.Name = "Panel2065"
        Me.Panel2065.Size = New System.Drawing.Size(15, 15)
        Me.Panel2065.TabIndex = 1081
        '
        'Panel2066
        '
        Me.Panel2066.BackColor = System.Drawing.Color.White
        Me.Panel2066.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2066.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2066.Location = New System.Drawing.Point(476, 280)
        Me.Panel2066.Name = "Panel2066"
        Me.Panel2066.Size = New System.Drawing.Size(15, 15)
        Me.Panel2066.TabIndex = 1080
        '
        'Panel2067
        '
        Me.Panel2067.BackColor = System.Drawing.Color.White
        Me.Panel2067.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2067.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2067.Location = New System.Drawing.Point(462, 280)
        Me.Panel2067.Name = "Panel2067"
        Me.Panel2067.Size = New System.Drawing.Size(15, 15)
        Me.Panel2067.TabIndex = 1079
        '
        'Panel2068
        '
        Me.Panel2068.BackColor = System.Drawing.Color.White
        Me.Panel2068.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2068.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2068.Location = New System.Drawing.Point(448, 280)
        Me.Panel2068.Name = "Panel2068"
        Me.Panel2068.Size = New System.Drawing.Size(15, 15)
        Me.Panel2068.TabIndex = 1078
        '
        'Panel2069
        '
        Me.Panel2069.BackColor = System.Drawing.Color.White
        Me.Panel2069.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2069.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2069.Location = New System.Drawing.Point(434, 280)
        Me.Panel2069.Name = "Panel2069"
        Me.Panel2069.Size = New System.Drawing.Size(15, 15)
        Me.Panel2069.TabIndex = 1077
        '
        'Panel2070
        '
        Me.Panel2070.BackColor = System.Drawing.Color.White
        Me.Panel2070.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2070.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2070.Location = New System.Drawing.Point(420, 280)
        Me.Panel2070.Name = "Panel2070"
        Me.Panel2070.Size = New System.Drawing.Size(15, 15)
        Me.Panel2070.TabIndex = 1076
        '
        'Panel2071
        '
        Me.Panel2071.BackColor = System.Drawing.Color.White
        Me.Panel2071.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2071.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2071.Location = New System.Drawing.Point(406, 280)
        Me.Panel2071.Name = "Panel2071"
        Me.Panel2071.Size = New System.Drawing.Size(15, 15)
        Me.Panel2071.TabIndex = 1075
        '
        'Panel2072
        '
        Me.Panel2072.BackColor = System.Drawing.Color.White
        Me.Panel2072.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2072.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2072.Location = New System.Drawing.Point(392, 280)
        Me.Panel2072.Name = "Panel2072"
        Me.Panel2072.Size = New System.Drawing.Size(15, 15)
        Me.Panel2072.TabIndex = 1074
        '
        'Panel2073
        '
        Me.Panel2073.BackColor = System.Drawing.Color.White
        Me.Panel2073.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2073.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2073.Location = New System.Drawing.Point(378, 280)
        Me.Panel2073.Name = "Panel2073"
        Me.Panel2073.Size = New System.Drawing.Size(15, 15)
        Me.Panel2073.TabIndex = 1073
        '
        'Panel2074
        '
        Me.Panel2074.BackColor = System.Drawing.Color.White
        Me.Panel2074.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2074.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2074.Location = New System.Drawing.Point(364, 280)
        Me.Panel2074.Name = "Panel2074"
        Me.Panel2074.Size = New System.Drawing.Size(15, 15)
        Me.Panel2074.TabIndex = 1072
        '
        'Panel2075
        '
        Me.Panel2075.BackColor = System.Drawing.Color.White
        Me.Panel2075.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2075.Location = New System.Drawing.Point(350, 280)
        Me.Panel2075.Name = "Panel2075"
        Me.Panel2075.Size = New System.Drawing.Size(15, 15)
        Me.Panel2075.TabIndex = 1071
        '
        'Panel2076
        '
        Me.Panel2076.BackColor = System.Drawing.Color.White
        Me.Panel2076.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2076.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2076.Location = New System.Drawing.Point(336, 280)
        Me.Panel2076.Name = "Panel2076"
        Me.Panel2076.Size = New System.Drawing.Size(15, 15)
        Me.Panel2076.TabIndex = 1070
        '
        'Panel2077
        '
        Me.Panel2077.BackColor = System.Drawing.Color.White
        Me.Panel2077.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2077.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2077.Location = New System.Drawing.Point(322, 280)
        Me.Panel2077.Name = "Panel2077"
        Me.Panel2077.Size = New System.Drawing.Size(15, 15)
        Me.Panel2077.TabIndex = 1069
        '
        'Panel2078
        '
        Me.Panel2078.BackColor = System.Drawing.Color.White
        Me.Panel2078.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2078.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2078.Location = New System.Drawing.Point(308, 280)
        Me.Panel2078.Name = "Panel2078"
        Me.Panel2078.Size = New System.Drawing.Size(15, 15)
        Me.Panel2078.TabIndex = 1068
        '
        'Panel2079
        '
        Me.Panel2079.BackColor = System.Drawing.Color.White
        Me.Panel2079.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2079.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2079.Location = New System.Drawing.Point(294, 280)
        Me.Panel2079.Name = "Panel2079"
        Me.Panel2079.Size = New System.Drawing.Size(15, 15)
        Me.Panel2079.TabIndex = 1067
        '
        'Panel2080
        '
        Me.Panel2080.BackColor = System.Drawing.Color.White
        Me.Panel2080.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2080.Location = New System.Drawing.Point(280, 280)
        Me.Panel2080.Name = "Panel2080"
        Me.Panel2080.Size = New System.Drawing.Size(15, 15)
        Me.Panel2080.TabIndex = 1066
        '
        'Panel2081
        '
        Me.Panel2081.BackColor = System.Drawing.Color.White
        Me.Panel2081.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2081.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2081.Location = New System.Drawing.Point(266, 280)
        Me.Panel2081.Name = "Panel2081"
        Me.Panel2081.Size = New System.Drawing.Size(15, 15)
        Me.Panel2081.TabIndex = 1065
        '
        'Panel2082
        '
        Me.Panel2082.BackColor = System.Drawing.Color.White
        Me.Panel2082.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2082.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2082.Location = New System.Drawing.Point(252, 280)
        Me.Panel2082.Name = "Panel2082"
        Me.Panel2082.Size = New System.Drawing.Size(15, 15)
        Me.Panel2082.TabIndex = 1064
        '
        'Panel2083
        '
        Me.Panel2083.BackColor = System.Drawing.Color.White
        Me.Panel2083.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2083.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2083.Location = New System.Drawing.Point(238, 280)
        Me.Panel2083.Name = "Panel2083"
        Me.Panel2083.Size = New System.Drawing.Size(15, 15)
        Me.Panel2083.TabIndex = 1063
        '
        'Panel2084
        '
        Me.Panel2084.BackColor = System.Drawing.Color.White
        Me.Panel2084.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2084.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2084.Location = New System.Drawing.Point(224, 280)
        Me.Panel2084.Name = "Panel2084"
        Me.Panel2084.Size = New System.Drawing.Size(15, 15)
        Me.Panel2084.TabIndex = 1062
        '
        'Panel2085
        '
        Me.Panel2085.BackColor = System.Drawing.Color.White
        Me.Panel2085.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2085.Location = New System.Drawing.Point(210, 280)
        Me.Panel2085.Name = "Panel2085"
        Me.Panel2085.Size = New System.Drawing.Size(15, 15)
        Me.Panel2085.TabIndex = 1061
        '
        'Panel2086
        '
        Me.Panel2086.BackColor = System.Drawing.Color.White
        Me.Panel2086.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2086.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2086.Location = New System.Drawing.Point(196, 280)
        Me.Panel2086.Name = "Panel2086"
        Me.Panel2086.Size = New System.Drawing.Size(15, 15)
        Me.Panel2086.TabIndex = 1060
        '
        'Panel2087
        '
        Me.Panel2087.BackColor = System.Drawing.Color.White
        Me.Panel2087.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2087.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2087.Location = New System.Drawing.Point(182, 280)
        Me.Panel2087.Name = "Panel2087"
        Me.Panel2087.Size = New System.Drawing.Size(15, 15)
        Me.Panel2087.TabIndex = 1059
        '
        'Panel2088
        '
        Me.Panel2088.BackColor = System.Drawing.Color.White
        Me.Panel2088.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2088.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2088.Location = New System.Drawing.Point(168, 280)
        Me.Panel2088.Name = "Panel2088"
        Me.Panel2088.Size = New System.Drawing.Size(15, 15)
        Me.Panel2088.TabIndex = 1058
        '
        'Panel2089
        '
        Me.Panel2089.BackColor = System.Drawing.Color.White
        Me.Panel2089.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2089.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2089.Location = New System.Drawing.Point(154, 280)
        Me.Panel2089.Name = "Panel2089"
        Me.Panel2089.Size = New System.Drawing.Size(15, 15)
        Me.Panel2089.TabIndex = 1057
        '
        'Panel2090
        '
        Me.Panel2090.BackColor = System.Drawing.Color.White
        Me.Panel2090.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2090.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2090.Location = New System.Drawing.Point(140, 280)
        Me.Panel2090.Name = "Panel2090"
        Me.Panel2090.Size = New System.Drawing.Size(15, 15)
        Me.Panel2090.TabIndex = 1056
        '
        'Panel2091
        '
        Me.Panel2091.BackColor = System.Drawing.Color.White
        Me.Panel2091.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2091.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2091.Location = New System.Drawing.Point(126, 280)
        Me.Panel2091.Name = "Panel2091"
        Me.Panel2091.Size = New System.Drawing.Size(15, 15)
        Me.Panel2091.TabIndex = 1055
        '
        'Panel2092
        '
        Me.Panel2092.BackColor = System.Drawing.Color.White
        Me.Panel2092.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2092.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2092.Location = New System.Drawing.Point(112, 280)
        Me.Panel2092.Name = "Panel2092"
        Me.Panel2092.Size = New System.Drawing.Size(15, 15)
        Me.Panel2092.TabIndex = 1054
        '
        'Panel2093
        '
        Me.Panel2093.BackColor = System.Drawing.Color.White
        Me.Panel2093.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2093.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2093.Location = New System.Drawing.Point(98, 280)
        Me.Panel2093.Name = "Panel2093"
        Me.Panel2093.Size = New System.Drawing.Size(15, 15)
        Me.Panel2093.TabIndex = 1053
        '
        'Panel2094
        '
        Me.Panel2094.BackColor = System.Drawing.Color.White
        Me.Panel2094.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2094.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2094.Location = New System.Drawing.Point(84, 280)
        Me.Panel2094.Name = "Panel2094"
        Me.Panel2094.Size = New System.Drawing.Size(15, 15)
        Me.Panel2094.TabIndex = 1052
        '
        'Panel2095
        '
        Me.Panel2095.BackColor = System.Drawing.Color.White
        Me.Panel2095.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2095.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2095.Location = New System.Drawing.Point(70, 280)
        Me.Panel2095.Name = "Panel2095"
        Me.Panel2095.Size = New System.Drawing.Size(15, 15)
        Me.Panel2095.TabIndex = 1051
        '
        'Panel2096
        '
        Me.Panel2096.BackColor = System.Drawing.Color.White
        Me.Panel2096.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2096.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2096.Location = New System.Drawing.Point(56, 280)
        Me.Panel2096.Name = "Panel2096"
        Me.Panel2096.Size = New System.Drawing.Size(15, 15)
        Me.Panel2096.TabIndex = 1050
        '
        'Panel2097
        '
        Me.Panel2097.BackColor = System.Drawing.Color.White
        Me.Panel2097.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2097.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2097.Location = New System.Drawing.Point(42, 280)
        Me.Panel2097.Name = "Panel2097"
        Me.Panel2097.Size = New System.Drawing.Size(15, 15)
        Me.Panel2097.TabIndex = 1049
        '
        'Panel2098
        '
        Me.Panel2098.BackColor = System.Drawing.Color.White
        Me.Panel2098.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2098.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2098.Location = New System.Drawing.Point(28, 280)
        Me.Panel2098.Name = "Panel2098"
        Me.Panel2098.Size = New System.Drawing.Size(15, 15)
        Me.Panel2098.TabIndex = 1048
        '
        'Panel2099
        '
        Me.Panel2099.BackColor = System.Drawing.Color.White
        Me.Panel2099.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2099.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2099.Location = New System.Drawing.Point(14, 280)
        Me.Panel2099.Name = "Panel2099"
        Me.Panel2099.Size = New System.Drawing.Size(15, 15)
        Me.Panel2099.TabIndex = 1047
        '
        'Panel2100
        '
        Me.Panel2100.BackColor = System.Drawing.Color.White
        Me.Panel2100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2100.Location = New System.Drawing.Point(0, 280)
        Me.Panel2100.Name = "Panel2100"
        Me.Panel2100.Size = New System.Drawing.Size(15, 15)
        Me.Panel2100.TabIndex = 1046
        '
        'Panel2101
        '
        Me.Panel2101.BackColor = System.Drawing.Color.White
        Me.Panel2101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2101.Location = New System.Drawing.Point(546, 266)
        Me.Panel2101.Name = "Panel2101"
        Me.Panel2101.Size = New System.Drawing.Size(15, 15)
        Me.Panel2101.TabIndex = 1045
        '
        'Panel2102
        '
        Me.Panel2102.BackColor = System.Drawing.Color.White
        Me.Panel2102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2102.Location = New System.Drawing.Point(532, 266)
        Me.Panel2102.Name = "Panel2102"
        Me.Panel2102.Size = New System.Drawing.Size(15, 15)
        Me.Panel2102.TabIndex = 1044
        '
        'Panel2103
        '
        Me.Panel2103.BackColor = System.Drawing.Color.White
        Me.Panel2103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2103.Location = New System.Drawing.Point(518, 266)
        Me.Panel2103.Name = "Panel2103"
        Me.Panel2103.Size = New System.Drawing.Size(15, 15)
        Me.Panel2103.TabIndex = 1043
        '
        'Panel2104
        '
        Me.Panel2104.BackColor = System.Drawing.Color.White
        Me.Panel2104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2104.Location = New System.Drawing.Point(504, 266)
        Me.Panel2104.Name = "Panel2104"
        Me.Panel2104.Size = New System.Drawing.Size(15, 15)
        Me.Panel2104.TabIndex = 1042
        '
        'Panel2105
        '
        Me.Panel2105.BackColor = System.Drawing.Color.White
        Me.Panel2105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2105.Location = New System.Drawing.Point(490, 266)
        Me.Panel2105.Name = "Panel2105"
        Me.Panel2105.Size = New System.Drawing.Size(15, 15)
        Me.Panel2105.TabIndex = 1041
        '
        'Panel2106
        '
        Me.Panel2106.BackColor = System.Drawing.Color.White
        Me.Panel2106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2106.Location = New System.Drawing.Point(476, 266)
        Me.Panel2106.Name = "Panel2106"
        Me.Panel2106.Size = New System.Drawing.Size(15, 15)
        Me.Panel2106.TabIndex = 1040
        '
        'Panel2107
        '
        Me.Panel2107.BackColor = System.Drawing.Color.White
        Me.Panel2107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2107.Location = New System.Drawing.Point(462, 266)
        Me.Panel2107.Name = "Panel2107"
        Me.Panel2107.Size = New System.Drawing.Size(15, 15)
        Me.Panel2107.TabIndex = 1039
        '
        'Panel2108
        '
        Me.Panel2108.BackColor = System.Drawing.Color.White
        Me.Panel2108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2108.Location = New System.Drawing.Point(448, 266)
        Me.Panel2108.Name = "Panel2108"
        Me.Panel2108.Size = New System.Drawing.Size(15, 15)
        Me.Panel2108.TabIndex = 1038
        '
        'Panel2109
        '
        Me.Panel2109.BackColor = System.Drawing.Color.White
        Me.Panel2109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2109.Location = New System.Drawing.Point(434, 266)
        Me.Panel2109.Name = "Panel2109"
        Me.Panel2109.Size = New System.Drawing.Size(15, 15)
        Me.Panel2109.TabIndex = 1037
        '
        'Panel2110
        '
        Me.Panel2110.BackColor = System.Drawing.Color.White
        Me.Panel2110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2110.Location = New System.Drawing.Point(420, 266)
        Me.Panel2110.Name = "Panel2110"
        Me.Panel2110.Size = New System.Drawing.Size(15, 15)
        Me.Panel2110.TabIndex = 1036
        '
        'Panel2111
        '
        Me.Panel2111.BackColor = System.Drawing.Color.White
        Me.Panel2111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2111.Location = New System.Drawing.Point(406, 266)
        Me.Panel2111.Name = "Panel2111"
        Me.Panel2111.Size = New System.Drawing.Size(15, 15)
        Me.Panel2111.TabIndex = 1035
        '
        'Panel2112
        '
        Me.Panel2112.BackColor = System.Drawing.Color.White
        Me.Panel2112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2112.Location = New System.Drawing.Point(392, 266)
        Me.Panel2112.Name = "Panel2112"
        Me.Panel2112.Size = New System.Drawing.Size(15, 15)
        Me.Panel2112.TabIndex = 1034
        '
        'Panel2113
        '
        Me.Panel2113.BackColor = System.Drawing.Color.White
        Me.Panel2113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2113.Location = New System.Drawing.Point(378, 266)
        Me.Panel2113.Name = "Panel2113"
        Me.Panel2113.Size = New System.Drawing.Size(15, 15)
        Me.Panel2113.TabIndex = 1033
        '
        'Panel2114
        '
        Me.Panel2114.BackColor = System.Drawing.Color.White
        Me.Panel2114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2114.Location = New System.Drawing.Point(364, 266)
        Me.Panel2114.Name = "Panel2114"
        Me.Panel2114.Size = New System.Drawing.Size(15, 15)
        Me.Panel2114.TabIndex = 1032
        '
        'Panel2115
        '
        Me.Panel2115.BackColor = System.Drawing.Color.White
        Me.Panel2115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2115.Location = New System.Drawing.Point(350, 266)
        Me.Panel2115.Name = "Panel2115"
        Me.Panel2115.Size = New System.Drawing.Size(15, 15)
        Me.Panel2115.TabIndex = 1031
        '
        'Panel2116
        '
        Me.Panel2116.BackColor = System.Drawing.Color.White
        Me.Panel2116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2116.Location = New System.Drawing.Point(336, 266)
        Me.Panel2116.Name = "Panel2116"
        Me.Panel2116.Size = New System.Drawing.Size(15, 15)
        Me.Panel2116.TabIndex = 1030
        '
        'Panel2117
        '
        Me.Panel2117.BackColor = System.Drawing.Color.White
        Me.Panel2117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2117.Location = New System.Drawing.Point(322, 266)
        Me.Panel2117.Name = "Panel2117"
        Me.Panel2117.Size = New System.Drawing.Size(15, 15)
        Me.Panel2117.TabIndex = 1029
        '
        'Panel2118
        '
        Me.Panel2118.BackColor = System.Drawing.Color.White
        Me.Panel2118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2118.Location = New System.Drawing.Point(308, 266)
        Me.Panel2118.Name = "Panel2118"
        Me.Panel2118.Size = New System.Drawing.Size(15, 15)
        Me.Panel2118.TabIndex = 1028
        '
        'Panel2119
        '
        Me.Panel2119.BackColor = System.Drawing.Color.White
        Me.Panel2119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2119.Location = New System.Drawing.Point(294, 266)
        Me.Panel2119.Name = "Panel2119"
        Me.Panel2119.Size = New System.Drawing.Size(15, 15)
        Me.Panel2119.TabIndex = 1027
        '
        'Panel2120
        '
        Me.Panel2120.BackColor = System.Drawing.Color.White
        Me.Panel2120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2120.Location = New System.Drawing.Point(280, 266)
        Me.Panel2120.Name = "Panel2120"
        Me.Panel2120.Size = New System.Drawing.Size(15, 15)
        Me.Panel2120.TabIndex = 1026
        '
        'Panel2121
        '
        Me.Panel2121.BackColor = System.Drawing.Color.White
        Me.Panel2121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2121.Location = New System.Drawing.Point(266, 266)
        Me.Panel2121.Name = "Panel2121"
        Me.Panel2121.Size = New System.Drawing.Size(15, 15)
        Me.Panel2121.TabIndex = 1025
        '
        'Panel2122
        '
        Me.Panel2122.BackColor = System.Drawing.Color.White
        Me.Panel2122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2122.Location = New System.Drawing.Point(252, 266)
        Me.Panel2122.Name = "Panel2122"
        Me.Panel2122.Size = New System.Drawing.Size(15, 15)
        Me.Panel2122.TabIndex = 1024
        '
        'Panel2123
        '
        Me.Panel2123.BackColor = System.Drawing.Color.White
        Me.Panel2123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2123.Location = New System.Drawing.Point(238, 266)
        Me.Panel2123.Name = "Panel2123"
        Me.Panel2123.Size = New System.Drawing.Size(15, 15)
        Me.Panel2123.TabIndex = 1023
        '
        'Panel2124
        '
        Me.Panel2124.BackColor = System.Drawing.Color.White
        Me.Panel2124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2124.Location = New System.Drawing.Point(224, 266)
        Me.Panel2124.Name = "Panel2124"
        Me.Panel2124.Size = New System.Drawing.Size(15, 15)
        Me.Panel2124.TabIndex = 1022
        '
        'Panel2125
        '
        Me.Panel2125.BackColor = System.Drawing.Color.White
        Me.Panel2125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2125.Location = New System.Drawing.Point(210, 266)
        Me.Panel2125.Name = "Panel2125"
        Me.Panel2125.Size = New System.Drawing.Size(15, 15)
        Me.Panel2125.TabIndex = 1021
        '
        'Panel2126
        '
        Me.Panel2126.BackColor = System.Drawing.Color.White
        Me.Panel2126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2126.Location = New System.Drawing.Point(196, 266)
        Me.Panel2126.Name = "Panel2126"
        Me.Panel2126.Size = New System.Drawing.Size(15, 15)
        Me.Panel2126.TabIndex = 1020
        '
        'Panel2127
        '
        Me.Panel2127.BackColor = System.Drawing.Color.White
        Me.Panel2127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2127.Location = New System.Drawing.Point(182, 266)
        Me.Panel2127.Name = "Panel2127"
        Me.Panel2127.Size = New System.Drawing.Size(15, 15)
        Me.Panel2127.TabIndex = 1019
        '
        'Panel2128
        '
        Me.Panel2128.BackColor = System.Drawing.Color.White
        Me.Panel2128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2128.Location = New System.Drawing.Point(168, 266)
        Me.Panel2128.Name = "Panel2128"
        Me.Panel2128.Size = New System.Drawing.Size(15, 15)
        Me.Panel2128.TabIndex = 1018
        '
        'Panel2129
        '
        Me.Panel2129.BackColor = System.Drawing.Color.White
        Me.Panel2129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2129.Location = New System.Drawing.Point(154, 266)
        Me.Panel2129.Name = "Panel2129"
        Me.Panel2129.Size = New System.Drawing.Size(15, 15)
        Me.Panel2129.TabIndex = 1017
        '
        'Panel2130
        '
        Me.Panel2130.BackColor = System.Drawing.Color.White
        Me.Panel2130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2130.Location = New System.Drawing.Point(140, 266)
        Me.Panel2130.Name = "Panel2130"
        Me.Panel2130.Size = New System.Drawing.Size(15, 15)
        Me.Panel2130.TabIndex = 1016
        '
        'Panel2131
        '
        Me.Panel2131.BackColor = System.Drawing.Color.White
        Me.Panel2131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2131.Location = New System.Drawing.Point(126, 266)
        Me.Panel2131.Name = "Panel2131"
        Me.Panel2131.Size = New System.Drawing.Size(15, 15)
        Me.Panel2131.TabIndex = 1015
        '
        'Panel2132
        '
        Me.Panel2132.BackColor = System.Drawing.Color.White
        Me.Panel2132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2132.Location = New System.Drawing.Point(112, 266)
        Me.Panel2132.Name = "Panel2132"
        Me.Panel2132.Size = New System.Drawing.Size(15, 15)
        Me.Panel2132.TabIndex = 1014
        '
        'Panel2133
        '
        Me.Panel2133.BackColor = System.Drawing.Color.White
        Me.Panel2133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2133.Location = New System.Drawing.Point(98, 266)
        Me.Panel2133.Name = "Panel2133"
        Me.Panel2133.Size = New System.Drawing.Size(15, 15)
        Me.Panel2133.TabIndex = 1013
        '
        'Panel2134
        '
        Me.Panel2134.BackColor = System.Drawing.Color.White
        Me.Panel2134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2134.Location = New System.Drawing.Point(84, 266)
        Me.Panel2134.Name = "Panel2134"
        Me.Panel2134.Size = New System.Drawing.Size(15, 15)
        Me.Panel2134.TabIndex = 1012
        '
        'Panel2135
        '
        Me.Panel2135.BackColor = System.Drawing.Color.White
        Me.Panel2135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2135.Location = New System.Drawing.Point(70, 266)
        Me.Panel2135.Name = "Panel2135"
        Me.Panel2135.Size = New System.Drawing.Size(15, 15)
        Me.Panel2135.TabIndex = 1011
        '
        'Panel2136
        '
        Me.Panel2136.BackColor = System.Drawing.Color.White
        Me.Panel2136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2136.Location = New System.Drawing.Point(56, 266)
        Me.Panel2136.Name = "Panel2136"
        Me.Panel2136.Size = New System.Drawing.Size(15, 15)
        Me.Panel2136.TabIndex = 1010
        '
        'Panel2137
        '
        Me.Panel2137.BackColor = System.Drawing.Color.White
        Me.Panel2137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2137.Location = New System.Drawing.Point(42, 266)
        Me.Panel2137.Name = "Panel2137"
        Me.Panel2137.Size = New System.Drawing.Size(15, 15)
        Me.Panel2137.TabIndex = 1009
        '
        'Panel2138
        '
        Me.Panel2138.BackColor = System.Drawing.Color.White
        Me.Panel2138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2138.Location = New System.Drawing.Point(28, 266)
        Me.Panel2138.Name = "Panel2138"
        Me.Panel2138.Size = New System.Drawing.Size(15, 15)
        Me.Panel2138.TabIndex = 1008
        '
        'Panel2139
        '
        Me.Panel2139.BackColor = System.Drawing.Color.White
        Me.Panel2139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2139.Location = New System.Drawing.Point(14, 266)
        Me.Panel2139.Name = "Panel2139"
        Me.Panel2139.Size = New System.Drawing.Size(15, 15)
        Me.Panel2139.TabIndex = 1007
        '
        'Panel2140
        '
        Me.Panel2140.BackColor = System.Drawing.Color.White
        Me.Panel2140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2140.Location = New System.Drawing.Point(0, 266)
        Me.Panel2140.Name = "Panel2140"
        Me.Panel2140.Size = New System.Drawing.Size(15, 15)
        Me.Panel2140.TabIndex = 1006
        '
        'Panel2141
        '
        Me.Panel2141.BackColor = System.Drawing.Color.White
        Me.Panel2141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2141.Location = New System.Drawing.Point(546, 252)
        Me.Panel2141.Name = "Panel2141"
        Me.Panel2141.Size = New System.Drawing.Size(15, 15)
        Me.Panel2141.TabIndex = 1005
        '
        'Panel2142
        '
        Me.Panel2142.BackColor = System.Drawing.Color.White
        Me.Panel2142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2142.Location = New System.Drawing.Point(532, 252)
        Me.Panel2142.Name = "Panel2142"
        Me.Panel2142.Size = New System.Drawing.Size(15, 15)
        Me.Panel2142.TabIndex = 1004
        '
        'Panel2143
        '
        Me.Panel2143.BackColor = System.Drawing.Color.White
        Me.Panel2143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2143.Location = New System.Drawing.Point(518, 252)
        Me.Panel2143.Name = "Panel2143"
        Me.Panel2143.Size = New System.Drawing.Size(15, 15)
        Me.Panel2143.TabIndex = 1003
        '
        'Panel2144
        '
        Me.Panel2144.BackColor = System.Drawing.Color.White
        Me.Panel2144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2144.Location = New System.Drawing.Point(504, 252)
        Me.Panel2144.Name = "Panel2144"
        Me.Panel2144.Size = New System.Drawing.Size(15, 15)
        Me.Panel2144.TabIndex = 1002
        '
        'Panel2145
        '
        Me.Panel2145.BackColor = System.Drawing.Color.White
        Me.Panel2145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2145.Location = New System.Drawing.Point(490, 252)
        Me.Panel2145.Name = "Panel2145"
        Me.Panel2145.Size = New System.Drawing.Size(15, 15)
        Me.Panel2145.TabIndex = 1001
        '
        'Panel2146
        '
        Me.Panel2146.BackColor = System.Drawing.Color.White
        Me.Panel2146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2146.Location = New System.Drawing.Point(476, 252)
        Me.Panel2146.Name = "Panel2146"
        Me.Panel2146.Size = New System.Drawing.Size(15, 15)
        Me.Panel2146.TabIndex = 1000
        '
        'Panel2147
        '
        Me.Panel2147.BackColor = System.Drawing.Color.White
        Me.Panel2147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2147.Location = New System.Drawing.Point(462, 252)
        Me.Panel2147.Name = "Panel2147"
        Me.Panel2147.Size = New System.Drawing.Size(15, 15)
        Me.Panel2147.TabIndex = 999
        '
        'Panel2148
        '
        Me.Panel2148.BackColor = System.Drawing.Color.White
        Me.Panel2148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2148.Location = New System.Drawing.Point(448, 252)
        Me.Panel2148.Name = "Panel2148"
        Me.Panel2148.Size = New System.Drawing.Size(15, 15)
        Me.Panel2148.TabIndex = 998
        '
        'Panel2149
        '
        Me.Panel2149.BackColor = System.Drawing.Color.White
        Me.Panel2149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2149.Location = New System.Drawing.Point(434, 252)
        Me.Panel2149.Name = "Panel2149"
        Me.Panel2149.Size = New System.Drawing.Size(15, 15)
        Me.Panel2149.TabIndex = 997
        '
        'Panel2150
        '
        Me.Panel2150.BackColor = System.Drawing.Color.White
        Me.Panel2150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2150.Location = New System.Drawing.Point(420, 252)
        Me.Panel2150.Name = "Panel2150"
        Me.Panel2150.Size = New System.Drawing.Size(15, 15)
        Me.Panel2150.TabIndex = 996
        '
        'Panel2151
        '
        Me.Panel2151.BackColor = System.Drawing.Color.White
        Me.Panel2151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2151.Location = New System.Drawing.Point(406, 252)
        Me.Panel2151.Name = "Panel2151"
        Me.Panel2151.Size = New System.Drawing.Size(15, 15)
        Me.Panel2151.TabIndex = 995
        '
        'Panel2152
        '
        Me.Panel2152.BackColor = System.Drawing.Color.White
        Me.Panel2152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2152.Location = New System.Drawing.Point(392, 252)
        Me.Panel2152.Name = "Panel2152"
        Me.Panel2152.Size = New System.Drawing.Size(15, 15)
        Me.Panel2152.TabIndex = 994
        '
        'Panel2153
        '
        Me.Panel2153.BackColor = System.Drawing.Color.White
        Me.Panel2153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2153.Location = New System.Drawing.Point(378, 252)
        Me.Panel2153.Name = "Panel2153"
        Me.Panel2153.Size = New System.Drawing.Size(15, 15)
        Me.Panel2153.TabIndex = 993
        '
        'Panel2154
        '
        Me.Panel2154.BackColor = System.Drawing.Color.White
        Me.Panel2154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2154.Location = New System.Drawing.Point(364, 252)
        Me.Panel2154.Name = "Panel2154"
        Me.Panel2154.Size = New System.Drawing.Size(15, 15)
        Me.Panel2154.TabIndex = 992
        '
        'Panel2155
        '
        Me.Panel2155.BackColor = System.Drawing.Color.White
        Me.Panel2155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2155.Location = New System.Drawing.Point(350, 252)
        Me.Panel2155.Name = "Panel2155"
        Me.Panel2155.Size = New System.Drawing.Size(15, 15)
        Me.Panel2155.TabIndex = 991
        '
        'Panel2156
        '
        Me.Panel2156.BackColor = System.Drawing.Color.White
        Me.Panel2156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2156.Location = New System.Drawing.Point(336, 252)
        Me.Panel2156.Name = "Panel2156"
        Me.Panel2156.Size = New System.Drawing.Size(15, 15)
        Me.Panel2156.TabIndex = 990
        '
        'Panel2157
        '
        Me.Panel2157.BackColor = System.Drawing.Color.White
        Me.Panel2157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2157.Location = New System.Drawing.Point(322, 252)
        Me.Panel2157.Name = "Panel2157"
        Me.Panel2157.Size = New System.Drawing.Size(15, 15)
        Me.Panel2157.TabIndex = 989
        '
        'Panel2158
        '
        Me.Panel2158.BackColor = System.Drawing.Color.White
        Me.Panel2158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2158.Location = New System.Drawing.Point(308, 252)
        Me.Panel2158.Name = "Panel2158"
        Me.Panel2158.Size = New System.Drawing.Size(15, 15)
        Me.Panel2158.TabIndex = 988
        '
        'Panel2159
        '
        Me.Panel2159.BackColor = System.Drawing.Color.White
        Me.Panel2159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2159.Location = New System.Drawing.Point(294, 252)
        Me.Panel2159.Name = "Panel2159"
        Me.Panel2159.Size = New System.Drawing.Size(15, 15)
        Me.Panel2159.TabIndex = 987
        '
        'Panel2160
        '
        Me.Panel2160.BackColor = System.Drawing.Color.White
        Me.Panel2160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2160.Location = New System.Drawing.Point(280, 252)
        Me.Panel2160.Name = "Panel2160"
        Me.Panel2160.Size = New System.Drawing.Size(15, 15)
        Me.Panel2160.TabIndex = 986
        '
        'Panel2161
        '
        Me.Panel2161.BackColor = System.Drawing.Color.White
        Me.Panel2161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2161.Location = New System.Drawing.Point(266, 252)

    End Sub
End Class
