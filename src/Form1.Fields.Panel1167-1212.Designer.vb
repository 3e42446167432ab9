Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1167 As System.Windows.Forms.Panel
    Friend WithEvents Panel1168 As System.Windows.Forms.Panel
    Friend WithEvents Panel1169 As System.Windows.Forms.Panel
    Friend WithEvents Panel1170 As System.Windows.Forms.Panel
    Friend WithEvents Panel1171 As System.Windows.Forms.Panel
    Friend WithEvents Panel1172 As System.Windows.Forms.Panel
    Friend WithEvents Panel1173 As System.Windows.Forms.Panel
    Friend WithEvents Panel1174 As System.Windows.Forms.Panel
    Friend WithEvents Panel1175 As System.Windows.Forms.Panel
    Friend WithEvents Panel1176 As System.Windows.Forms.Panel
    Friend WithEvents Panel1177 As System.Windows.Forms.Panel
    Friend WithEvents Panel1178 As System.Windows.Forms.Panel
    Friend WithEvents Panel1179 As System.Windows.Forms.Panel
    Friend WithEvents Panel1180 As System.Windows.Forms.Panel
    Friend WithEvents Panel1181 As System.Windows.Forms.Panel
    Friend WithEvents Panel1182 As System.Windows.Forms.Panel
    Friend WithEvents Panel1183 As System.Windows.Forms.Panel
    Friend WithEvents Panel1184 As System.Windows.Forms.Panel
    Friend WithEvents Panel1185 As System.Windows.Forms.Panel
    Friend WithEvents Panel1186 As System.Windows.Forms.Panel
    Friend WithEvents Panel1187 As System.Windows.Forms.Panel
    Friend WithEvents Panel1188 As System.Windows.Forms.Panel
    Friend WithEvents Panel1189 As System.Windows.Forms.Panel
    Friend WithEvents Panel1190 As System.Windows.Forms.Panel
    Friend WithEvents Panel1191 As System.Windows.Forms.Panel
    Friend WithEvents Panel1192 As System.Windows.Forms.Panel
    Friend WithEvents Panel1193 As System.Windows.Forms.Panel
    Friend WithEvents Panel1194 As System.Windows.Forms.Panel
    Friend WithEvents Panel1195 As System.Windows.Forms.Panel
    Friend WithEvents Panel1196 As System.Windows.Forms.Panel
    Friend WithEvents Panel1197 As System.Windows.Forms.Panel
    Friend WithEvents Panel1198 As System.Windows.Forms.Panel
    Friend WithEvents Panel1199 As System.Windows.Forms.Panel
    Friend WithEvents Panel1200 As System.Windows.Forms.Panel
    Friend WithEvents Panel1201 As System.Windows.Forms.Panel
    Friend WithEvents Panel1202 As System.Windows.Forms.Panel
    Friend WithEvents Panel1203 As System.Windows.Forms.Panel
    Friend WithEvents Panel1204 As System.Windows.Forms.Panel
    Friend WithEvents Panel1205 As System.Windows.Forms.Panel
    Friend WithEvents Panel1206 As System.Windows.Forms.Panel
    Friend WithEvents Panel1207 As System.Windows.Forms.Panel
    Friend WithEvents Panel1208 As System.Windows.Forms.Panel
    Friend WithEvents Panel1209 As System.Windows.Forms.Panel
    Friend WithEvents Panel1210 As System.Windows.Forms.Panel
    Friend WithEvents Panel1211 As System.Windows.Forms.Panel
    Friend WithEvents Panel1212 As System.Windows.Forms.Panel

End Class
