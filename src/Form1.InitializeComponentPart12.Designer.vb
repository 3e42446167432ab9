Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Panel1928
        '
        Me.Panel1928.Name = "Panel1928"
        Me.Panel1928.Size = New System.Drawing.Size(15, 15)
        Me.Panel1928.TabIndex = 1218
        '
        'Panel1929
        '
        Me.Panel1929.BackColor = System.Drawing.Color.White
        Me.Panel1929.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1929.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1929.Location = New System.Drawing.Point(154, 336)
        Me.Panel1929.Name = "Panel1929"
        Me.Panel1929.Size = New System.Drawing.Size(15, 15)
        Me.Panel1929.TabIndex = 1217
        '
        'Panel1930
        '
        Me.Panel1930.BackColor = System.Drawing.Color.White
        Me.Panel1930.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1930.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1930.Location = New System.Drawing.Point(140, 336)
        Me.Panel1930.Name = "Panel1930"
        Me.Panel1930.Size = New System.Drawing.Size(15, 15)
        Me.Panel1930.TabIndex = 1216
        '
        'Panel1931
        '
        Me.Panel1931.BackColor = System.Drawing.Color.White
        Me.Panel1931.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1931.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1931.Location = New System.Drawing.Point(126, 336)
        Me.Panel1931.Name = "Panel1931"
        Me.Panel1931.Size = New System.Drawing.Size(15, 15)
        Me.Panel1931.TabIndex = 1215
        '
        'Panel1932
        '
        Me.Panel1932.BackColor = System.Drawing.Color.White
        Me.Panel1932.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1932.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1932.Location = New System.Drawing.Point(112, 336)
        Me.Panel1932.Name = "Panel1932"
        Me.Panel1932.Size = New System.Drawing.Size(15, 15)
        Me.Panel1932.TabIndex = 1214
        '
        'Panel1933
        '
        Me.Panel1933.BackColor = System.Drawing.Color.White
        Me.Panel1933.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1933.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1933.Location = New System.Drawing.Point(98, 336)
        Me.Panel1933.Name = "Panel1933"
        Me.Panel1933.Size = New System.Drawing.Size(15, 15)
        Me.Panel1933.TabIndex = 1213
        '
        'Panel1934
        '
        Me.Panel1934.BackColor = System.Drawing.Color.White
        Me.Panel1934.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1934.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1934.Location = New System.Drawing.Point(84, 336)
        Me.Panel1934.Name = "Panel1934"
        Me.Panel1934.Size = New System.Drawing.Size(15, 15)
        Me.Panel1934.TabIndex = 1212
        '
        'Panel1935
        '
        Me.Panel1935.BackColor = System.Drawing.Color.White
        Me.Panel1935.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1935.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1935.Location = New System.Drawing.Point(70, 336)
        Me.Panel1935.Name = "Panel1935"
        Me.Panel1935.Size = New System.Drawing.Size(15, 15)
        Me.Panel1935.TabIndex = 1211
        '
        'Panel1936
        '
        Me.Panel1936.BackColor = System.Drawing.Color.White
        Me.Panel1936.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1936.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1936.Location = New System.Drawing.Point(56, 336)
        Me.Panel1936.Name = "Panel1936"
        Me.Panel1936.Size = New System.Drawing.Size(15, 15)
        Me.Panel1936.TabIndex = 1210
        '
        'Panel1937
        '
        Me.Panel1937.BackColor = System.Drawing.Color.White
        Me.Panel1937.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1937.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1937.Location = New System.Drawing.Point(42, 336)
        Me.Panel1937.Name = "Panel1937"
        Me.Panel1937.Size = New System.Drawing.Size(15, 15)
        Me.Panel1937.TabIndex = 1209
        '
        'Panel1938
        '
        Me.Panel1938.BackColor = System.Drawing.Color.White
        Me.Panel1938.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1938.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1938.Location = New System.Drawing.Point(28, 336)
        Me.Panel1938.Name = "Panel1938"
        Me.Panel1938.Size = New System.Drawing.Size(15, 15)
        Me.Panel1938.TabIndex = 1208
        '
        'Panel1939
        '
        Me.Panel1939.BackColor = System.Drawing.Color.White
        Me.Panel1939.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1939.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1939.Location = New System.Drawing.Point(14, 336)
        Me.Panel1939.Name = "Panel1939"
        Me.Panel1939.Size = New System.Drawing.Size(15, 15)
        Me.Panel1939.TabIndex = 1207
        '
        'Panel1940
        '
        Me.Panel1940.BackColor = System.Drawing.Color.White
        Me.Panel1940.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1940.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1940.Location = New System.Drawing.Point(0, 336)
        Me.Panel1940.Name = "Panel1940"
        Me.Panel1940.Size = New System.Drawing.Size(15, 15)
        Me.Panel1940.TabIndex = 1206
        '
        'Panel1941
        '
        Me.Panel1941.BackColor = System.Drawing.Color.White
        Me.Panel1941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1941.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1941.Location = New System.Drawing.Point(546, 322)
        Me.Panel1941.Name = "Panel1941"
        Me.Panel1941.Size = New System.Drawing.Size(15, 15)
        Me.Panel1941.TabIndex = 1205
        '
        'Panel1942
        '
        Me.Panel1942.BackColor = System.Drawing.Color.White
        Me.Panel1942.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1942.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1942.Location = New System.Drawing.Point(532, 322)
        Me.Panel1942.Name = "Panel1942"
        Me.Panel1942.Size = New System.Drawing.Size(15, 15)
        Me.Panel1942.TabIndex = 1204
        '
        'Panel1943
        '
        Me.Panel1943.BackColor = System.Drawing.Color.White
        Me.Panel1943.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1943.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1943.Location = New System.Drawing.Point(518, 322)
        Me.Panel1943.Name = "Panel1943"
        Me.Panel1943.Size = New System.Drawing.Size(15, 15)
        Me.Panel1943.TabIndex = 1203
        '
        'Panel1944
        '
        Me.Panel1944.BackColor = System.Drawing.Color.White
        Me.Panel1944.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1944.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1944.Location = New System.Drawing.Point(504, 322)
        Me.Panel1944.Name = "Panel1944"
        Me.Panel1944.Size = New System.Drawing.Size(15, 15)
        Me.Panel1944.TabIndex = 1202
        '
        'Panel1945
        '
        Me.Panel1945.BackColor = System.Drawing.Color.White
        Me.Panel1945.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1945.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1945.Location = New System.Drawing.Point(490, 322)
        Me.Panel1945.Name = "Panel1945"
        Me.Panel1945.Size = New System.Drawing.Size(15, 15)
        Me.Panel1945.TabIndex = 1201
        '
        'Panel1946
        '
        Me.Panel1946.BackColor = System.Drawing.Color.White
        Me.Panel1946.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1946.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1946.Location = New System.Drawing.Point(476, 322)
        Me.Panel1946.Name = "Panel1946"
        Me.Panel1946.Size = New System.Drawing.Size(15, 15)
        Me.Panel1946.TabIndex = 1200
        '
        'Panel1947
        '
        Me.Panel1947.BackColor = System.Drawing.Color.White
        Me.Panel1947.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1947.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1947.Location = New System.Drawing.Point(462, 322)
        Me.Panel1947.Name = "Panel1947"
        Me.Panel1947.Size = New System.Drawing.Size(15, 15)
        Me.Panel1947.TabIndex = 1199
        '
        'Panel1948
        '
        Me.Panel1948.BackColor = System.Drawing.Color.White
        Me.Panel1948.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1948.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1948.Location = New System.Drawing.Point(448, 322)
        Me.Panel1948.Name = "Panel1948"
        Me.Panel1948.Size = New System.Drawing.Size(15, 15)
        Me.Panel1948.TabIndex = 1198
        '
        'Panel1949
        '
        Me.Panel1949.BackColor = System.Drawing.Color.White
        Me.Panel1949.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1949.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1949.Location = New System.Drawing.Point(434, 322)
        Me.Panel1949.Name = "Panel1949"
        Me.Panel1949.Size = New System.Drawing.Size(15, 15)
        Me.Panel1949.TabIndex = 1197
        '
        'Panel1950
        '
        Me.Panel1950.BackColor = System.Drawing.Color.White
        Me.Panel1950.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1950.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1950.Location = New System.Drawing.Point(420, 322)
        Me.Panel1950.Name = "Panel1950"
        Me.Panel1950.Size = New System.Drawing.Size(15, 15)
        Me.Panel1950.TabIndex = 1196
        '
        'Panel1951
        '
        Me.Panel1951.BackColor = System.Drawing.Color.White
        Me.Panel1951.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1951.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1951.Location = New System.Drawing.Point(406, 322)
        Me.Panel1951.Name = "Panel1951"
        Me.Panel1951.Size = New System.Drawing.Size(15, 15)
        Me.Panel1951.TabIndex = 1195
        '
        'Panel1952
        '
        Me.Panel1952.BackColor = System.Drawing.Color.White
        Me.Panel1952.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1952.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1952.Location = New System.Drawing.Point(392, 322)
        Me.Panel1952.Name = "Panel1952"
        Me.Panel1952.Size = New System.Drawing.Size(15, 15)
        Me.Panel1952.TabIndex = 1194
        '
        'Panel1953
        '
        Me.Panel1953.BackColor = System.Drawing.Color.White
        Me.Panel1953.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1953.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1953.Location = New System.Drawing.Point(378, 322)
        Me.Panel1953.Name = "Panel1953"
        Me.Panel1953.Size = New System.Drawing.Size(15, 15)
        Me.Panel1953.TabIndex = 1193
        '
        'Panel1954
        '
        Me.Panel1954.BackColor = System.Drawing.Color.White
        Me.Panel1954.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1954.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1954.Location = New System.Drawing.Point(364, 322)
        Me.Panel1954.Name = "Panel1954"
        Me.Panel1954.Size = New System.Drawing.Size(15, 15)
        Me.Panel1954.TabIndex = 1192
        '
        'Panel1955
        '
        Me.Panel1955.BackColor = System.Drawing.Color.White
        Me.Panel1955.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1955.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1955.Location = New System.Drawing.Point(350, 322)
        Me.Panel1955.Name = "Panel1955"
        Me.Panel1955.Size = New System.Drawing.Size(15, 15)
        Me.Panel1955.TabIndex = 1191
        '
        'Panel1956
        '
        Me.Panel1956.BackColor = System.Drawing.Color.White
        Me.Panel1956.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1956.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1956.Location = New System.Drawing.Point(336, 322)
        Me.Panel1956.Name = "Panel1956"
        Me.Panel1956.Size = New System.Drawing.Size(15, 15)
        Me.Panel1956.TabIndex = 1190
        '
        'Panel1957
        '
        Me.Panel1957.BackColor = System.Drawing.Color.White
        Me.Panel1957.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1957.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1957.Location = New System.Drawing.Point(322, 322)
        Me.Panel1957.Name = "Panel1957"
        Me.Panel1957.Size = New System.Drawing.Size(15, 15)
        Me.Panel1957.TabIndex = 1189
        '
        'Panel1958
        '
        Me.Panel1958.BackColor = System.Drawing.Color.White
        Me.Panel1958.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1958.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1958.Location = New System.Drawing.Point(308, 322)
        Me.Panel1958.Name = "Panel1958"
        Me.Panel1958.Size = New System.Drawing.Size(15, 15)
        Me.Panel1958.TabIndex = 1188
        '
        'Panel1959
        '
        Me.Panel1959.BackColor = System.Drawing.Color.White
        Me.Panel1959.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1959.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1959.Location = New System.Drawing.Point(294, 322)
        Me.Panel1959.Name = "Panel1959"
        Me.Panel1959.Size = New System.Drawing.Size(15, 15)
        Me.Panel1959.TabIndex = 1187
        '
        'Panel1960
        '
        Me.Panel1960.BackColor = System.Drawing.Color.White
        Me.Panel1960.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1960.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1960.Location = New System.Drawing.Point(280, 322)
        Me.Panel1960.Name = "Panel1960"
        Me.Panel1960.Size = New System.Drawing.Size(15, 15)
        Me.Panel1960.TabIndex = 1186
        '
        'Panel1961
        '
        Me.Panel1961.BackColor = System.Drawing.Color.White
        Me.Panel1961.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1961.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1961.Location = New System.Drawing.Point(266, 322)
        Me.Panel1961.Name = "Panel1961"
        Me.Panel1961.Size = New System.Drawing.Size(15, 15)
        Me.Panel1961.TabIndex = 1185
        '
        'Panel1962
        '
        Me.Panel1962.BackColor = System.Drawing.Color.White
        Me.Panel1962.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1962.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1962.Location = New System.Drawing.Point(252, 322)
        Me.Panel1962.Name = "Panel1962"
        Me.Panel1962.Size = New System.Drawing.Size(15, 15)
        Me.Panel1962.TabIndex = 1184
        '
        'Panel1963
        '
        Me.Panel1963.BackColor = System.Drawing.Color.White
        Me.Panel1963.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1963.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1963.Location = New System.Drawing.Point(238, 322)
        Me.Panel1963.Name = "Panel1963"
        Me.Panel1963.Size = New System.Drawing.Size(15, 15)
        Me.Panel1963.TabIndex = 1183
        '
        'Panel1964
        '
        Me.Panel1964.BackColor = System.Drawing.Color.White
        Me.Panel1964.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1964.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1964.Location = New System.Drawing.Point(224, 322)
        Me.Panel1964.Name = "Panel1964"
        Me.Panel1964.Size = New System.Drawing.Size(15, 15)
        Me.Panel1964.TabIndex = 1182
        '
        'Panel1965
        '
        Me.Panel1965.BackColor = System.Drawing.Color.White
        Me.Panel1965.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1965.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1965.Location = New System.Drawing.Point(210, 322)
        Me.Panel1965.Name = "Panel1965"
        Me.Panel1965.Size = New System.Drawing.Size(15, 15)
        Me.Panel1965.TabIndex = 1181
        '
        'Panel1966
        '
        Me.Panel1966.BackColor = System.Drawing.Color.White
        Me.Panel1966.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1966.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1966.Location = New System.Drawing.Point(196, 322)
        Me.Panel1966.Name = "Panel1966"
        Me.Panel1966.Size = New System.Drawing.Size(15, 15)
        Me.Panel1966.TabIndex = 1180
        '
        'Panel1967
        '
        Me.Panel1967.BackColor = System.Drawing.Color.White
        Me.Panel1967.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1967.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1967.Location = New System.Drawing.Point(182, 322)
        Me.Panel1967.Name = "Panel1967"
        Me.Panel1967.Size = New System.Drawing.Size(15, 15)
        Me.Panel1967.TabIndex = 1179
        '
        'Panel1968
        '
        Me.Panel1968.BackColor = System.Drawing.Color.White
        Me.Panel1968.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1968.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1968.Location = New System.Drawing.Point(168, 322)
        Me.Panel1968.Name = "Panel1968"
        Me.Panel1968.Size = New System.Drawing.Size(15, 15)
        Me.Panel1968.TabIndex = 1178
        '
        'Panel1969
        '
        Me.Panel1969.BackColor = System.Drawing.Color.White
        Me.Panel1969.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1969.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1969.Location = New System.Drawing.Point(154, 322)
        Me.Panel1969.Name = "Panel1969"
        Me.Panel1969.Size = New System.Drawing.Size(15, 15)
        Me.Panel1969.TabIndex = 1177
        '
        'Panel1970
        '
        Me.Panel1970.BackColor = System.Drawing.Color.White
        Me.Panel1970.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1970.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1970.Location = New System.Drawing.Point(140, 322)
        Me.Panel1970.Name = "Panel1970"
        Me.Panel1970.Size = New System.Drawing.Size(15, 15)
        Me.Panel1970.TabIndex = 1176
        '
        'Panel1971
        '
        Me.Panel1971.BackColor = System.Drawing.Color.White
        Me.Panel1971.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1971.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1971.Location = New System.Drawing.Point(126, 322)
        Me.Panel1971.Name = "Panel1971"
        Me.Panel1971.Size = New System.Drawing.Size(15, 15)
        Me.Panel1971.TabIndex = 1175
        '
        'Panel1972
        '
        Me.Panel1972.BackColor = System.Drawing.Color.White
        Me.Panel1972.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1972.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1972.Location = New System.Drawing.Point(112, 322)
        Me.Panel1972.Name = "Panel1972"
        Me.Panel1972.Size = New System.Drawing.Size(15, 15)
        Me.Panel1972.TabIndex = 1174
        '
        'Panel1973
        '
        Me.Panel1973.BackColor = System.Drawing.Color.White
        Me.Panel1973.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1973.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1973.Location = New System.Drawing.Point(98, 322)
        Me.Panel1973.Name = "Panel1973"
        Me.Panel1973.Size = New System.Drawing.Size(15, 15)
        Me.Panel1973.TabIndex = 1173
        '
        'Panel1974
        '
        Me.Panel1974.BackColor = System.Drawing.Color.White
        Me.Panel1974.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1974.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1974.Location = New System.Drawing.Point(84, 322)
        Me.Panel1974.Name = "Panel1974"
        Me.Panel1974.Size = New System.Drawing.Size(15, 15)
        Me.Panel1974.TabIndex = 1172
        '
        'Panel1975
        '
        Me.Panel1975.BackColor = System.Drawing.Color.White
        Me.Panel1975.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1975.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1975.Location = New System.Drawing.Point(70, 322)
        Me.Panel1975.Name = "Panel1975"
        Me.Panel1975.Size = New System.Drawing.Size(15, 15)
        Me.Panel1975.TabIndex = 1171
        '
        'Panel1976
        '
        Me.Panel1976.BackColor = System.Drawing.Color.White
        Me.Panel1976.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1976.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1976.Location = New System.Drawing.Point(56, 322)
        Me.Panel1976.Name = "Panel1976"
        Me.Panel1976.Size = New System.Drawing.Size(15, 15)
        Me.Panel1976.TabIndex = 1170
        '
        'Panel1977
        '
        Me.Panel1977.BackColor = System.Drawing.Color.White
        Me.Panel1977.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1977.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1977.Location = New System.Drawing.Point(42, 322)
        Me.Panel1977.Name = "Panel1977"
        Me.Panel1977.Size = New System.Drawing.Size(15, 15)
        Me.Panel1977.TabIndex = 1169
        '
        'Panel1978
        '
        Me.Panel1978.BackColor = System.Drawing.Color.White
        Me.Panel1978.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1978.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1978.Location = New System.Drawing.Point(28, 322)
        Me.Panel1978.Name = "Panel1978"
        Me.Panel1978.Size = New System.Drawing.Size(15, 15)
        Me.Panel1978.TabIndex = 1168
        '
        'Panel1979
        '
        Me.Panel1979.BackColor = System.Drawing.Color.White
        Me.Panel1979.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1979.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1979.Location = New System.Drawing.Point(14, 322)
        Me.Panel1979.Name = "Panel1979"
        Me.Panel1979.Size = New System.Drawing.Size(15, 15)
        Me.Panel1979.TabIndex = 1167
        '
        'Panel1980
        '
        Me.Panel1980.BackColor = System.Drawing.Color.White
        Me.Panel1980.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1980.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1980.Location = New System.Drawing.Point(0, 322)
        Me.Panel1980.Name = "Panel1980"
        Me.Panel1980.Size = New System.Drawing.Size(15, 15)
        Me.Panel1980.TabIndex = 1166
        '
        'Panel1981
        '
        Me.Panel1981.BackColor = System.Drawing.Color.White
        Me.Panel1981.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1981.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1981.Location = New System.Drawing.Point(546, 308)
        Me.Panel1981.Name = "Panel1981"
        Me.Panel1981.Size = New System.Drawing.Size(15, 15)
        Me.Panel1981.TabIndex = 1165
        '
        'Panel1982
        '
        Me.Panel1982.BackColor = System.Drawing.Color.White
        Me.Panel1982.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1982.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1982.Location = New System.Drawing.Point(532, 308)
        Me.Panel1982.Name = "Panel1982"
        Me.Panel1982.Size = New System.Drawing.Size(15, 15)
        Me.Panel1982.TabIndex = 1164
        '
        'Panel1983
        '
        Me.Panel1983.BackColor = System.Drawing.Color.White
        Me.Panel1983.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1983.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1983.Location = New System.Drawing.Point(518, 308)
        Me.Panel1983.Name = "Panel1983"
        Me.Panel1983.Size = New System.Drawing.Size(15, 15)
        Me.Panel1983.TabIndex = 1163
        '
        'Panel1984
        '
        Me.Panel1984.BackColor = System.Drawing.Color.White
        Me.Panel1984.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1984.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1984.Location = New System.Drawing.Point(504, 308)
        Me.Panel1984.Name = "Panel1984"
        Me.Panel1984.Size = New System.Drawing.Size(15, 15)
        Me.Panel1984.TabIndex = 1162
        '
        'Panel1985
        '
        Me.Panel1985.BackColor = System.Drawing.Color.White
        Me.Panel1985.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1985.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1985.Location = New System.Drawing.Point(490, 308)
        Me.Panel1985.Name = "Panel1985"
        Me.Panel1985.Size = New System.Drawing.Size(15, 15)
        Me.Panel1985.TabIndex = 1161
        '
        'Panel1986
        '
        Me.Panel1986.BackColor = System.Drawing.Color.White
        Me.Panel1986.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1986.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1986.Location = New System.Drawing.Point(476, 308)
        Me.Panel1986.Name = "Panel1986"
        Me.Panel1986.Size = New System.Drawing.Size(15, 15)
        Me.Panel1986.TabIndex = 1160
        '
        'Panel1987
        '
        Me.Panel1987.BackColor = System.Drawing.Color.White
        Me.Panel1987.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1987.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1987.Location = New System.Drawing.Point(462, 308)
        Me.Panel1987.Name = "Panel1987"
        Me.Panel1987.Size = New System.Drawing.Size(15, 15)
        Me.Panel1987.TabIndex = 1159
        '
        'Panel1988
        '
        Me.Panel1988.BackColor = System.Drawing.Color.White
        Me.Panel1988.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1988.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1988.Location = New System.Drawing.Point(448, 308)
        Me.Panel1988.Name = "Panel1988"
        Me.Panel1988.Size = New System.Drawing.Size(15, 15)
        Me.Panel1988.TabIndex = 1158
        '
        'Panel1989
        '
        Me.Panel1989.BackColor = System.Drawing.Color.White
        Me.Panel1989.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1989.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1989.Location = New System.Drawing.Point(434, 308)
        Me.Panel1989.Name = "Panel1989"
        Me.Panel1989.Size = New System.Drawing.Size(15, 15)
        Me.Panel1989.TabIndex = 1157
        '
        'Panel1990
        '
        Me.Panel1990.BackColor = System.Drawing.Color.White
        Me.Panel1990.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1990.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1990.Location = New System.Drawing.Point(420, 308)
        Me.Panel1990.Name = "Panel1990"
        Me.Panel1990.Size = New System.Drawing.Size(15, 15)
        Me.Panel1990.TabIndex = 1156
        '
        'Panel1991
        '
        Me.Panel1991.BackColor = System.Drawing.Color.White
        Me.Panel1991.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1991.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1991.Location = New System.Drawing.Point(406, 308)
        Me.Panel1991.Name = "Panel1991"
        Me.Panel1991.Size = New System.Drawing.Size(15, 15)
        Me.Panel1991.TabIndex = 1155
        '
        'Panel1992
        '
        Me.Panel1992.BackColor = System.Drawing.Color.White
        Me.Panel1992.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1992.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1992.Location = New System.Drawing.Point(392, 308)
        Me.Panel1992.Name = "Panel1992"
        Me.Panel1992.Size = New System.Drawing.Size(15, 15)
        Me.Panel1992.TabIndex = 1154
        '
        'Panel1993
        '
        Me.Panel1993.BackColor = System.Drawing.Color.White
        Me.Panel1993.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1993.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1993.Location = New System.Drawing.Point(378, 308)
        Me.Panel1993.Name = "Panel1993"
        Me.Panel1993.Size = New System.Drawing.Size(15, 15)
        Me.Panel1993.TabIndex = 1153
        '
        'Panel1994
        '
        Me.Panel1994.BackColor = System.Drawing.Color.White
        Me.Panel1994.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1994.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1994.Location = New System.Drawing.Point(364, 308)
        Me.Panel1994.Name = "Panel1994"
        Me.Panel1994.Size = New System.Drawing.Size(15, 15)
        Me.Panel1994.TabIndex = 1152
        '
        'Panel1995
        '
        Me.Panel1995.BackColor = System.Drawing.Color.White
        Me.Panel1995.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1995.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1995.Location = New System.Drawing.Point(350, 308)
        Me.Panel1995.Name = "Panel1995"
        Me.Panel1995.Size = New System.Drawing.Size(15, 15)
        Me.Panel1995.TabIndex = 1151
        '
        'Panel1996
        '
        Me.Panel1996.BackColor = System.Drawing.Color.White
        Me.Panel1996.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1996.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1996.Location = New System.Drawing.Point(336, 308)
        Me.Panel1996.Name = "Panel1996"
        Me.Panel1996.Size = New System.Drawing.Size(15, 15)
        Me.Panel1996.TabIndex = 1150
        '
        'Panel1997
        '
        Me.Panel1997.BackColor = System.Drawing.Color.White
        Me.Panel1997.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1997.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1997.Location = New System.Drawing.Point(322, 308)
        Me.Panel1997.Name = "Panel1997"
        Me.Panel1997.Size = New System.Drawing.Size(15, 15)
        Me.Panel1997.TabIndex = 1149
        '
        'Panel1998
        '
        Me.Panel1998.BackColor = System.Drawing.Color.White
        Me.Panel1998.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1998.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1998.Location = New System.Drawing.Point(308, 308)
        Me.Panel1998.Name = "Panel1998"
        Me.Panel1998.Size = New System.Drawing.Size(15, 15)
        Me.Panel1998.TabIndex = 1148
        '
        'Panel1999
        '
        Me.Panel1999.BackColor = System.Drawing.Color.White
        Me.Panel1999.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1999.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1999.Location = New System.Drawing.Point(294, 308)
        Me.Panel1999.Name = "Panel1999"
        Me.Panel1999.Size = New System.Drawing.Size(15, 15)
        Me.Panel1999.TabIndex = 1147
        '
        'Panel2000
        '
        Me.Panel2000.BackColor = System.Drawing.Color.White
        Me.Panel2000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2000.Location = New System.Drawing.Point(280, 308)
        Me.Panel2000.Name = "Panel2000"
        Me.Panel2000.Size = New System.Drawing.Size(15, 15)
        Me.Panel2000.TabIndex = 1146
        '
        'Panel2001
        '
        Me.Panel2001.BackColor = System.Drawing.Color.White
        Me.Panel2001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2001.Location = New System.Drawing.Point(266, 308)
        Me.Panel2001.Name = "Panel2001"
        Me.Panel2001.Size = New System.Drawing.Size(15, 15)
        Me.Panel2001.TabIndex = 1145
        '
        'Panel2002
        '
        Me.Panel2002.BackColor = System.Drawing.Color.White
        Me.Panel2002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2002.Location = New System.Drawing.Point(252, 308)
        Me.Panel2002.Name = "Panel2002"
        Me.Panel2002.Size = New System.Drawing.Size(15, 15)
        Me.Panel2002.TabIndex = 1144
        '
        'Panel2003
        '
        Me.Panel2003.BackColor = System.Drawing.Color.White
        Me.Panel2003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2003.Location = New System.Drawing.Point(238, 308)
        Me.Panel2003.Name = "Panel2003"
        Me.Panel2003.Size = New System.Drawing.Size(15, 15)
        Me.Panel2003.TabIndex = 1143
        '
        'Panel2004
        '
        Me.Panel2004.BackColor = System.Drawing.Color.White
        Me.Panel2004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2004.Location = New System.Drawing.Point(224, 308)
        Me.Panel2004.Name = "Panel2004"
        Me.Panel2004.Size = New System.Drawing.Size(15, 15)
        Me.Panel2004.TabIndex = 1142
        '
        'Panel2005
        '
        Me.Panel2005.BackColor = System.Drawing.Color.White
        Me.Panel2005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2005.Location = New System.Drawing.Point(210, 308)
        Me.Panel2005.Name = "Panel2005"
        Me.Panel2005.Size = New System.Drawing.Size(15, 15)
        Me.Panel2005.TabIndex = 1141
        '
        'Panel2006
        '
        Me.Panel2006.BackColor = System.Drawing.Color.White
        Me.Panel2006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2006.Location = New System.Drawing.Point(196, 308)
        Me.Panel2006.Name = "Panel2006"
        Me.Panel2006.Size = New System.Drawing.Size(15, 15)
        Me.Panel2006.TabIndex = 1140
        '
        'Panel2007
        '
        Me.Panel2007.BackColor = System.Drawing.Color.White
        Me.Panel2007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2007.Location = New System.Drawing.Point(182, 308)
        Me.Panel2007.Name = "Panel2007"
        Me.Panel2007.Size = New System.Drawing.Size(15, 15)
        Me.Panel2007.TabIndex = 1139
        '
        'Panel2008
        '
        Me.Panel2008.BackColor = System.Drawing.Color.White
        Me.Panel2008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2008.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2008.Location = New System.Drawing.Point(168, 308)
        Me.Panel2008.Name = "Panel2008"
        Me.Panel2008.Size = New System.Drawing.Size(15, 15)
        Me.Panel2008.TabIndex = 1138
        '
        'Panel2009
        '
        Me.Panel2009.BackColor = System.Drawing.Color.White
        Me.Panel2009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2009.Location = New System.Drawing.Point(154, 308)
        Me.Panel2009.Name = "Panel2009"
        Me.Panel2009.Size = New System.Drawing.Size(15, 15)
        Me.Panel2009.TabIndex = 1137
        '
        'Panel2010
        '
        Me.Panel2010.BackColor = System.Drawing.Color.White
        Me.Panel2010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2010.Location = New System.Drawing.Point(140, 308)
        Me.Panel2010.Name = "Panel2010"
        Me.Panel2010.Size = New System.Drawing.Size(15, 15)
        Me.Panel2010.TabIndex = 1136
        '
        'Panel2011
        '
        Me.Panel2011.BackColor = System.Drawing.Color.White
        Me.Panel2011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2011.Location = New System.Drawing.Point(126, 308)
        Me.Panel2011.Name = "Panel2011"
        Me.Panel2011.Size = New System.Drawing.Size(15, 15)
        Me.Panel2011.TabIndex = 1135
        '
        'Panel2012
        '
        Me.Panel2012.BackColor = System.Drawing.Color.White
        Me.Panel2012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2012.Location = New System.Drawing.Point(112, 308)
        Me.Panel2012.Name = "Panel2012"
        Me.Panel2012.Size = New System.Drawing.Size(15, 15)
        Me.Panel2012.TabIndex = 1134
        '
        'Panel2013
        '
        Me.Panel2013.BackColor = System.Drawing.Color.White
        Me.Panel2013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2013.Location = New System.Drawing.Point(98, 308)
        Me.Panel2013.Name = "Panel2013"
        Me.Panel2013.Size = New System.Drawing.Size(15, 15)
        Me.Panel2013.TabIndex = 1133
        '
        'Panel2014
        '
        Me.Panel2014.BackColor = System.Drawing.Color.White
        Me.Panel2014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2014.Location = New System.Drawing.Point(84, 308)
        Me.Panel2014.Name = "Panel2014"
        Me.Panel2014.Size = New System.Drawing.Size(15, 15)
        Me.Panel2014.TabIndex = 1132
        '
        'Panel2015
        '
        Me.Panel2015.BackColor = System.Drawing.Color.White
        Me.Panel2015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2015.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2015.Location = New System.Drawing.Point(70, 308)
        Me.Panel2015.Name = "Panel2015"
        Me.Panel2015.Size = New System.Drawing.Size(15, 15)
        Me.Panel2015.TabIndex = 1131
        '
        'Panel2016
        '
        Me.Panel2016.BackColor = System.Drawing.Color.White
        Me.Panel2016.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2016.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2016.Location = New System.Drawing.Point(56, 308)
        Me.Panel2016.Name = "Panel2016"
        Me.Panel2016.Size = New System.Drawing.Size(15, 15)
        Me.Panel2016.TabIndex = 1130
        '
        'Panel2017
        '
        Me.Panel2017.BackColor = System.Drawing.Color.White
        Me.Panel2017.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2017.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2017.Location = New System.Drawing.Point(42, 308)
        Me.Panel2017.Name = "Panel2017"
        Me.Panel2017.Size = New System.Drawing.Size(15, 15)
        Me.Panel2017.TabIndex = 1129
        '
        'Panel2018
        '
        Me.Panel2018.BackColor = System.Drawing.Color.White
        Me.Panel2018.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2018.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2018.Location = New System.Drawing.Point(28, 308)
        Me.Panel2018.Name = "Panel2018"
        Me.Panel2018.Size = New System.Drawing.Size(15, 15)
        Me.Panel2018.TabIndex = 1128
        '
        'Panel2019
        '
        Me.Panel2019.BackColor = System.Drawing.Color.White
        Me.Panel2019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2019.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2019.Location = New System.Drawing.Point(14, 308)
        Me.Panel2019.Name = "Panel2019"
        Me.Panel2019.Size = New System.Drawing.Size(15, 15)
        Me.Panel2019.TabIndex = 1127
        '
        'Panel2020
        '
        Me.Panel2020.BackColor = System.Drawing.Color.White
        Me.Panel2020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2020.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2020.Location = New System.Drawing.Point(0, 308)
        Me.Panel2020.Name = "Panel2020"
        Me.Panel2020.Size = New System.Drawing.Size(15, 15)
        Me.Panel2020.TabIndex = 1126
        '
        'Panel2021
        '
        Me.Panel2021.BackColor = System.Drawing.Color.White
        Me.Panel2021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2021.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2021.Location = New System.Drawing.Point(546, 294)
        Me.Panel2021.Name = "Panel2021"
        Me.Panel2021.Size = New System.Drawing.Size(15, 15)
        Me.Panel2021.TabIndex = 1125
        '
        'Panel2022
        '
        Me.Panel2022.BackColor = System.Drawing.Color.White
        Me.Panel2022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2022.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2022.Location = New System.Drawing.Point(532, 294)
        Me.Panel2022.Name = "Panel2022"
        Me.Panel2022.Size = New System.Drawing.Size(15, 15)
        Me.Panel2022.TabIndex = 1124
        '
        'Panel2023
        '
        Me.Panel2023.BackColor = System.Drawing.Color.White
        Me.Panel2023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2023.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2023.Location = New System.Drawing.Point(518, 294)
        Me.Panel2023.Name = "Panel2023"
        Me.Panel2023.Size = New System.Drawing.Size(15, 15)
        Me.Panel2023.TabIndex = 1123
        '
        'Panel2024
        '
        Me.Panel2024.BackColor = System.Drawing.Color.White
        Me.Panel2024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2024.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2024.Location = New System.Drawing.Point(504, 294)
        Me.Panel2024.Name = "Panel2024"
        Me.Panel2024.Size = New System.Drawing.Size(15, 15)
        Me.Panel2024.TabIndex = 1122
        '
        'Panel2025
        '
        Me.Panel2025.BackColor = System.Drawing.Color.White
        Me.Panel2025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2025.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2025.Location = New System.Drawing.Point(490, 294)
        Me.Panel2025.Name = "Panel2025"
        Me.Panel2025.Size = New System.Drawing.Size(15, 15)
        Me.Panel2025.TabIndex = 1121
        '
        'Panel2026
        '
        Me.Panel2026.BackColor = System.Drawing.Color.White
        Me.Panel2026.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2026.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2026.Location = New System.Drawing.Point(476, 294)
        Me.Panel2026.Name = "Panel2026"
        Me.Panel2026.Size = New System.Drawing.Size(15, 15)
        Me.Panel2026.TabIndex = 1120
        '
        'Panel2027
        '
        Me.Panel2027.BackColor = System.Drawing.Color.White
        Me.Panel2027.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2027.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2027.Location = New System.Drawing.Point(462, 294)
        Me.Panel2027.Name = "Panel2027"
        Me.Panel2027.Size = New System.Drawing.Size(15, 15)
        Me.Panel2027.TabIndex = 1119
        '
        'Panel2028
        '
        Me.Panel2028.BackColor = System.Drawing.Color.White
        Me.Panel2028.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2028.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2028.Location = New System.Drawing.Point(448, 294)
        Me.Panel2028.Name = "Panel2028"
        Me.Panel2028.Size = New System.Drawing.Size(15, 15)
        Me.Panel2028.TabIndex = 1118
        '
        'Panel2029
        '
        Me.Panel2029.BackColor = System.Drawing.Color.White
        Me.Panel2029.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2029.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2029.Location = New System.Drawing.Point(434, 294)
        Me.Panel2029.Name = "Panel2029"
        Me.Panel2029.Size = New System.Drawing.Size(15, 15)
        Me.Panel2029.TabIndex = 1117
        '
        'Panel2030
        '
        Me.Panel2030.BackColor = System.Drawing.Color.White
        Me.Panel2030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2030.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2030.Location = New System.Drawing.Point(420, 294)
        Me.Panel2030.Name = "Panel2030"
        Me.Panel2030.Size = New System.Drawing.Size(15, 15)
        Me.Panel2030.TabIndex = 1116
        '
        'Panel2031
        '
        Me.Panel2031.BackColor = System.Drawing.Color.White
        Me.Panel2031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2031.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2031.Location = New System.Drawing.Point(406, 294)
        Me.Panel2031.Name = "Panel2031"
        Me.Panel2031.Size = New System.Drawing.Size(15, 15)
        Me.Panel2031.TabIndex = 1115
        '
        'Panel2032
        '
        Me.Panel2032.BackColor = System.Drawing.Color.White
        Me.Panel2032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2032.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2032.Location = New System.Drawing.Point(392, 294)
        Me.Panel2032.Name = "Panel2032"
        Me.Panel2032.Size = New System.Drawing.Size(15, 15)
        Me.Panel2032.TabIndex = 1114
        '
        'Panel2033
        '
        Me.Panel2033.BackColor = System.Drawing.Color.White
        Me.Panel2033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2033.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2033.Location = New System.Drawing.Point(378, 294)
        Me.Panel2033.Name = "Panel2033"
        Me.Panel2033.Size = New System.Drawing.Size(15, 15)
        Me.Panel2033.TabIndex = 1113
        '
        'Panel2034
        '
        Me.Panel2034.BackColor = System.Drawing.Color.White
        Me.Panel2034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2034.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2034.Location = New System.Drawing.Point(364, 294)
        Me.Panel2034.Name = "Panel2034"
        Me.Panel2034.Size = New System.Drawing.Size(15, 15)
        Me.Panel2034.TabIndex = 1112
        '
        'Panel2035
        '
        Me.Panel2035.BackColor = System.Drawing.Color.White
        Me.Panel2035.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2035.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2035.Location = New System.Drawing.Point(350, 294)
        Me.Panel2035.Name = "Panel2035"
        Me.Panel2035.Size = New System.Drawing.Size(15, 15)
        Me.Panel2035.TabIndex = 1111
        '
        'Panel2036
        '
        Me.Panel2036.BackColor = System.Drawing.Color.White
        Me.Panel2036.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2036.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2036.Location = New System.Drawing.Point(336, 294)
        Me.Panel2036.Name = "Panel2036"
        Me.Panel2036.Size = New System.Drawing.Size(15, 15)
        Me.Panel2036.TabIndex = 1110
        '
        'Panel2037
        '
        Me.Panel2037.BackColor = System.Drawing.Color.White
        Me.Panel2037.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2037.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2037.Location = New System.Drawing.Point(322, 294)
        Me.Panel2037.Name = "Panel2037"
        Me.Panel2037.Size = New System.Drawing.Size(15, 15)
        Me.Panel2037.TabIndex = 1109
        '
        'Panel2038
        '
        Me.Panel2038.BackColor = System.Drawing.Color.White
        Me.Panel2038.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2038.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2038.Location = New System.Drawing.Point(308, 294)
        Me.Panel2038.Name = "Panel2038"
        Me.Panel2038.Size = New System.Drawing.Size(15, 15)
        Me.Panel2038.TabIndex = 1108
        '
        'Panel2039
        '
        Me.Panel2039.BackColor = System.Drawing.Color.White
        Me.Panel2039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2039.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2039.Location = New System.Drawing.Point(294, 294)
        Me.Panel2039.Name = "Panel2039"
        Me.Panel2039.Size = New System.Drawing.Size(15, 15)
        Me.Panel2039.TabIndex = 1107
        '
        'Panel2040
        '
        Me.Panel2040.BackColor = System.Drawing.Color.White
        Me.Panel2040.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2040.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2040.Location = New System.Drawing.Point(280, 294)
        Me.Panel2040.Name = "Panel2040"
        Me.Panel2040.Size = New System.Drawing.Size(15, 15)
        Me.Panel2040.TabIndex = 1106
        '
        'Panel2041
        '
        Me.Panel2041.BackColor = System.Drawing.Color.White
        Me.Panel2041.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2041.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2041.Location = New System.Drawing.Point(266, 294)
        Me.Panel2041.Name = "Panel2041"
        Me.Panel2041.Size = New System.Drawing.Size(15, 15)
        Me.Panel2041.TabIndex = 1105
        '
        'Panel2042
        '
        Me.Panel2042.BackColor = System.Drawing.Color.White
        Me.Panel2042.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2042.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2042.Location = New System.Drawing.Point(252, 294)
        Me.Panel2042.Name = "Panel2042"
        Me.Panel2042.Size = New System.Drawing.Size(15, 15)
        Me.Panel2042.TabIndex = 1104
        '
        'Panel2043
        '
        Me.Panel2043.BackColor = System.Drawing.Color.White
        Me.Panel2043.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2043.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2043.Location = New System.Drawing.Point(238, 294)
        Me.Panel2043.Name = "Panel2043"
        Me.Panel2043.Size = New System.Drawing.Size(15, 15)
        Me.Panel2043.TabIndex = 1103
        '
        'Panel2044
        '
        Me.Panel2044.BackColor = System.Drawing.Color.White
        Me.Panel2044.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2044.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2044.Location = New System.Drawing.Point(224, 294)
        Me.Panel2044.Name = "Panel2044"
        Me.Panel2044.Size = New System.Drawing.Size(15, 15)
        Me.Panel2044.TabIndex = 1102
        '
        'Panel2045
        '
        Me.Panel2045.BackColor = System.Drawing.Color.White
    End Sub
End Class
