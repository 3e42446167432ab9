Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents ties any "Handles PanelNNNN.Event" clause to whichever Panel the field holds at
    ''' the moment. Assigning a new Panel to one of these fields moves those handlers to the new
    ''' object, and setting it to Nothing detaches them. So replace a cell by assigning the field,
    ''' not only by swapping controls in the container. Friend access lets other code in this
    ''' assembly do that assignment too.
    ''' </summary>
    Friend WithEvents Panel1213 As System.Windows.Forms.Panel
    Friend WithEvents Panel1214 As System.Windows.Forms.Panel
    Friend WithEvents Panel1215 As System.Windows.Forms.Panel
    Friend WithEvents Panel1216 As System.Windows.Forms.Panel
    Friend WithEvents Panel1217 As System.Windows.Forms.Panel
    Friend WithEvents Panel1218 As System.Windows.Forms.Panel
    Friend WithEvents Panel1219 As System.Windows.Forms.Panel
    Friend WithEvents Panel1220 As System.Windows.Forms.Panel
    Friend WithEvents Panel1221 As System.Windows.Forms.Panel
    Friend WithEvents Panel1222 As System.Windows.Forms.Panel
    Friend WithEvents Panel1223 As System.Windows.Forms.Panel
    Friend WithEvents Panel1224 As System.Windows.Forms.Panel
    Friend WithEvents Panel1225 As System.Windows.Forms.Panel
    Friend WithEvents Panel1226 As System.Windows.Forms.Panel
    Friend WithEvents Panel1227 As System.Windows.Forms.Panel
    Friend WithEvents Panel1228 As System.Windows.Forms.Panel
    Friend WithEvents Panel1229 As System.Windows.Forms.Panel
    Friend WithEvents Panel1230 As System.Windows.Forms.Panel
    Friend WithEvents Panel1231 As System.Windows.Forms.Panel
    Friend WithEvents Panel1232 As System.Windows.Forms.Panel
    Friend WithEvents Panel1233 As System.Windows.Forms.Panel
    Friend WithEvents Panel1234 As System.Windows.Forms.Panel
    Friend WithEvents Panel1235 As System.Windows.Forms.Panel
    Friend WithEvents Panel1236 As System.Windows.Forms.Panel
    Friend WithEvents Panel1237 As System.Windows.Forms.Panel
    Friend WithEvents Panel1238 As System.Windows.Forms.Panel
    Friend WithEvents Panel1239 As System.Windows.Forms.Panel
    Friend WithEvents Panel1240 As System.Windows.Forms.Panel
    Friend WithEvents Panel1241 As System.Windows.Forms.Panel
    Friend WithEvents Panel1242 As System.Windows.Forms.Panel
    Friend WithEvents Panel1243 As System.Windows.Forms.Panel
    Friend WithEvents Panel1244 As System.Windows.Forms.Panel
    Friend WithEvents Panel1245 As System.Windows.Forms.Panel
    Friend WithEvents Panel1246 As System.Windows.Forms.Panel
    Friend WithEvents Panel1247 As System.Windows.Forms.Panel
    Friend WithEvents Panel1248 As System.Windows.Forms.Panel
    Friend WithEvents Panel1249 As System.Windows.Forms.Panel
    Friend WithEvents Panel1250 As System.Windows.Forms.Panel
    Friend WithEvents Panel1251 As System.Windows.Forms.Panel
    Friend WithEvents Panel1252 As System.Windows.Forms.Panel
    Friend WithEvents Panel1253 As System.Windows.Forms.Panel
    Friend WithEvents Panel1254 As System.Windows.Forms.Panel
    Friend WithEvents Panel1255 As System.Windows.Forms.Panel
    Friend WithEvents Panel1256 As System.Windows.Forms.Panel
    Friend WithEvents Panel1257 As System.Windows.Forms.Panel
    Friend WithEvents Panel1258 As System.Windows.Forms.Panel
End Class
