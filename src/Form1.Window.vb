Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panel2900 is the highest-numbered cell wired to the click and hover handlers below.
    ''' </summary>
    Friend WithEvents Panel2900 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel2341 is one of the grid cells named in the Handles lists of Panel_Click and
    ''' Panel_MouseEnter. A Handles clause can only name events of a field declared WithEvents, so
    ''' taking WithEvents off any cell field would stop those lists from compiling.
    ''' </summary>
    Friend WithEvents Panel2341 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ColourPickerToolStripMenuItem and the nine numbered fields after it are separate menu items
    ''' of the same type. Because they are WithEvents fields, a Handles binding follows the field:
    ''' assigning a different item to one of them moves its event bindings to the new item.
    ''' </summary>
    Friend WithEvents ColourPickerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPickerToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwapColoursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button24 As System.Windows.Forms.Button
    ''' <summary>
    ''' PictureBox6 opens the save and upload panel. Its Click handler below sets
    ''' SaveUploadBox.Visible to True, and only Form1_Click or Button25 in this class set it back to
    ''' False.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Hidden again by Form1_Click whenever the bare form surface is clicked.
    ''' </summary>
    Friend WithEvents SaveUploadBox As System.Windows.Forms.Panel
    ''' <summary>
    ''' Button25's Click handler hides SaveUploadBox, which is the same effect as a click on the
    ''' bare form surface.
    ''' </summary>
    Friend WithEvents Button25 As System.Windows.Forms.Button

    ''' <summary>
    ''' Backing store for UpdateWindow, shared by every argument combination of that property.
    ''' </summary>
    Private _updateWindow As MsgBoxResult

    ''' <summary>
    ''' The three parameters play no part in either accessor, so every call reads and writes the
    ''' same single field whatever arguments are passed; UpdateWindow("a", s, "b") and
    ''' UpdateWindow("c", s, "d") return the same value.
    ''' </summary>
    Private Property UpdateWindow(Prompt As String, Buttons As MsgBoxStyle, Title As String) As MsgBoxResult
        Get
            ' Before any Set has run, this returns the field's default value of zero. Zero matches
            ' none of the named MsgBoxResult members, whose lowest value, OK, is 1.
            Return _updateWindow
        End Get
        Set(value As MsgBoxResult)
            ' The value overwrites the single shared field, so a later Get with entirely different
            ' Prompt, Buttons or Title arguments still returns this value.
            _updateWindow = value
        End Set
    End Property

    ''' <summary>
    ''' Shared, so one value is held for the whole process and can be read or set through
    ''' Form1.BackgroundImageLocation without a Form1 instance.
    ''' </summary>
    Public Shared Property BackgroundImageLocation As String

    ''' <summary>
    ''' One handler serves 2900 cells: Panel1 to Panel2900. A click always
    ''' recolours the cell with the current colour, even when it already has that colour, and the
    ''' previous colour is not kept anywhere.
    ''' </summary>
    Private Sub Panel_Click(sender As Object, e As EventArgs) Handles Panel1.Click, Panel2.Click, Panel3.Click, Panel4.Click, Panel5.Click, Panel6.Click, Panel7.Click, Panel8.Click, Panel9.Click, Panel10.Click,
        Panel11.Click, Panel12.Click, Panel13.Click, Panel14.Click, Panel15.Click, Panel16.Click, Panel17.Click, Panel18.Click, Panel19.Click, Panel20.Click,
        Panel21.Click, Panel22.Click, Panel23.Click, Panel24.Click, Panel25.Click, Panel26.Click, Panel27.Click, Panel28.Click, Panel29.Click, Panel30.Click,
        Panel31.Click, Panel32.Click, Panel33.Click, Panel34.Click, Panel35.Click, Panel36.Click, Panel37.Click, Panel38.Click, Panel39.Click, Panel40.Click,
        Panel41.Click, Panel42.Click, Panel43.Click, Panel44.Click, Panel45.Click, Panel46.Click, Panel47.Click, Panel48.Click, Panel49.Click, Panel50.Click,
        Panel51.Click, Panel52.Click, Panel53.Click, Panel54.Click, Panel55.Click, Panel56.Click, Panel57.Click, Panel58.Click, Panel59.Click, Panel60.Click,
        Panel61.Click, Panel62.Click, Panel63.Click, Panel64.Click, Panel65.Click, Panel66.Click, Panel67.Click, Panel68.Click, Panel69.Click, Panel70.Click,
        Panel71.Click, Panel72.Click, Panel73.Click, Panel74.Click, Panel75.Click, Panel76.Click, Panel77.Click, Panel78.Click, Panel79.Click, Panel80.Click,
        Panel81.Click, Panel82.Click, Panel83.Click, Panel84.Click, Panel85.Click, Panel86.Click, Panel87.Click, Panel88.Click, Panel89.Click, Panel90.Click,
        Panel91.Click, Panel92.Click, Panel93.Click, Panel94.Click, Panel95.Click, Panel96.Click, Panel97.Click, Panel98.Click, Panel99.Click, Panel100.Click,
        Panel101.Click, Panel102.Click, Panel103.Click, Panel104.Click, Panel105.Click, Panel106.Click, Panel107.Click, Panel108.Click, Panel109.Click, Panel110.Click,
        Panel111.Click, Panel112.Click, Panel113.Click, Panel114.Click, Panel115.Click, Panel116.Click, Panel117.Click, Panel118.Click, Panel119.Click, Panel120.Click,
        Panel121.Click, Panel122.Click, Panel123.Click, Panel124.Click, Panel125.Click, Panel126.Click, Panel127.Click, Panel128.Click, Panel129.Click, Panel130.Click,
        Panel131.Click, Panel132.Click, Panel133.Click, Panel134.Click, Panel135.Click, Panel136.Click, Panel137.Click, Panel138.Click, Panel139.Click, Panel140.Click,
        Panel141.Click, Panel142.Click, Panel143.Click, Panel144.Click, Panel145.Click, Panel146.Click, Panel147.Click, Panel148.Click, Panel149.Click, Panel150.Click,
        Panel151.Click, Panel152.Click, Panel153.Click, Panel154.Click, Panel155.Click, Panel156.Click, Panel157.Click, Panel158.Click, Panel159.Click, Panel160.Click,
        Panel161.Click, Panel162.Click, Panel163.Click, Panel164.Click, Panel165.Click, Panel166.Click, Panel167.Click, Panel168.Click, Panel169.Click, Panel170.Click,
        Panel171.Click, Panel172.Click, Panel173.Click, Panel174.Click, Panel175.Click, Panel176.Click, Panel177.Click, Panel178.Click, Panel179.Click, Panel180.Click,
        Panel181.Click, Panel182.Click, Panel183.Click, Panel184.Click, Panel185.Click, Panel186.Click, Panel187.Click, Panel188.Click, Panel189.Click, Panel190.Click,
        Panel191.Click, Panel192.Click, Panel193.Click, Panel194.Click, Panel195.Click, Panel196.Click, Panel197.Click, Panel198.Click, Panel199.Click, Panel200.Click,
        Panel201.Click, Panel202.Click, Panel203.Click, Panel204.Click, Panel205.Click, Panel206.Click, Panel207.Click, Panel208.Click, Panel209.Click, Panel210.Click,
        Panel211.Click, Panel212.Click, Panel213.Click, Panel214.Click, Panel215.Click, Panel216.Click, Panel217.Click, Panel218.Click, Panel219.Click, Panel220.Click,
        Panel221.Click, Panel222.Click, Panel223.Click, Panel224.Click, Panel225.Click, Panel226.Click, Panel227.Click, Panel228.Click, Panel229.Click, Panel230.Click,
        Panel231.Click, Panel232.Click, Panel233.Click, Panel234.Click, Panel235.Click, Panel236.Click, Panel237.Click, Panel238.Click, Panel239.Click, Panel240.Click,
        Panel241.Click, Panel242.Click, Panel243.Click, Panel244.Click, Panel245.Click, Panel246.Click, Panel247.Click, Panel248.Click, Panel249.Click, Panel250.Click,
        Panel251.Click, Panel252.Click, Panel253.Click, Panel254.Click, Panel255.Click, Panel256.Click, Panel257.Click, Panel258.Click, Panel259.Click, Panel260.Click,
        Panel261.Click, Panel262.Click, Panel263.Click, Panel264.Click, Panel265.Click, Panel266.Click, Panel267.Click, Panel268.Click, Panel269.Click, Panel270.Click,
        Panel271.Click, Panel272.Click, Panel273.Click, Panel274.Click, Panel275.Click, Panel276.Click, Panel277.Click, Panel278.Click, Panel279.Click, Panel280.Click,
        Panel281.Click, Panel282.Click, Panel283.Click, Panel284.Click, Panel285.Click, Panel286.Click, Panel287.Click, Panel288.Click, Panel289.Click, Panel290.Click,
        Panel291.Click, Panel292.Click, Panel293.Click, Panel294.Click, Panel295.Click, Panel296.Click, Panel297.Click, Panel298.Click, Panel299.Click, Panel300.Click,
        Panel301.Click, Panel302.Click, Panel303.Click, Panel304.Click, Panel305.Click, Panel306.Click, Panel307.Click, Panel308.Click, Panel309.Click, Panel310.Click,
        Panel311.Click, Panel312.Click, Panel313.Click, Panel314.Click, Panel315.Click, Panel316.Click, Panel317.Click, Panel318.Click, Panel319.Click, Panel320.Click,
        Panel321.Click, Panel322.Click, Panel323.Click, Panel324.Click, Panel325.Click, Panel326.Click, Panel327.Click, Panel328.Click, Panel329.Click, Panel330.Click,
        Panel331.Click, Panel332.Click, Panel333.Click, Panel334.Click, Panel335.Click, Panel336.Click, Panel337.Click, Panel338.Click, Panel339.Click, Panel340.Click,
        Panel341.Click, Panel342.Click, Panel343.Click, Panel344.Click, Panel345.Click, Panel346.Click, Panel347.Click, Panel348.Click, Panel349.Click, Panel350.Click,
        Panel351.Click, Panel352.Click, Panel353.Click, Panel354.Click, Panel355.Click, Panel356.Click, Panel357.Click, Panel358.Click, Panel359.Click, Panel360.Click,
        Panel361.Click, Panel362.Click, Panel363.Click, Panel364.Click, Panel365.Click, Panel366.Click, Panel367.Click, Panel368.Click, Panel369.Click, Panel370.Click,
        Panel371.Click, Panel372.Click, Panel373.Click, Panel374.Click, Panel375.Click, Panel376.Click, Panel377.Click, Panel378.Click, Panel379.Click, Panel380.Click,
        Panel381.Click, Panel382.Click, Panel383.Click, Panel384.Click, Panel385.Click, Panel386.Click, Panel387.Click, Panel388.Click, Panel389.Click, Panel390.Click,
        Panel391.Click, Panel392.Click, Panel393.Click, Panel394.Click, Panel395.Click, Panel396.Click, Panel397.Click, Panel398.Click, Panel399.Click, Panel400.Click,
        Panel401.Click, Panel402.Click, Panel403.Click, Panel404.Click, Panel405.Click, Panel406.Click, Panel407.Click, Panel408.Click, Panel409.Click, Panel410.Click,
        Panel411.Click, Panel412.Click, Panel413.Click, Panel414.Click, Panel415.Click, Panel416.Click, Panel417.Click, Panel418.Click, Panel419.Click, Panel420.Click,
        Panel421.Click, Panel422.Click, Panel423.Click, Panel424.Click, Panel425.Click, Panel426.Click, Panel427.Click, Panel428.Click, Panel429.Click, Panel430.Click,
        Panel431.Click, Panel432.Click, Panel433.Click, Panel434.Click, Panel435.Click, Panel436.Click, Panel437.Click, Panel438.Click, Panel439.Click, Panel440.Click,
        Panel441.Click, Panel442.Click, Panel443.Click, Panel444.Click, Panel445.Click, Panel446.Click, Panel447.Click, Panel448.Click, Panel449.Click, Panel450.Click,
        Panel451.Click, Panel452.Click, Panel453.Click, Panel454.Click, Panel455.Click, Panel456.Click, Panel457.Click, Panel458.Click, Panel459.Click, Panel460.Click,
        Panel461.Click, Panel462.Click, Panel463.Click, Panel464.Click, Panel465.Click, Panel466.Click, Panel467.Click, Panel468.Click, Panel469.Click, Panel470.Click,
        Panel471.Click, Panel472.Click, Panel473.Click, Panel474.Click, Panel475.Click, Panel476.Click, Panel477.Click, Panel478.Click, Panel479.Click, Panel480.Click,
        Panel481.Click, Panel482.Click, Panel483.Click, Panel484.Click, Panel485.Click, Panel486.Click, Panel487.Click, Panel488.Click, Panel489.Click, Panel490.Click,
        Panel491.Click, Panel492.Click, Panel493.Click, Panel494.Click, Panel495.Click, Panel496.Click, Panel497.Click, Panel498.Click, Panel499.Click, Panel500.Click,
        Panel501.Click, Panel502.Click, Panel503.Click, Panel504.Click, Panel505.Click, Panel506.Click, Panel507.Click, Panel508.Click, Panel509.Click, Panel510.Click,
        Panel511.Click, Panel512.Click, Panel513.Click, Panel514.Click, Panel515.Click, Panel516.Click, Panel517.Click, Panel518.Click, Panel519.Click, Panel520.Click,
        Panel521.Click, Panel522.Click, Panel523.Click, Panel524.Click, Panel525.Click, Panel526.Click, Panel527.Click, Panel528.Click, Panel529.Click, Panel530.Click,
        Panel531.Click, Panel532.Click, Panel533.Click, Panel534.Click, Panel535.Click, Panel536.Click, Panel537.Click, Panel538.Click, Panel539.Click, Panel540.Click,
        Panel541.Click, Panel542.Click, Panel543.Click, Panel544.Click, Panel545.Click, Panel546.Click, Panel547.Click, Panel548.Click, Panel549.Click, Panel550.Click,
        Panel551.Click, Panel552.Click, Panel553.Click, Panel554.Click, Panel555.Click, Panel556.Click, Panel557.Click, Panel558.Click, Panel559.Click, Panel560.Click,
        Panel561.Click, Panel562.Click, Panel563.Click, Panel564.Click, Panel565.Click, Panel566.Click, Panel567.Click, Panel568.Click, Panel569.Click, Panel570.Click,
        Panel571.Click, Panel572.Click, Panel573.Click, Panel574.Click, Panel575.Click, Panel576.Click, Panel577.Click, Panel578.Click, Panel579.Click, Panel580.Click,
        Panel581.Click, Panel582.Click, Panel583.Click, Panel584.Click, Panel585.Click, Panel586.Click, Panel587.Click, Panel588.Click, Panel589.Click, Panel590.Click,
        Panel591.Click, Panel592.Click, Panel593.Click, Panel594.Click, Panel595.Click, Panel596.Click, Panel597.Click, Panel598.Click, Panel599.Click, Panel600.Click,
        Panel601.Click, Panel602.Click, Panel603.Click, Panel604.Click, Panel605.Click, Panel606.Click, Panel607.Click, Panel608.Click, Panel609.Click, Panel610.Click,
        Panel611.Click, Panel612.Click, Panel613.Click, Panel614.Click, Panel615.Click, Panel616.Click, Panel617.Click, Panel618.Click, Panel619.Click, Panel620.Click,
        Panel621.Click, Panel622.Click, Panel623.Click, Panel624.Click, Panel625.Click, Panel626.Click, Panel627.Click, Panel628.Click, Panel629.Click, Panel630.Click,
        Panel631.Click, Panel632.Click, Panel633.Click, Panel634.Click, Panel635.Click, Panel636.Click, Panel637.Click, Panel638.Click, Panel639.Click, Panel640.Click,
        Panel641.Click, Panel642.Click, Panel643.Click, Panel644.Click, Panel645.Click, Panel646.Click, Panel647.Click, Panel648.Click, Panel649.Click, Panel650.Click,
        Panel651.Click, Panel652.Click, Panel653.Click, Panel654.Click, Panel655.Click, Panel656.Click, Panel657.Click, Panel658.Click, Panel659.Click, Panel660.Click,
        Panel661.Click, Panel662.Click, Panel663.Click, Panel664.Click, Panel665.Click, Panel666.Click, Panel667.Click, Panel668.Click, Panel669.Click, Panel670.Click,
        Panel671.Click, Panel672.Click, Panel673.Click, Panel674.Click, Panel675.Click, Panel676.Click, Panel677.Click, Panel678.Click, Panel679.Click, Panel680.Click,
        Panel681.Click, Panel682.Click, Panel683.Click, Panel684.Click, Panel685.Click, Panel686.Click, Panel687.Click, Panel688.Click, Panel689.Click, Panel690.Click,
        Panel691.Click, Panel692.Click, Panel693.Click, Panel694.Click, Panel695.Click, Panel696.Click, Panel697.Click, Panel698.Click, Panel699.Click, Panel700.Click,
        Panel701.Click, Panel702.Click, Panel703.Click, Panel704.Click, Panel705.Click, Panel706.Click, Panel707.Click, Panel708.Click, Panel709.Click, Panel710.Click,
        Panel711.Click, Panel712.Click, Panel713.Click, Panel714.Click, Panel715.Click, Panel716.Click, Panel717.Click, Panel718.Click, Panel719.Click, Panel720.Click,
        Panel721.Click, Panel722.Click, Panel723.Click, Panel724.Click, Panel725.Click, Panel726.Click, Panel727.Click, Panel728.Click, Panel729.Click, Panel730.Click,
        Panel731.Click, Panel732.Click, Panel733.Click, Panel734.Click, Panel735.Click, Panel736.Click, Panel737.Click, Panel738.Click, Panel739.Click, Panel740.Click,
        Panel741.Click, Panel742.Click, Panel743.Click, Panel744.Click, Panel745.Click, Panel746.Click, Panel747.Click, Panel748.Click, Panel749.Click, Panel750.Click,
        Panel751.Click, Panel752.Click, Panel753.Click, Panel754.Click, Panel755.Click, Panel756.Click, Panel757.Click, Panel758.Click, Panel759.Click, Panel760.Click,
        Panel761.Click, Panel762.Click, Panel763.Click, Panel764.Click, Panel765.Click, Panel766.Click, Panel767.Click, Panel768.Click, Panel769.Click, Panel770.Click,
        Panel771.Click, Panel772.Click, Panel773.Click, Panel774.Click, Panel775.Click, Panel776.Click, Panel777.Click, Panel778.Click, Panel779.Click, Panel780.Click,
        Panel781.Click, Panel782.Click, Panel783.Click, Panel784.Click, Panel785.Click, Panel786.Click, Panel787.Click, Panel788.Click, Panel789.Click, Panel790.Click,
        Panel791.Click, Panel792.Click, Panel793.Click, Panel794.Click, Panel795.Click, Panel796.Click, Panel797.Click, Panel798.Click, Panel799.Click, Panel800.Click,
        Panel801.Click, Panel802.Click, Panel803.Click, Panel804.Click, Panel805.Click, Panel806.Click, Panel807.Click, Panel808.Click, Panel809.Click, Panel810.Click,
        Panel811.Click, Panel812.Click, Panel813.Click, Panel814.Click, Panel815.Click, Panel816.Click, Panel817.Click, Panel818.Click, Panel819.Click, Panel820.Click,
        Panel821.Click, Panel822.Click, Panel823.Click, Panel824.Click, Panel825.Click, Panel826.Click, Panel827.Click, Panel828.Click, Panel829.Click, Panel830.Click,
        Panel831.Click, Panel832.Click, Panel833.Click, Panel834.Click, Panel835.Click, Panel836.Click, Panel837.Click, Panel838.Click, Panel839.Click, Panel840.Click,
        Panel841.Click, Panel842.Click, Panel843.Click, Panel844.Click, Panel845.Click, Panel846.Click, Panel847.Click, Panel848.Click, Panel849.Click, Panel850.Click,
        Panel851.Click, Panel852.Click, Panel853.Click, Panel854.Click, Panel855.Click, Panel856.Click, Panel857.Click, Panel858.Click, Panel859.Click, Panel860.Click,
        Panel861.Click, Panel862.Click, Panel863.Click, Panel864.Click, Panel865.Click, Panel866.Click, Panel867.Click, Panel868.Click, Panel869.Click, Panel870.Click,
        Panel871.Click, Panel872.Click, Panel873.Click, Panel874.Click, Panel875.Click, Panel876.Click, Panel877.Click, Panel878.Click, Panel879.Click, Panel880.Click,
        Panel881.Click, Panel882.Click, Panel883.Click, Panel884.Click, Panel885.Click, Panel886.Click, Panel887.Click, Panel888.Click, Panel889.Click, Panel890.Click,
        Panel891.Click, Panel892.Click, Panel893.Click, Panel894.Click, Panel895.Click, Panel896.Click, Panel897.Click, Panel898.Click, Panel899.Click, Panel900.Click,
        Panel901.Click, Panel902.Click, Panel903.Click, Panel904.Click, Panel905.Click, Panel906.Click, Panel907.Click, Panel908.Click, Panel909.Click, Panel910.Click,
        Panel911.Click, Panel912.Click, Panel913.Click, Panel914.Click, Panel915.Click, Panel916.Click, Panel917.Click, Panel918.Click, Panel919.Click, Panel920.Click,
        Panel921.Click, Panel922.Click, Panel923.Click, Panel924.Click, Panel925.Click, Panel926.Click, Panel927.Click, Panel928.Click, Panel929.Click, Panel930.Click,
        Panel931.Click, Panel932.Click, Panel933.Click, Panel934.Click, Panel935.Click, Panel936.Click, Panel937.Click, Panel938.Click, Panel939.Click, Panel940.Click,
        Panel941.Click, Panel942.Click, Panel943.Click, Panel944.Click, Panel945.Click, Panel946.Click, Panel947.Click, Panel948.Click, Panel949.Click, Panel950.Click,
        Panel951.Click, Panel952.Click, Panel953.Click, Panel954.Click, Panel955.Click, Panel956.Click, Panel957.Click, Panel958.Click, Panel959.Click, Panel960.Click,
        Panel961.Click, Panel962.Click, Panel963.Click, Panel964.Click, Panel965.Click, Panel966.Click, Panel967.Click, Panel968.Click, Panel969.Click, Panel970.Click,
        Panel971.Click, Panel972.Click, Panel973.Click, Panel974.Click, Panel975.Click, Panel976.Click, Panel977.Click, Panel978.Click, Panel979.Click, Panel980.Click,
        Panel981.Click, Panel982.Click, Panel983.Click, Panel984.Click, Panel985.Click, Panel986.Click, Panel987.Click, Panel988.Click, Panel989.Click, Panel990.Click,
        Panel991.Click, Panel992.Click, Panel993.Click, Panel994.Click, Panel995.Click, Panel996.Click, Panel997.Click, Panel998.Click, Panel999.Click, Panel1000.Click,
        Panel1001.Click, Panel1002.Click, Panel1003.Click, Panel1004.Click, Panel1005.Click, Panel1006.Click, Panel1007.Click, Panel1008.Click, Panel1009.Click, Panel1010.Click,
        Panel1011.Click, Panel1012.Click, Panel1013.Click, Panel1014.Click, Panel1015.Click, Panel1016.Click, Panel1017.Click, Panel1018.Click, Panel1019.Click, Panel1020.Click,
        Panel1021.Click, Panel1022.Click, Panel1023.Click, Panel1024.Click, Panel1025.Click, Panel1026.Click, Panel1027.Click, Panel1028.Click, Panel1029.Click, Panel1030.Click,
        Panel1031.Click, Panel1032.Click, Panel1033.Click, Panel1034.Click, Panel1035.Click, Panel1036.Click, Panel1037.Click, Panel1038.Click, Panel1039.Click, Panel1040.Click,
        Panel1041.Click, Panel1042.Click, Panel1043.Click, Panel1044.Click, Panel1045.Click, Panel1046.Click, Panel1047.Click, Panel1048.Click, Panel1049.Click, Panel1050.Click,
        Panel1051.Click, Panel1052.Click, Panel1053.Click, Panel1054.Click, Panel1055.Click, Panel1056.Click, Panel1057.Click, Panel1058.Click, Panel1059.Click, Panel1060.Click,
        Panel1061.Click, Panel1062.Click, Panel1063.Click, Panel1064.Click, Panel1065.Click, Panel1066.Click, Panel1067.Click, Panel1068.Click, Panel1069.Click, Panel1070.Click,
        Panel1071.Click, Panel1072.Click, Panel1073.Click, Panel1074.Click, Panel1075.Click, Panel1076.Click, Panel1077.Click, Panel1078.Click, Panel1079.Click, Panel1080.Click,
        Panel1081.Click, Panel1082.Click, Panel1083.Click, Panel1084.Click, Panel1085.Click, Panel1086.Click, Panel1087.Click, Panel1088.Click, Panel1089.Click, Panel1090.Click,
        Panel1091.Click, Panel1092.Click, Panel1093.Click, Panel1094.Click, Panel1095.Click, Panel1096.Click, Panel1097.Click, Panel1098.Click, Panel1099.Click, Panel1100.Click,
        Panel1101.Click, Panel1102.Click, Panel1103.Click, Panel1104.Click, Panel1105.Click, Panel1106.Click, Panel1107.Click, Panel1108.Click, Panel1109.Click, Panel1110.Click,
        Panel1111.Click, Panel1112.Click, Panel1113.Click, Panel1114.Click, Panel1115.Click, Panel1116.Click, Panel1117.Click, Panel1118.Click, Panel1119.Click, Panel1120.Click,
        Panel1121.Click, Panel1122.Click, Panel1123.Click, Panel1124.Click, Panel1125.Click, Panel1126.Click, Panel1127.Click, Panel1128.Click, Panel1129.Click, Panel1130.Click,
        Panel1131.Click, Panel1132.Click, Panel1133.Click, Panel1134.Click, Panel1135.Click, Panel1136.Click, Panel1137.Click, Panel1138.Click, Panel1139.Click, Panel1140.Click,
        Panel1141.Click, Panel1142.Click, Panel1143.Click, Panel1144.Click, Panel1145.Click, Panel1146.Click, Panel1147.Click, Panel1148.Click, Panel1149.Click, Panel1150.Click,
        Panel1151.Click, Panel1152.Click, Panel1153.Click, Panel1154.Click, Panel1155.Click, Panel1156.Click, Panel1157.Click, Panel1158.Click, Panel1159.Click, Panel1160.Click,
        Panel1161.Click, Panel1162.Click, Panel1163.Click, Panel1164.Click, Panel1165.Click, Panel1166.Click, Panel1167.Click, Panel1168.Click, Panel1169.Click, Panel1170.Click,
        Panel1171.Click, Panel1172.Click, Panel1173.Click, Panel1174.Click, Panel1175.Click, Panel1176.Click, Panel1177.Click, Panel1178.Click, Panel1179.Click, Panel1180.Click,
        Panel1181.Click, Panel1182.Click, Panel1183.Click, Panel1184.Click, Panel1185.Click, Panel1186.Click, Panel1187.Click, Panel1188.Click, Panel1189.Click, Panel1190.Click,
        Panel1191.Click, Panel1192.Click, Panel1193.Click, Panel1194.Click, Panel1195.Click, Panel1196.Click, Panel1197.Click, Panel1198.Click, Panel1199.Click, Panel1200.Click,
        Panel1201.Click, Panel1202.Click, Panel1203.Click, Panel1204.Click, Panel1205.Click, Panel1206.Click, Panel1207.Click, Panel1208.Click, Panel1209.Click, Panel1210.Click,
        Panel1211.Click, Panel1212.Click, Panel1213.Click, Panel1214.Click, Panel1215.Click, Panel1216.Click, Panel1217.Click, Panel1218.Click, Panel1219.Click, Panel1220.Click,
        Panel1221.Click, Panel1222.Click, Panel1223.Click, Panel1224.Click, Panel1225.Click, Panel1226.Click, Panel1227.Click, Panel1228.Click, Panel1229.Click, Panel1230.Click,
        Panel1231.Click, Panel1232.Click, Panel1233.Click, Panel1234.Click, Panel1235.Click, Panel1236.Click, Panel1237.Click, Panel1238.Click, Panel1239.Click, Panel1240.Click,
        Panel1241.Click, Panel1242.Click, Panel1243.Click, Panel1244.Click, Panel1245.Click, Panel1246.Click, Panel1247.Click, Panel1248.Click, Panel1249.Click, Panel1250.Click,
        Panel1251.Click, Panel1252.Click, Panel1253.Click, Panel1254.Click, Panel1255.Click, Panel1256.Click, Panel1257.Click, Panel1258.Click, Panel1259.Click, Panel1260.Click,
        Panel1261.Click, Panel1262.Click, Panel1263.Click, Panel1264.Click, Panel1265.Click, Panel1266.Click, Panel1267.Click, Panel1268.Click, Panel1269.Click, Panel1270.Click,
        Panel1271.Click, Panel1272.Click, Panel1273.Click, Panel1274.Click, Panel1275.Click, Panel1276.Click, Panel1277.Click, Panel1278.Click, Panel1279.Click, Panel1280.Click,
        Panel1281.Click, Panel1282.Click, Panel1283.Click, Panel1284.Click, Panel1285.Click, Panel1286.Click, Panel1287.Click, Panel1288.Click, Panel1289.Click, Panel1290.Click,
        Panel1291.Click, Panel1292.Click, Panel1293.Click, Panel1294.Click, Panel1295.Click, Panel1296.Click, Panel1297.Click, Panel1298.Click, Panel1299.Click, Panel1300.Click,
        Panel1301.Click, Panel1302.Click, Panel1303.Click, Panel1304.Click, Panel1305.Click, Panel1306.Click, Panel1307.Click, Panel1308.Click, Panel1309.Click, Panel1310.Click,
        Panel1311.Click, Panel1312.Click, Panel1313.Click, Panel1314.Click, Panel1315.Click, Panel1316.Click, Panel1317.Click, Panel1318.Click, Panel1319.Click, Panel1320.Click,
        Panel1321.Click, Panel1322.Click, Panel1323.Click, Panel1324.Click, Panel1325.Click, Panel1326.Click, Panel1327.Click, Panel1328.Click, Panel1329.Click, Panel1330.Click,
        Panel1331.Click, Panel1332.Click, Panel1333.Click, Panel1334.Click, Panel1335.Click, Panel1336.Click, Panel1337.Click, Panel1338.Click, Panel1339.Click, Panel1340.Click,
        Panel1341.Click, Panel1342.Click, Panel1343.Click, Panel1344.Click, Panel1345.Click, Panel1346.Click, Panel1347.Click, Panel1348.Click, Panel1349.Click, Panel1350.Click,
        Panel1351.Click, Panel1352.Click, Panel1353.Click, Panel1354.Click, Panel1355.Click, Panel1356.Click, Panel1357.Click, Panel1358.Click, Panel1359.Click, Panel1360.Click,
        Panel1361.Click, Panel1362.Click, Panel1363.Click, Panel1364.Click, Panel1365.Click, Panel1366.Click, Panel1367.Click, Panel1368.Click, Panel1369.Click, Panel1370.Click,
        Panel1371.Click, Panel1372.Click, Panel1373.Click, Panel1374.Click, Panel1375.Click, Panel1376.Click, Panel1377.Click, Panel1378.Click, Panel1379.Click, Panel1380.Click,
        Panel1381.Click, Panel1382.Click, Panel1383.Click, Panel1384.Click, Panel1385.Click, Panel1386.Click, Panel1387.Click, Panel1388.Click, Panel1389.Click, Panel1390.Click,
        Panel1391.Click, Panel1392.Click, Panel1393.Click, Panel1394.Click, Panel1395.Click, Panel1396.Click, Panel1397.Click, Panel1398.Click, Panel1399.Click, Panel1400.Click,
        Panel1401.Click, Panel1402.Click, Panel1403.Click, Panel1404.Click, Panel1405.Click, Panel1406.Click, Panel1407.Click, Panel1408.Click, Panel1409.Click, Panel1410.Click,
        Panel1411.Click, Panel1412.Click, Panel1413.Click, Panel1414.Click, Panel1415.Click, Panel1416.Click, Panel1417.Click, Panel1418.Click, Panel1419.Click, Panel1420.Click,
        Panel1421.Click, Panel1422.Click, Panel1423.Click, Panel1424.Click, Panel1425.Click, Panel1426.Click, Panel1427.Click, Panel1428.Click, Panel1429.Click, Panel1430.Click,
        Panel1431.Click, Panel1432.Click, Panel1433.Click, Panel1434.Click, Panel1435.Click, Panel1436.Click, Panel1437.Click, Panel1438.Click, Panel1439.Click, Panel1440.Click,
        Panel1441.Click, Panel1442.Click, Panel1443.Click, Panel1444.Click, Panel1445.Click, Panel1446.Click, Panel1447.Click, Panel1448.Click, Panel1449.Click, Panel1450.Click,
        Panel1451.Click, Panel1452.Click, Panel1453.Click, Panel1454.Click, Panel1455.Click, Panel1456.Click, Panel1457.Click, Panel1458.Click, Panel1459.Click, Panel1460.Click,
        Panel1461.Click, Panel1462.Click, Panel1463.Click, Panel1464.Click, Panel1465.Click, Panel1466.Click, Panel1467.Click, Panel1468.Click, Panel1469.Click, Panel1470.Click,
        Panel1471.Click, Panel1472.Click, Panel1473.Click, Panel1474.Click, Panel1475.Click, Panel1476.Click, Panel1477.Click, Panel1478.Click, Panel1479.Click, Panel1480.Click,
        Panel1481.Click, Panel1482.Click, Panel1483.Click, Panel1484.Click, Panel1485.Click, Panel1486.Click, Panel1487.Click, Panel1488.Click, Panel1489.Click, Panel1490.Click,
        Panel1491.Click, Panel1492.Click, Panel1493.Click, Panel1494.Click, Panel1495.Click, Panel1496.Click, Panel1497.Click, Panel1498.Click, Panel1499.Click, Panel1500.Click,
        Panel1501.Click, Panel1502.Click, Panel1503.Click, Panel1504.Click, Panel1505.Click, Panel1506.Click, Panel1507.Click, Panel1508.Click, Panel1509.Click, Panel1510.Click,
        Panel1511.Click, Panel1512.Click, Panel1513.Click, Panel1514.Click, Panel1515.Click, Panel1516.Click, Panel1517.Click, Panel1518.Click, Panel1519.Click, Panel1520.Click,
        Panel1521.Click, Panel1522.Click, Panel1523.Click, Panel1524.Click, Panel1525.Click, Panel1526.Click, Panel1527.Click, Panel1528.Click, Panel1529.Click, Panel1530.Click,
        Panel1531.Click, Panel1532.Click, Panel1533.Click, Panel1534.Click, Panel1535.Click, Panel1536.Click, Panel1537.Click, Panel1538.Click, Panel1539.Click, Panel1540.Click,
        Panel1541.Click, Panel1542.Click, Panel1543.Click, Panel1544.Click, Panel1545.Click, Panel1546.Click, Panel1547.Click, Panel1548.Click, Panel1549.Click, Panel1550.Click,
        Panel1551.Click, Panel1552.Click, Panel1553.Click, Panel1554.Click, Panel1555.Click, Panel1556.Click, Panel1557.Click, Panel1558.Click, Panel1559.Click, Panel1560.Click,
        Panel1561.Click, Panel1562.Click, Panel1563.Click, Panel1564.Click, Panel1565.Click, Panel1566.Click, Panel1567.Click, Panel1568.Click, Panel1569.Click, Panel1570.Click,
        Panel1571.Click, Panel1572.Click, Panel1573.Click, Panel1574.Click, Panel1575.Click, Panel1576.Click, Panel1577.Click, Panel1578.Click, Panel1579.Click, Panel1580.Click,
        Panel1581.Click, Panel1582.Click, Panel1583.Click, Panel1584.Click, Panel1585.Click, Panel1586.Click, Panel1587.Click, Panel1588.Click, Panel1589.Click, Panel1590.Click,
        Panel1591.Click, Panel1592.Click, Panel1593.Click, Panel1594.Click, Panel1595.Click, Panel1596.Click, Panel1597.Click, Panel1598.Click, Panel1599.Click, Panel1600.Click,
        Panel1601.Click, Panel1602.Click, Panel1603.Click, Panel1604.Click, Panel1605.Click, Panel1606.Click, Panel1607.Click, Panel1608.Click, Panel1609.Click, Panel1610.Click,
        Panel1611.Click, Panel1612.Click, Panel1613.Click, Panel1614.Click, Panel1615.Click, Panel1616.Click, Panel1617.Click, Panel1618.Click, Panel1619.Click, Panel1620.Click,
        Panel1621.Click, Panel1622.Click, Panel1623.Click, Panel1624.Click, Panel1625.Click, Panel1626.Click, Panel1627.Click, Panel1628.Click, Panel1629.Click, Panel1630.Click,
        Panel1631.Click, Panel1632.Click, Panel1633.Click, Panel1634.Click, Panel1635.Click, Panel1636.Click, Panel1637.Click, Panel1638.Click, Panel1639.Click, Panel1640.Click,
        Panel1641.Click, Panel1642.Click, Panel1643.Click, Panel1644.Click, Panel1645.Click, Panel1646.Click, Panel1647.Click, Panel1648.Click, Panel1649.Click, Panel1650.Click,
        Panel1651.Click, Panel1652.Click, Panel1653.Click, Panel1654.Click, Panel1655.Click, Panel1656.Click, Panel1657.Click, Panel1658.Click, Panel1659.Click, Panel1660.Click,
        Panel1661.Click, Panel1662.Click, Panel1663.Click, Panel1664.Click, Panel1665.Click, Panel1666.Click, Panel1667.Click, Panel1668.Click, Panel1669.Click, Panel1670.Click,
        Panel1671.Click, Panel1672.Click, Panel1673.Click, Panel1674.Click, Panel1675.Click, Panel1676.Click, Panel1677.Click, Panel1678.Click, Panel1679.Click, Panel1680.Click,
        Panel1681.Click, Panel1682.Click, Panel1683.Click, Panel1684.Click, Panel1685.Click, Panel1686.Click, Panel1687.Click, Panel1688.Click, Panel1689.Click, Panel1690.Click,
        Panel1691.Click, Panel1692.Click, Panel1693.Click, Panel1694.Click, Panel1695.Click, Panel1696.Click, Panel1697.Click, Panel1698.Click, Panel1699.Click, Panel1700.Click,
        Panel1701.Click, Panel1702.Click, Panel1703.Click, Panel1704.Click, Panel1705.Click, Panel1706.Click, Panel1707.Click, Panel1708.Click, Panel1709.Click, Panel1710.Click,
        Panel1711.Click, Panel1712.Click, Panel1713.Click, Panel1714.Click, Panel1715.Click, Panel1716.Click, Panel1717.Click, Panel1718.Click, Panel1719.Click, Panel1720.Click,
        Panel1721.Click, Panel1722.Click, Panel1723.Click, Panel1724.Click, Panel1725.Click, Panel1726.Click, Panel1727.Click, Panel1728.Click, Panel1729.Click, Panel1730.Click,
        Panel1731.Click, Panel1732.Click, Panel1733.Click, Panel1734.Click, Panel1735.Click, Panel1736.Click, Panel1737.Click, Panel1738.Click, Panel1739.Click, Panel1740.Click,
        Panel1741.Click, Panel1742.Click, Panel1743.Click, Panel1744.Click, Panel1745.Click, Panel1746.Click, Panel1747.Click, Panel1748.Click, Panel1749.Click, Panel1750.Click,
        Panel1751.Click, Panel1752.Click, Panel1753.Click, Panel1754.Click, Panel1755.Click, Panel1756.Click, Panel1757.Click, Panel1758.Click, Panel1759.Click, Panel1760.Click,
        Panel1761.Click, Panel1762.Click, Panel1763.Click, Panel1764.Click, Panel1765.Click, Panel1766.Click, Panel1767.Click, Panel1768.Click, Panel1769.Click, Panel1770.Click,
        Panel1771.Click, Panel1772.Click, Panel1773.Click, Panel1774.Click, Panel1775.Click, Panel1776.Click, Panel1777.Click, Panel1778.Click, Panel1779.Click, Panel1780.Click,
        Panel1781.Click, Panel1782.Click, Panel1783.Click, Panel1784.Click, Panel1785.Click, Panel1786.Click, Panel1787.Click, Panel1788.Click, Panel1789.Click, Panel1790.Click,
        Panel1791.Click, Panel1792.Click, Panel1793.Click, Panel1794.Click, Panel1795.Click, Panel1796.Click, Panel1797.Click, Panel1798.Click, Panel1799.Click, Panel1800.Click,
        Panel1801.Click, Panel1802.Click, Panel1803.Click, Panel1804.Click, Panel1805.Click, Panel1806.Click, Panel1807.Click, Panel1808.Click, Panel1809.Click, Panel1810.Click,
        Panel1811.Click, Panel1812.Click, Panel1813.Click, Panel1814.Click, Panel1815.Click, Panel1816.Click, Panel1817.Click, Panel1818.Click, Panel1819.Click, Panel1820.Click,
        Panel1821.Click, Panel1822.Click, Panel1823.Click, Panel1824.Click, Panel1825.Click, Panel1826.Click, Panel1827.Click, Panel1828.Click, Panel1829.Click, Panel1830.Click,
        Panel1831.Click, Panel1832.Click, Panel1833.Click, Panel1834.Click, Panel1835.Click, Panel1836.Click, Panel1837.Click, Panel1838.Click, Panel1839.Click, Panel1840.Click,
        Panel1841.Click, Panel1842.Click, Panel1843.Click, Panel1844.Click, Panel1845.Click, Panel1846.Click, Panel1847.Click, Panel1848.Click, Panel1849.Click, Panel1850.Click,
        Panel1851.Click, Panel1852.Click, Panel1853.Click, Panel1854.Click, Panel1855.Click, Panel1856.Click, Panel1857.Click, Panel1858.Click, Panel1859.Click, Panel1860.Click,
        Panel1861.Click, Panel1862.Click, Panel1863.Click, Panel1864.Click, Panel1865.Click, Panel1866.Click, Panel1867.Click, Panel1868.Click, Panel1869.Click, Panel1870.Click,
        Panel1871.Click, Panel1872.Click, Panel1873.Click, Panel1874.Click, Panel1875.Click, Panel1876.Click, Panel1877.Click, Panel1878.Click, Panel1879.Click, Panel1880.Click,
        Panel1881.Click, Panel1882.Click, Panel1883.Click, Panel1884.Click, Panel1885.Click, Panel1886.Click, Panel1887.Click, Panel1888.Click, Panel1889.Click, Panel1890.Click,
        Panel1891.Click, Panel1892.Click, Panel1893.Click, Panel1894.Click, Panel1895.Click, Panel1896.Click, Panel1897.Click, Panel1898.Click, Panel1899.Click, Panel1900.Click,
        Panel1901.Click, Panel1902.Click, Panel1903.Click, Panel1904.Click, Panel1905.Click, Panel1906.Click, Panel1907.Click, Panel1908.Click, Panel1909.Click, Panel1910.Click,
        Panel1911.Click, Panel1912.Click, Panel1913.Click, Panel1914.Click, Panel1915.Click, Panel1916.Click, Panel1917.Click, Panel1918.Click, Panel1919.Click, Panel1920.Click,
        Panel1921.Click, Panel1922.Click, Panel1923.Click, Panel1924.Click, Panel1925.Click, Panel1926.Click, Panel1927.Click, Panel1928.Click, Panel1929.Click, Panel1930.Click,
        Panel1931.Click, Panel1932.Click, Panel1933.Click, Panel1934.Click, Panel1935.Click, Panel1936.Click, Panel1937.Click, Panel1938.Click, Panel1939.Click, Panel1940.Click,
        Panel1941.Click, Panel1942.Click, Panel1943.Click, Panel1944.Click, Panel1945.Click, Panel1946.Click, Panel1947.Click, Panel1948.Click, Panel1949.Click, Panel1950.Click,
        Panel1951.Click, Panel1952.Click, Panel1953.Click, Panel1954.Click, Panel1955.Click, Panel1956.Click, Panel1957.Click, Panel1958.Click, Panel1959.Click, Panel1960.Click,
        Panel1961.Click, Panel1962.Click, Panel1963.Click, Panel1964.Click, Panel1965.Click, Panel1966.Click, Panel1967.Click, Panel1968.Click, Panel1969.Click, Panel1970.Click,
        Panel1971.Click, Panel1972.Click, Panel1973.Click, Panel1974.Click, Panel1975.Click, Panel1976.Click, Panel1977.Click, Panel1978.Click, Panel1979.Click, Panel1980.Click,
        Panel1981.Click, Panel1982.Click, Panel1983.Click, Panel1984.Click, Panel1985.Click, Panel1986.Click, Panel1987.Click, Panel1988.Click, Panel1989.Click, Panel1990.Click,
        Panel1991.Click, Panel1992.Click, Panel1993.Click, Panel1994.Click, Panel1995.Click, Panel1996.Click, Panel1997.Click, Panel1998.Click, Panel1999.Click, Panel2000.Click,
        Panel2001.Click, Panel2002.Click, Panel2003.Click, Panel2004.Click, Panel2005.Click, Panel2006.Click, Panel2007.Click, Panel2008.Click, Panel2009.Click, Panel2010.Click,
        Panel2011.Click, Panel2012.Click, Panel2013.Click, Panel2014.Click, Panel2015.Click, Panel2016.Click, Panel2017.Click, Panel2018.Click, Panel2019.Click, Panel2020.Click,
        Panel2021.Click, Panel2022.Click, Panel2023.Click, Panel2024.Click, Panel2025.Click, Panel2026.Click, Panel2027.Click, Panel2028.Click, Panel2029.Click, Panel2030.Click,
        Panel2031.Click, Panel2032.Click, Panel2033.Click, Panel2034.Click, Panel2035.Click, Panel2036.Click, Panel2037.Click, Panel2038.Click, Panel2039.Click, Panel2040.Click,
        Panel2041.Click, Panel2042.Click, Panel2043.Click, Panel2044.Click, Panel2045.Click, Panel2046.Click, Panel2047.Click, Panel2048.Click, Panel2049.Click, Panel2050.Click,
        Panel2051.Click, Panel2052.Click, Panel2053.Click, Panel2054.Click, Panel2055.Click, Panel2056.Click, Panel2057.Click, Panel2058.Click, Panel2059.Click, Panel2060.Click,
        Panel2061.Click, Panel2062.Click, Panel2063.Click, Panel2064.Click, Panel2065.Click, Panel2066.Click, Panel2067.Click, Panel2068.Click, Panel2069.Click, Panel2070.Click,
        Panel2071.Click, Panel2072.Click, Panel2073.Click, Panel2074.Click, Panel2075.Click, Panel2076.Click, Panel2077.Click, Panel2078.Click, Panel2079.Click, Panel2080.Click,
        Panel2081.Click, Panel2082.Click, Panel2083.Click, Panel2084.Click, Panel2085.Click, Panel2086.Click, Panel2087.Click, Panel2088.Click, Panel2089.Click, Panel2090.Click,
        Panel2091.Click, Panel2092.Click, Panel2093.Click, Panel2094.Click, Panel2095.Click, Panel2096.Click, Panel2097.Click, Panel2098.Click, Panel2099.Click, Panel2100.Click,
        Panel2101.Click, Panel2102.Click, Panel2103.Click, Panel2104.Click, Panel2105.Click, Panel2106.Click, Panel2107.Click, Panel2108.Click, Panel2109.Click, Panel2110.Click,
        Panel2111.Click, Panel2112.Click, Panel2113.Click, Panel2114.Click, Panel2115.Click, Panel2116.Click, Panel2117.Click, Panel2118.Click, Panel2119.Click, Panel2120.Click,
        Panel2121.Click, Panel2122.Click, Panel2123.Click, Panel2124.Click, Panel2125.Click, Panel2126.Click, Panel2127.Click, Panel2128.Click, Panel2129.Click, Panel2130.Click,
        Panel2131.Click, Panel2132.Click, Panel2133.Click, Panel2134.Click, Panel2135.Click, Panel2136.Click, Panel2137.Click, Panel2138.Click, Panel2139.Click, Panel2140.Click,
        Panel2141.Click, Panel2142.Click, Panel2143.Click, Panel2144.Click, Panel2145.Click, Panel2146.Click, Panel2147.Click, Panel2148.Click, Panel2149.Click, Panel2150.Click,
        Panel2151.Click, Panel2152.Click, Panel2153.Click, Panel2154.Click, Panel2155.Click, Panel2156.Click, Panel2157.Click, Panel2158.Click, Panel2159.Click, Panel2160.Click,
        Panel2161.Click, Panel2162.Click, Panel2163.Click, Panel2164.Click, Panel2165.Click, Panel2166.Click, Panel2167.Click, Panel2168.Click, Panel2169.Click, Panel2170.Click,
        Panel2171.Click, Panel2172.Click, Panel2173.Click, Panel2174.Click, Panel2175.Click, Panel2176.Click, Panel2177.Click, Panel2178.Click, Panel2179.Click, Panel2180.Click,
        Panel2181.Click, Panel2182.Click, Panel2183.Click, Panel2184.Click, Panel2185.Click, Panel2186.Click, Panel2187.Click, Panel2188.Click, Panel2189.Click, Panel2190.Click,
        Panel2191.Click, Panel2192.Click, Panel2193.Click, Panel2194.Click, Panel2195.Click, Panel2196.Click, Panel2197.Click, Panel2198.Click, Panel2199.Click, Panel2200.Click,
        Panel2201.Click, Panel2202.Click, Panel2203.Click, Panel2204.Click, Panel2205.Click, Panel2206.Click, Panel2207.Click, Panel2208.Click, Panel2209.Click, Panel2210.Click,
        Panel2211.Click, Panel2212.Click, Panel2213.Click, Panel2214.Click, Panel2215.Click, Panel2216.Click, Panel2217.Click, Panel2218.Click, Panel2219.Click, Panel2220.Click,
        Panel2221.Click, Panel2222.Click, Panel2223.Click, Panel2224.Click, Panel2225.Click, Panel2226.Click, Panel2227.Click, Panel2228.Click, Panel2229.Click, Panel2230.Click,
        Panel2231.Click, Panel2232.Click, Panel2233.Click, Panel2234.Click, Panel2235.Click, Panel2236.Click, Panel2237.Click, Panel2238.Click, Panel2239.Click, Panel2240.Click,
        Panel2241.Click, Panel2242.Click, Panel2243.Click, Panel2244.Click, Panel2245.Click, Panel2246.Click, Panel2247.Click, Panel2248.Click, Panel2249.Click, Panel2250.Click,
        Panel2251.Click, Panel2252.Click, Panel2253.Click, Panel2254.Click, Panel2255.Click, Panel2256.Click, Panel2257.Click, Panel2258.Click, Panel2259.Click, Panel2260.Click,
        Panel2261.Click, Panel2262.Click, Panel2263.Click, Panel2264.Click, Panel2265.Click, Panel2266.Click, Panel2267.Click, Panel2268.Click, Panel2269.Click, Panel2270.Click,
        Panel2271.Click, Panel2272.Click, Panel2273.Click, Panel2274.Click, Panel2275.Click, Panel2276.Click, Panel2277.Click, Panel2278.Click, Panel2279.Click, Panel2280.Click,
        Panel2281.Click, Panel2282.Click, Panel2283.Click, Panel2284.Click, Panel2285.Click, Panel2286.Click, Panel2287.Click, Panel2288.Click, Panel2289.Click, Panel2290.Click,
        Panel2291.Click, Panel2292.Click, Panel2293.Click, Panel2294.Click, Panel2295.Click, Panel2296.Click, Panel2297.Click, Panel2298.Click, Panel2299.Click, Panel2300.Click,
        Panel2301.Click, Panel2302.Click, Panel2303.Click, Panel2304.Click, Panel2305.Click, Panel2306.Click, Panel2307.Click, Panel2308.Click, Panel2309.Click, Panel2310.Click,
        Panel2311.Click, Panel2312.Click, Panel2313.Click, Panel2314.Click, Panel2315.Click, Panel2316.Click, Panel2317.Click, Panel2318.Click, Panel2319.Click, Panel2320.Click,
        Panel2321.Click, Panel2322.Click, Panel2323.Click, Panel2324.Click, Panel2325.Click, Panel2326.Click, Panel2327.Click, Panel2328.Click, Panel2329.Click, Panel2330.Click,
        Panel2331.Click, Panel2332.Click, Panel2333.Click, Panel2334.Click, Panel2335.Click, Panel2336.Click, Panel2337.Click, Panel2338.Click, Panel2339.Click, Panel2340.Click,
        Panel2341.Click, Panel2342.Click, Panel2343.Click, Panel2344.Click, Panel2345.Click, Panel2346.Click, Panel2347.Click, Panel2348.Click, Panel2349.Click, Panel2350.Click,
        Panel2351.Click, Panel2352.Click, Panel2353.Click, Panel2354.Click, Panel2355.Click, Panel2356.Click, Panel2357.Click, Panel2358.Click, Panel2359.Click, Panel2360.Click,
        Panel2361.Click, Panel2362.Click, Panel2363.Click, Panel2364.Click, Panel2365.Click, Panel2366.Click, Panel2367.Click, Panel2368.Click, Panel2369.Click, Panel2370.Click,
        Panel2371.Click, Panel2372.Click, Panel2373.Click, Panel2374.Click, Panel2375.Click, Panel2376.Click, Panel2377.Click, Panel2378.Click, Panel2379.Click, Panel2380.Click,
        Panel2381.Click, Panel2382.Click, Panel2383.Click, Panel2384.Click, Panel2385.Click, Panel2386.Click, Panel2387.Click, Panel2388.Click, Panel2389.Click, Panel2390.Click,
        Panel2391.Click, Panel2392.Click, Panel2393.Click, Panel2394.Click, Panel2395.Click, Panel2396.Click, Panel2397.Click, Panel2398.Click, Panel2399.Click, Panel2400.Click,
        Panel2401.Click, Panel2402.Click, Panel2403.Click, Panel2404.Click, Panel2405.Click, Panel2406.Click, Panel2407.Click, Panel2408.Click, Panel2409.Click, Panel2410.Click,
        Panel2411.Click, Panel2412.Click, Panel2413.Click, Panel2414.Click, Panel2415.Click, Panel2416.Click, Panel2417.Click, Panel2418.Click, Panel2419.Click, Panel2420.Click,
        Panel2421.Click, Panel2422.Click, Panel2423.Click, Panel2424.Click, Panel2425.Click, Panel2426.Click, Panel2427.Click, Panel2428.Click, Panel2429.Click, Panel2430.Click,
        Panel2431.Click, Panel2432.Click, Panel2433.Click, Panel2434.Click, Panel2435.Click, Panel2436.Click, Panel2437.Click, Panel2438.Click, Panel2439.Click, Panel2440.Click,
        Panel2441.Click, Panel2442.Click, Panel2443.Click, Panel2444.Click, Panel2445.Click, Panel2446.Click, Panel2447.Click, Panel2448.Click, Panel2449.Click, Panel2450.Click,
        Panel2451.Click, Panel2452.Click, Panel2453.Click, Panel2454.Click, Panel2455.Click, Panel2456.Click, Panel2457.Click, Panel2458.Click, Panel2459.Click, Panel2460.Click,
        Panel2461.Click, Panel2462.Click, Panel2463.Click, Panel2464.Click, Panel2465.Click, Panel2466.Click, Panel2467.Click, Panel2468.Click, Panel2469.Click, Panel2470.Click,
        Panel2471.Click, Panel2472.Click, Panel2473.Click, Panel2474.Click, Panel2475.Click, Panel2476.Click, Panel2477.Click, Panel2478.Click, Panel2479.Click, Panel2480.Click,
        Panel2481.Click, Panel2482.Click, Panel2483.Click, Panel2484.Click, Panel2485.Click, Panel2486.Click, Panel2487.Click, Panel2488.Click, Panel2489.Click, Panel2490.Click,
        Panel2491.Click, Panel2492.Click, Panel2493.Click, Panel2494.Click, Panel2495.Click, Panel2496.Click, Panel2497.Click, Panel2498.Click, Panel2499.Click, Panel2500.Click,
        Panel2501.Click, Panel2502.Click, Panel2503.Click, Panel2504.Click, Panel2505.Click, Panel2506.Click, Panel2507.Click, Panel2508.Click, Panel2509.Click, Panel2510.Click,
        Panel2511.Click, Panel2512.Click, Panel2513.Click, Panel2514.Click, Panel2515.Click, Panel2516.Click, Panel2517.Click, Panel2518.Click, Panel2519.Click, Panel2520.Click,
        Panel2521.Click, Panel2522.Click, Panel2523.Click, Panel2524.Click, Panel2525.Click, Panel2526.Click, Panel2527.Click, Panel2528.Click, Panel2529.Click, Panel2530.Click,
        Panel2531.Click, Panel2532.Click, Panel2533.Click, Panel2534.Click, Panel2535.Click, Panel2536.Click, Panel2537.Click, Panel2538.Click, Panel2539.Click, Panel2540.Click,
        Panel2541.Click, Panel2542.Click, Panel2543.Click, Panel2544.Click, Panel2545.Click, Panel2546.Click, Panel2547.Click, Panel2548.Click, Panel2549.Click, Panel2550.Click,
        Panel2551.Click, Panel2552.Click, Panel2553.Click, Panel2554.Click, Panel2555.Click, Panel2556.Click, Panel2557.Click, Panel2558.Click, Panel2559.Click, Panel2560.Click,
        Panel2561.Click, Panel2562.Click, Panel2563.Click, Panel2564.Click, Panel2565.Click, Panel2566.Click, Panel2567.Click, Panel2568.Click, Panel2569.Click, Panel2570.Click,
        Panel2571.Click, Panel2572.Click, Panel2573.Click, Panel2574.Click, Panel2575.Click, Panel2576.Click, Panel2577.Click, Panel2578.Click, Panel2579.Click, Panel2580.Click,
        Panel2581.Click, Panel2582.Click, Panel2583.Click, Panel2584.Click, Panel2585.Click, Panel2586.Click, Panel2587.Click, Panel2588.Click, Panel2589.Click, Panel2590.Click,
        Panel2591.Click, Panel2592.Click, Panel2593.Click, Panel2594.Click, Panel2595.Click, Panel2596.Click, Panel2597.Click, Panel2598.Click, Panel2599.Click, Panel2600.Click,
        Panel2601.Click, Panel2602.Click, Panel2603.Click, Panel2604.Click, Panel2605.Click, Panel2606.Click, Panel2607.Click, Panel2608.Click, Panel2609.Click, Panel2610.Click,
        Panel2611.Click, Panel2612.Click, Panel2613.Click, Panel2614.Click, Panel2615.Click, Panel2616.Click, Panel2617.Click, Panel2618.Click, Panel2619.Click, Panel2620.Click,
        Panel2621.Click, Panel2622.Click, Panel2623.Click, Panel2624.Click, Panel2625.Click, Panel2626.Click, Panel2627.Click, Panel2628.Click, Panel2629.Click, Panel2630.Click,
        Panel2631.Click, Panel2632.Click, Panel2633.Click, Panel2634.Click, Panel2635.Click, Panel2636.Click, Panel2637.Click, Panel2638.Click, Panel2639.Click, Panel2640.Click,
        Panel2641.Click, Panel2642.Click, Panel2643.Click, Panel2644.Click, Panel2645.Click, Panel2646.Click, Panel2647.Click, Panel2648.Click, Panel2649.Click, Panel2650.Click,
        Panel2651.Click, Panel2652.Click, Panel2653.Click, Panel2654.Click, Panel2655.Click, Panel2656.Click, Panel2657.Click, Panel2658.Click, Panel2659.Click, Panel2660.Click,
        Panel2661.Click, Panel2662.Click, Panel2663.Click, Panel2664.Click, Panel2665.Click, Panel2666.Click, Panel2667.Click, Panel2668.Click, Panel2669.Click, Panel2670.Click,
        Panel2671.Click, Panel2672.Click, Panel2673.Click, Panel2674.Click, Panel2675.Click, Panel2676.Click, Panel2677.Click, Panel2678.Click, Panel2679.Click, Panel2680.Click,
        Panel2681.Click, Panel2682.Click, Panel2683.Click, Panel2684.Click, Panel2685.Click, Panel2686.Click, Panel2687.Click, Panel2688.Click, Panel2689.Click, Panel2690.Click,
        Panel2691.Click, Panel2692.Click, Panel2693.Click, Panel2694.Click, Panel2695.Click, Panel2696.Click, Panel2697.Click, Panel2698.Click, Panel2699.Click, Panel2700.Click,
        Panel2701.Click, Panel2702.Click, Panel2703.Click, Panel2704.Click, Panel2705.Click, Panel2706.Click, Panel2707.Click, Panel2708.Click, Panel2709.Click, Panel2710.Click,
        Panel2711.Click, Panel2712.Click, Panel2713.Click, Panel2714.Click, Panel2715.Click, Panel2716.Click, Panel2717.Click, Panel2718.Click, Panel2719.Click, Panel2720.Click,
        Panel2721.Click, Panel2722.Click, Panel2723.Click, Panel2724.Click, Panel2725.Click, Panel2726.Click, Panel2727.Click, Panel2728.Click, Panel2729.Click, Panel2730.Click,
        Panel2731.Click, Panel2732.Click, Panel2733.Click, Panel2734.Click, Panel2735.Click, Panel2736.Click, Panel2737.Click, Panel2738.Click, Panel2739.Click, Panel2740.Click,
        Panel2741.Click, Panel2742.Click, Panel2743.Click, Panel2744.Click, Panel2745.Click, Panel2746.Click, Panel2747.Click, Panel2748.Click, Panel2749.Click, Panel2750.Click,
        Panel2751.Click, Panel2752.Click, Panel2753.Click, Panel2754.Click, Panel2755.Click, Panel2756.Click, Panel2757.Click, Panel2758.Click, Panel2759.Click, Panel2760.Click,
        Panel2761.Click, Panel2762.Click, Panel2763.Click, Panel2764.Click, Panel2765.Click, Panel2766.Click, Panel2767.Click, Panel2768.Click, Panel2769.Click, Panel2770.Click,
        Panel2771.Click, Panel2772.Click, Panel2773.Click, Panel2774.Click, Panel2775.Click, Panel2776.Click, Panel2777.Click, Panel2778.Click, Panel2779.Click, Panel2780.Click,
        Panel2781.Click, Panel2782.Click, Panel2783.Click, Panel2784.Click, Panel2785.Click, Panel2786.Click, Panel2787.Click, Panel2788.Click, Panel2789.Click, Panel2790.Click,
        Panel2791.Click, Panel2792.Click, Panel2793.Click, Panel2794.Click, Panel2795.Click, Panel2796.Click, Panel2797.Click, Panel2798.Click, Panel2799.Click, Panel2800.Click,
        Panel2801.Click, Panel2802.Click, Panel2803.Click, Panel2804.Click, Panel2805.Click, Panel2806.Click, Panel2807.Click, Panel2808.Click, Panel2809.Click, Panel2810.Click,
        Panel2811.Click, Panel2812.Click, Panel2813.Click, Panel2814.Click, Panel2815.Click, Panel2816.Click, Panel2817.Click, Panel2818.Click, Panel2819.Click, Panel2820.Click,
        Panel2821.Click, Panel2822.Click, Panel2823.Click, Panel2824.Click, Panel2825.Click, Panel2826.Click, Panel2827.Click, Panel2828.Click, Panel2829.Click, Panel2830.Click,
        Panel2831.Click, Panel2832.Click, Panel2833.Click, Panel2834.Click, Panel2835.Click, Panel2836.Click, Panel2837.Click, Panel2838.Click, Panel2839.Click, Panel2840.Click,
        Panel2841.Click, Panel2842.Click, Panel2843.Click, Panel2844.Click, Panel2845.Click, Panel2846.Click, Panel2847.Click, Panel2848.Click, Panel2849.Click, Panel2850.Click,
        Panel2851.Click, Panel2852.Click, Panel2853.Click, Panel2854.Click, Panel2855.Click, Panel2856.Click, Panel2857.Click, Panel2858.Click, Panel2859.Click, Panel2860.Click,
        Panel2861.Click, Panel2862.Click, Panel2863.Click, Panel2864.Click, Panel2865.Click, Panel2866.Click, Panel2867.Click, Panel2868.Click, Panel2869.Click, Panel2870.Click,
        Panel2871.Click, Panel2872.Click, Panel2873.Click, Panel2874.Click, Panel2875.Click, Panel2876.Click, Panel2877.Click, Panel2878.Click, Panel2879.Click, Panel2880.Click,
        Panel2881.Click, Panel2882.Click, Panel2883.Click, Panel2884.Click, Panel2885.Click, Panel2886.Click, Panel2887.Click, Panel2888.Click, Panel2889.Click, Panel2890.Click,
        Panel2891.Click, Panel2892.Click, Panel2893.Click, Panel2894.Click, Panel2895.Click, Panel2896.Click, Panel2897.Click, Panel2898.Click, Panel2899.Click, Panel2900.Click
        ' The cast holds only because every event source in the Handles list is a Panel; adding a
        ' control of another type to the list would make CType throw InvalidCastException on its
        ' first click.
        Dim PanelSender As Panel = CType(sender, Panel)
        ' After the Colour Picker, the click takes this cell's colour into the slot instead.
        If pickslot IsNot Nothing Then
            ' The slot copies the colour of the clicked cell, and the cell keeps its own colour,
            ' so picking never changes the drawing. Example: with pickslot set to CuC3, clicking a
            ' red cell makes CuC3 red and leaves the cell red.
            pickslot.BackColor = PanelSender.BackColor
            ' The setting is looked up by the slot control's Name. Slot CuC3 therefore writes
            ' My.Settings("CuC3"), the same setting Form1_Load reads back into CuC3 on the next
            ' start. A slot whose Name has no setting of the same name makes this indexer throw,
            ' and pickslot then stays set because the next line is never reached.
            My.Settings(pickslot.Name) = PanelSender.BackColor
            ' Clearing pickslot ends pick mode after exactly one pick. Without it, every later
            ' click would keep copying into the same slot instead of painting.
            pickslot = Nothing
            ' The cursor is set back to Cursors.Hand only on the picking path; an ordinary
            ' painting click leaves the cursor as it is.
            GridCursor(Cursors.Hand)
            ' Return skips the painting line at the end, so the cell used for the pick is not also
            ' recoloured with colour.
            Return
        End If
        ' colour is the current painting colour; Form1_Load and the slot-reset menu items keep it
        ' in step with Primary_Colour.BackColor.
        PanelSender.BackColor = colour
    End Sub

    ''' <summary>
    ''' Hover painting for the same 2900 cells. MouseEnter fires once each time the pointer crosses
    ''' into a cell, so moving around inside one cell paints it only once. Pressing Shift while
    ''' already over a cell does nothing until the pointer leaves that cell and comes back in.
    ''' </summary>
    Private Sub Panel_MouseEnter(sender As Object, e As EventArgs) Handles Panel1.MouseEnter, Panel2.MouseEnter, Panel3.MouseEnter, Panel4.MouseEnter, Panel5.MouseEnter, Panel6.MouseEnter, Panel7.MouseEnter, Panel8.MouseEnter, Panel9.MouseEnter, Panel10.MouseEnter,
        Panel11.MouseEnter, Panel12.MouseEnter, Panel13.MouseEnter, Panel14.MouseEnter, Panel15.MouseEnter, Panel16.MouseEnter, Panel17.MouseEnter, Panel18.MouseEnter, Panel19.MouseEnter, Panel20.MouseEnter,
        Panel21.MouseEnter, Panel22.MouseEnter, Panel23.MouseEnter, Panel24.MouseEnter, Panel25.MouseEnter, Panel26.MouseEnter, Panel27.MouseEnter, Panel28.MouseEnter, Panel29.MouseEnter, Panel30.MouseEnter,
        Panel31.MouseEnter, Panel32.MouseEnter, Panel33.MouseEnter, Panel34.MouseEnter, Panel35.MouseEnter, Panel36.MouseEnter, Panel37.MouseEnter, Panel38.MouseEnter, Panel39.MouseEnter, Panel40.MouseEnter,
        Panel41.MouseEnter, Panel42.MouseEnter, Panel43.MouseEnter, Panel44.MouseEnter, Panel45.MouseEnter, Panel46.MouseEnter, Panel47.MouseEnter, Panel48.MouseEnter, Panel49.MouseEnter, Panel50.MouseEnter,
        Panel51.MouseEnter, Panel52.MouseEnter, Panel53.MouseEnter, Panel54.MouseEnter, Panel55.MouseEnter, Panel56.MouseEnter, Panel57.MouseEnter, Panel58.MouseEnter, Panel59.MouseEnter, Panel60.MouseEnter,
        Panel61.MouseEnter, Panel62.MouseEnter, Panel63.MouseEnter, Panel64.MouseEnter, Panel65.MouseEnter, Panel66.MouseEnter, Panel67.MouseEnter, Panel68.MouseEnter, Panel69.MouseEnter, Panel70.MouseEnter,
        Panel71.MouseEnter, Panel72.MouseEnter, Panel73.MouseEnter, Panel74.MouseEnter, Panel75.MouseEnter, Panel76.MouseEnter, Panel77.MouseEnter, Panel78.MouseEnter, Panel79.MouseEnter, Panel80.MouseEnter,
        Panel81.MouseEnter, Panel82.MouseEnter, Panel83.MouseEnter, Panel84.MouseEnter, Panel85.MouseEnter, Panel86.MouseEnter, Panel87.MouseEnter, Panel88.MouseEnter, Panel89.MouseEnter, Panel90.MouseEnter,
        Panel91.MouseEnter, Panel92.MouseEnter, Panel93.MouseEnter, Panel94.MouseEnter, Panel95.MouseEnter, Panel96.MouseEnter, Panel97.MouseEnter, Panel98.MouseEnter, Panel99.MouseEnter, Panel100.MouseEnter,
        Panel101.MouseEnter, Panel102.MouseEnter, Panel103.MouseEnter, Panel104.MouseEnter, Panel105.MouseEnter, Panel106.MouseEnter, Panel107.MouseEnter, Panel108.MouseEnter, Panel109.MouseEnter, Panel110.MouseEnter,
        Panel111.MouseEnter, Panel112.MouseEnter, Panel113.MouseEnter, Panel114.MouseEnter, Panel115.MouseEnter, Panel116.MouseEnter, Panel117.MouseEnter, Panel118.MouseEnter, Panel119.MouseEnter, Panel120.MouseEnter,
        Panel121.MouseEnter, Panel122.MouseEnter, Panel123.MouseEnter, Panel124.MouseEnter, Panel125.MouseEnter, Panel126.MouseEnter, Panel127.MouseEnter, Panel128.MouseEnter, Panel129.MouseEnter, Panel130.MouseEnter,
        Panel131.MouseEnter, Panel132.MouseEnter, Panel133.MouseEnter, Panel134.MouseEnter, Panel135.MouseEnter, Panel136.MouseEnter, Panel137.MouseEnter, Panel138.MouseEnter, Panel139.MouseEnter, Panel140.MouseEnter,
        Panel141.MouseEnter, Panel142.MouseEnter, Panel143.MouseEnter, Panel144.MouseEnter, Panel145.MouseEnter, Panel146.MouseEnter, Panel147.MouseEnter, Panel148.MouseEnter, Panel149.MouseEnter, Panel150.MouseEnter,
        Panel151.MouseEnter, Panel152.MouseEnter, Panel153.MouseEnter, Panel154.MouseEnter, Panel155.MouseEnter, Panel156.MouseEnter, Panel157.MouseEnter, Panel158.MouseEnter, Panel159.MouseEnter, Panel160.MouseEnter,
        Panel161.MouseEnter, Panel162.MouseEnter, Panel163.MouseEnter, Panel164.MouseEnter, Panel165.MouseEnter, Panel166.MouseEnter, Panel167.MouseEnter, Panel168.MouseEnter, Panel169.MouseEnter, Panel170.MouseEnter,
        Panel171.MouseEnter, Panel172.MouseEnter, Panel173.MouseEnter, Panel174.MouseEnter, Panel175.MouseEnter, Panel176.MouseEnter, Panel177.MouseEnter, Panel178.MouseEnter, Panel179.MouseEnter, Panel180.MouseEnter,
        Panel181.MouseEnter, Panel182.MouseEnter, Panel183.MouseEnter, Panel184.MouseEnter, Panel185.MouseEnter, Panel186.MouseEnter, Panel187.MouseEnter, Panel188.MouseEnter, Panel189.MouseEnter, Panel190.MouseEnter,
        Panel191.MouseEnter, Panel192.MouseEnter, Panel193.MouseEnter, Panel194.MouseEnter, Panel195.MouseEnter, Panel196.MouseEnter, Panel197.MouseEnter, Panel198.MouseEnter, Panel199.MouseEnter, Panel200.MouseEnter,
        Panel201.MouseEnter, Panel202.MouseEnter, Panel203.MouseEnter, Panel204.MouseEnter, Panel205.MouseEnter, Panel206.MouseEnter, Panel207.MouseEnter, Panel208.MouseEnter, Panel209.MouseEnter, Panel210.MouseEnter,
        Panel211.MouseEnter, Panel212.MouseEnter, Panel213.MouseEnter, Panel214.MouseEnter, Panel215.MouseEnter, Panel216.MouseEnter, Panel217.MouseEnter, Panel218.MouseEnter, Panel219.MouseEnter, Panel220.MouseEnter,
        Panel221.MouseEnter, Panel222.MouseEnter, Panel223.MouseEnter, Panel224.MouseEnter, Panel225.MouseEnter, Panel226.MouseEnter, Panel227.MouseEnter, Panel228.MouseEnter, Panel229.MouseEnter, Panel230.MouseEnter,
        Panel231.MouseEnter, Panel232.MouseEnter, Panel233.MouseEnter, Panel234.MouseEnter, Panel235.MouseEnter, Panel236.MouseEnter, Panel237.MouseEnter, Panel238.MouseEnter, Panel239.MouseEnter, Panel240.MouseEnter,
        Panel241.MouseEnter, Panel242.MouseEnter, Panel243.MouseEnter, Panel244.MouseEnter, Panel245.MouseEnter, Panel246.MouseEnter, Panel247.MouseEnter, Panel248.MouseEnter, Panel249.MouseEnter, Panel250.MouseEnter,
        Panel251.MouseEnter, Panel252.MouseEnter, Panel253.MouseEnter, Panel254.MouseEnter, Panel255.MouseEnter, Panel256.MouseEnter, Panel257.MouseEnter, Panel258.MouseEnter, Panel259.MouseEnter, Panel260.MouseEnter,
        Panel261.MouseEnter, Panel262.MouseEnter, Panel263.MouseEnter, Panel264.MouseEnter, Panel265.MouseEnter, Panel266.MouseEnter, Panel267.MouseEnter, Panel268.MouseEnter, Panel269.MouseEnter, Panel270.MouseEnter,
        Panel271.MouseEnter, Panel272.MouseEnter, Panel273.MouseEnter, Panel274.MouseEnter, Panel275.MouseEnter, Panel276.MouseEnter, Panel277.MouseEnter, Panel278.MouseEnter, Panel279.MouseEnter, Panel280.MouseEnter,
        Panel281.MouseEnter, Panel282.MouseEnter, Panel283.MouseEnter, Panel284.MouseEnter, Panel285.MouseEnter, Panel286.MouseEnter, Panel287.MouseEnter, Panel288.MouseEnter, Panel289.MouseEnter, Panel290.MouseEnter,
        Panel291.MouseEnter, Panel292.MouseEnter, Panel293.MouseEnter, Panel294.MouseEnter, Panel295.MouseEnter, Panel296.MouseEnter, Panel297.MouseEnter, Panel298.MouseEnter, Panel299.MouseEnter, Panel300.MouseEnter,
        Panel301.MouseEnter, Panel302.MouseEnter, Panel303.MouseEnter, Panel304.MouseEnter, Panel305.MouseEnter, Panel306.MouseEnter, Panel307.MouseEnter, Panel308.MouseEnter, Panel309.MouseEnter, Panel310.MouseEnter,
        Panel311.MouseEnter, Panel312.MouseEnter, Panel313.MouseEnter, Panel314.MouseEnter, Panel315.MouseEnter, Panel316.MouseEnter, Panel317.MouseEnter, Panel318.MouseEnter, Panel319.MouseEnter, Panel320.MouseEnter,
        Panel321.MouseEnter, Panel322.MouseEnter, Panel323.MouseEnter, Panel324.MouseEnter, Panel325.MouseEnter, Panel326.MouseEnter, Panel327.MouseEnter, Panel328.MouseEnter, Panel329.MouseEnter, Panel330.MouseEnter,
        Panel331.MouseEnter, Panel332.MouseEnter, Panel333.MouseEnter, Panel334.MouseEnter, Panel335.MouseEnter, Panel336.MouseEnter, Panel337.MouseEnter, Panel338.MouseEnter, Panel339.MouseEnter, Panel340.MouseEnter,
        Panel341.MouseEnter, Panel342.MouseEnter, Panel343.MouseEnter, Panel344.MouseEnter, Panel345.MouseEnter, Panel346.MouseEnter, Panel347.MouseEnter, Panel348.MouseEnter, Panel349.MouseEnter, Panel350.MouseEnter,
        Panel351.MouseEnter, Panel352.MouseEnter, Panel353.MouseEnter, Panel354.MouseEnter, Panel355.MouseEnter, Panel356.MouseEnter, Panel357.MouseEnter, Panel358.MouseEnter, Panel359.MouseEnter, Panel360.MouseEnter,
        Panel361.MouseEnter, Panel362.MouseEnter, Panel363.MouseEnter, Panel364.MouseEnter, Panel365.MouseEnter, Panel366.MouseEnter, Panel367.MouseEnter, Panel368.MouseEnter, Panel369.MouseEnter, Panel370.MouseEnter,
        Panel371.MouseEnter, Panel372.MouseEnter, Panel373.MouseEnter, Panel374.MouseEnter, Panel375.MouseEnter, Panel376.MouseEnter, Panel377.MouseEnter, Panel378.MouseEnter, Panel379.MouseEnter, Panel380.MouseEnter,
        Panel381.MouseEnter, Panel382.MouseEnter, Panel383.MouseEnter, Panel384.MouseEnter, Panel385.MouseEnter, Panel386.MouseEnter, Panel387.MouseEnter, Panel388.MouseEnter, Panel389.MouseEnter, Panel390.MouseEnter,
        Panel391.MouseEnter, Panel392.MouseEnter, Panel393.MouseEnter, Panel394.MouseEnter, Panel395.MouseEnter, Panel396.MouseEnter, Panel397.MouseEnter, Panel398.MouseEnter, Panel399.MouseEnter, Panel400.MouseEnter,
        Panel401.MouseEnter, Panel402.MouseEnter, Panel403.MouseEnter, Panel404.MouseEnter, Panel405.MouseEnter, Panel406.MouseEnter, Panel407.MouseEnter, Panel408.MouseEnter, Panel409.MouseEnter, Panel410.MouseEnter,
        Panel411.MouseEnter, Panel412.MouseEnter, Panel413.MouseEnter, Panel414.MouseEnter, Panel415.MouseEnter, Panel416.MouseEnter, Panel417.MouseEnter, Panel418.MouseEnter, Panel419.MouseEnter, Panel420.MouseEnter,
        Panel421.MouseEnter, Panel422.MouseEnter, Panel423.MouseEnter, Panel424.MouseEnter, Panel425.MouseEnter, Panel426.MouseEnter, Panel427.MouseEnter, Panel428.MouseEnter, Panel429.MouseEnter, Panel430.MouseEnter,
        Panel431.MouseEnter, Panel432.MouseEnter, Panel433.MouseEnter, Panel434.MouseEnter, Panel435.MouseEnter, Panel436.MouseEnter, Panel437.MouseEnter, Panel438.MouseEnter, Panel439.MouseEnter, Panel440.MouseEnter,
        Panel441.MouseEnter, Panel442.MouseEnter, Panel443.MouseEnter, Panel444.MouseEnter, Panel445.MouseEnter, Panel446.MouseEnter, Panel447.MouseEnter, Panel448.MouseEnter, Panel449.MouseEnter, Panel450.MouseEnter,
        Panel451.MouseEnter, Panel452.MouseEnter, Panel453.MouseEnter, Panel454.MouseEnter, Panel455.MouseEnter, Panel456.MouseEnter, Panel457.MouseEnter, Panel458.MouseEnter, Panel459.MouseEnter, Panel460.MouseEnter,
        Panel461.MouseEnter, Panel462.MouseEnter, Panel463.MouseEnter, Panel464.MouseEnter, Panel465.MouseEnter, Panel466.MouseEnter, Panel467.MouseEnter, Panel468.MouseEnter, Panel469.MouseEnter, Panel470.MouseEnter,
        Panel471.MouseEnter, Panel472.MouseEnter, Panel473.MouseEnter, Panel474.MouseEnter, Panel475.MouseEnter, Panel476.MouseEnter, Panel477.MouseEnter, Panel478.MouseEnter, Panel479.MouseEnter, Panel480.MouseEnter,
        Panel481.MouseEnter, Panel482.MouseEnter, Panel483.MouseEnter, Panel484.MouseEnter, Panel485.MouseEnter, Panel486.MouseEnter, Panel487.MouseEnter, Panel488.MouseEnter, Panel489.MouseEnter, Panel490.MouseEnter,
        Panel491.MouseEnter, Panel492.MouseEnter, Panel493.MouseEnter, Panel494.MouseEnter, Panel495.MouseEnter, Panel496.MouseEnter, Panel497.MouseEnter, Panel498.MouseEnter, Panel499.MouseEnter, Panel500.MouseEnter,
        Panel501.MouseEnter, Panel502.MouseEnter, Panel503.MouseEnter, Panel504.MouseEnter, Panel505.MouseEnter, Panel506.MouseEnter, Panel507.MouseEnter, Panel508.MouseEnter, Panel509.MouseEnter, Panel510.MouseEnter,
        Panel511.MouseEnter, Panel512.MouseEnter, Panel513.MouseEnter, Panel514.MouseEnter, Panel515.MouseEnter, Panel516.MouseEnter, Panel517.MouseEnter, Panel518.MouseEnter, Panel519.MouseEnter, Panel520.MouseEnter,
        Panel521.MouseEnter, Panel522.MouseEnter, Panel523.MouseEnter, Panel524.MouseEnter, Panel525.MouseEnter, Panel526.MouseEnter, Panel527.MouseEnter, Panel528.MouseEnter, Panel529.MouseEnter, Panel530.MouseEnter,
        Panel531.MouseEnter, Panel532.MouseEnter, Panel533.MouseEnter, Panel534.MouseEnter, Panel535.MouseEnter, Panel536.MouseEnter, Panel537.MouseEnter, Panel538.MouseEnter, Panel539.MouseEnter, Panel540.MouseEnter,
        Panel541.MouseEnter, Panel542.MouseEnter, Panel543.MouseEnter, Panel544.MouseEnter, Panel545.MouseEnter, Panel546.MouseEnter, Panel547.MouseEnter, Panel548.MouseEnter, Panel549.MouseEnter, Panel550.MouseEnter,
        Panel551.MouseEnter, Panel552.MouseEnter, Panel553.MouseEnter, Panel554.MouseEnter, Panel555.MouseEnter, Panel556.MouseEnter, Panel557.MouseEnter, Panel558.MouseEnter, Panel559.MouseEnter, Panel560.MouseEnter,
        Panel561.MouseEnter, Panel562.MouseEnter, Panel563.MouseEnter, Panel564.MouseEnter, Panel565.MouseEnter, Panel566.MouseEnter, Panel567.MouseEnter, Panel568.MouseEnter, Panel569.MouseEnter, Panel570.MouseEnter,
        Panel571.MouseEnter, Panel572.MouseEnter, Panel573.MouseEnter, Panel574.MouseEnter, Panel575.MouseEnter, Panel576.MouseEnter, Panel577.MouseEnter, Panel578.MouseEnter, Panel579.MouseEnter, Panel580.MouseEnter,
        Panel581.MouseEnter, Panel582.MouseEnter, Panel583.MouseEnter, Panel584.MouseEnter, Panel585.MouseEnter, Panel586.MouseEnter, Panel587.MouseEnter, Panel588.MouseEnter, Panel589.MouseEnter, Panel590.MouseEnter,
        Panel591.MouseEnter, Panel592.MouseEnter, Panel593.MouseEnter, Panel594.MouseEnter, Panel595.MouseEnter, Panel596.MouseEnter, Panel597.MouseEnter, Panel598.MouseEnter, Panel599.MouseEnter, Panel600.MouseEnter,
        Panel601.MouseEnter, Panel602.MouseEnter, Panel603.MouseEnter, Panel604.MouseEnter, Panel605.MouseEnter, Panel606.MouseEnter, Panel607.MouseEnter, Panel608.MouseEnter, Panel609.MouseEnter, Panel610.MouseEnter,
        Panel611.MouseEnter, Panel612.MouseEnter, Panel613.MouseEnter, Panel614.MouseEnter, Panel615.MouseEnter, Panel616.MouseEnter, Panel617.MouseEnter, Panel618.MouseEnter, Panel619.MouseEnter, Panel620.MouseEnter,
        Panel621.MouseEnter, Panel622.MouseEnter, Panel623.MouseEnter, Panel624.MouseEnter, Panel625.MouseEnter, Panel626.MouseEnter, Panel627.MouseEnter, Panel628.MouseEnter, Panel629.MouseEnter, Panel630.MouseEnter,
        Panel631.MouseEnter, Panel632.MouseEnter, Panel633.MouseEnter, Panel634.MouseEnter, Panel635.MouseEnter, Panel636.MouseEnter, Panel637.MouseEnter, Panel638.MouseEnter, Panel639.MouseEnter, Panel640.MouseEnter,
        Panel641.MouseEnter, Panel642.MouseEnter, Panel643.MouseEnter, Panel644.MouseEnter, Panel645.MouseEnter, Panel646.MouseEnter, Panel647.MouseEnter, Panel648.MouseEnter, Panel649.MouseEnter, Panel650.MouseEnter,
        Panel651.MouseEnter, Panel652.MouseEnter, Panel653.MouseEnter, Panel654.MouseEnter, Panel655.MouseEnter, Panel656.MouseEnter, Panel657.MouseEnter, Panel658.MouseEnter, Panel659.MouseEnter, Panel660.MouseEnter,
        Panel661.MouseEnter, Panel662.MouseEnter, Panel663.MouseEnter, Panel664.MouseEnter, Panel665.MouseEnter, Panel666.MouseEnter, Panel667.MouseEnter, Panel668.MouseEnter, Panel669.MouseEnter, Panel670.MouseEnter,
        Panel671.MouseEnter, Panel672.MouseEnter, Panel673.MouseEnter, Panel674.MouseEnter, Panel675.MouseEnter, Panel676.MouseEnter, Panel677.MouseEnter, Panel678.MouseEnter, Panel679.MouseEnter, Panel680.MouseEnter,
        Panel681.MouseEnter, Panel682.MouseEnter, Panel683.MouseEnter, Panel684.MouseEnter, Panel685.MouseEnter, Panel686.MouseEnter, Panel687.MouseEnter, Panel688.MouseEnter, Panel689.MouseEnter, Panel690.MouseEnter,
        Panel691.MouseEnter, Panel692.MouseEnter, Panel693.MouseEnter, Panel694.MouseEnter, Panel695.MouseEnter, Panel696.MouseEnter, Panel697.MouseEnter, Panel698.MouseEnter, Panel699.MouseEnter, Panel700.MouseEnter,
        Panel701.MouseEnter, Panel702.MouseEnter, Panel703.MouseEnter, Panel704.MouseEnter, Panel705.MouseEnter, Panel706.MouseEnter, Panel707.MouseEnter, Panel708.MouseEnter, Panel709.MouseEnter, Panel710.MouseEnter,
        Panel711.MouseEnter, Panel712.MouseEnter, Panel713.MouseEnter, Panel714.MouseEnter, Panel715.MouseEnter, Panel716.MouseEnter, Panel717.MouseEnter, Panel718.MouseEnter, Panel719.MouseEnter, Panel720.MouseEnter,
        Panel721.MouseEnter, Panel722.MouseEnter, Panel723.MouseEnter, Panel724.MouseEnter, Panel725.MouseEnter, Panel726.MouseEnter, Panel727.MouseEnter, Panel728.MouseEnter, Panel729.MouseEnter, Panel730.MouseEnter,
        Panel731.MouseEnter, Panel732.MouseEnter, Panel733.MouseEnter, Panel734.MouseEnter, Panel735.MouseEnter, Panel736.MouseEnter, Panel737.MouseEnter, Panel738.MouseEnter, Panel739.MouseEnter, Panel740.MouseEnter,
        Panel741.MouseEnter, Panel742.MouseEnter, Panel743.MouseEnter, Panel744.MouseEnter, Panel745.MouseEnter, Panel746.MouseEnter, Panel747.MouseEnter, Panel748.MouseEnter, Panel749.MouseEnter, Panel750.MouseEnter,
        Panel751.MouseEnter, Panel752.MouseEnter, Panel753.MouseEnter, Panel754.MouseEnter, Panel755.MouseEnter, Panel756.MouseEnter, Panel757.MouseEnter, Panel758.MouseEnter, Panel759.MouseEnter, Panel760.MouseEnter,
        Panel761.MouseEnter, Panel762.MouseEnter, Panel763.MouseEnter, Panel764.MouseEnter, Panel765.MouseEnter, Panel766.MouseEnter, Panel767.MouseEnter, Panel768.MouseEnter, Panel769.MouseEnter, Panel770.MouseEnter,
        Panel771.MouseEnter, Panel772.MouseEnter, Panel773.MouseEnter, Panel774.MouseEnter, Panel775.MouseEnter, Panel776.MouseEnter, Panel777.MouseEnter, Panel778.MouseEnter, Panel779.MouseEnter, Panel780.MouseEnter,
        Panel781.MouseEnter, Panel782.MouseEnter, Panel783.MouseEnter, Panel784.MouseEnter, Panel785.MouseEnter, Panel786.MouseEnter, Panel787.MouseEnter, Panel788.MouseEnter, Panel789.MouseEnter, Panel790.MouseEnter,
        Panel791.MouseEnter, Panel792.MouseEnter, Panel793.MouseEnter, Panel794.MouseEnter, Panel795.MouseEnter, Panel796.MouseEnter, Panel797.MouseEnter, Panel798.MouseEnter, Panel799.MouseEnter, Panel800.MouseEnter,
        Panel801.MouseEnter, Panel802.MouseEnter, Panel803.MouseEnter, Panel804.MouseEnter, Panel805.MouseEnter, Panel806.MouseEnter, Panel807.MouseEnter, Panel808.MouseEnter, Panel809.MouseEnter, Panel810.MouseEnter,
        Panel811.MouseEnter, Panel812.MouseEnter, Panel813.MouseEnter, Panel814.MouseEnter, Panel815.MouseEnter, Panel816.MouseEnter, Panel817.MouseEnter, Panel818.MouseEnter, Panel819.MouseEnter, Panel820.MouseEnter,
        Panel821.MouseEnter, Panel822.MouseEnter, Panel823.MouseEnter, Panel824.MouseEnter, Panel825.MouseEnter, Panel826.MouseEnter, Panel827.MouseEnter, Panel828.MouseEnter, Panel829.MouseEnter, Panel830.MouseEnter,
        Panel831.MouseEnter, Panel832.MouseEnter, Panel833.MouseEnter, Panel834.MouseEnter, Panel835.MouseEnter, Panel836.MouseEnter, Panel837.MouseEnter, Panel838.MouseEnter, Panel839.MouseEnter, Panel840.MouseEnter,
        Panel841.MouseEnter, Panel842.MouseEnter, Panel843.MouseEnter, Panel844.MouseEnter, Panel845.MouseEnter, Panel846.MouseEnter, Panel847.MouseEnter, Panel848.MouseEnter, Panel849.MouseEnter, Panel850.MouseEnter,
        Panel851.MouseEnter, Panel852.MouseEnter, Panel853.MouseEnter, Panel854.MouseEnter, Panel855.MouseEnter, Panel856.MouseEnter, Panel857.MouseEnter, Panel858.MouseEnter, Panel859.MouseEnter, Panel860.MouseEnter,
        Panel861.MouseEnter, Panel862.MouseEnter, Panel863.MouseEnter, Panel864.MouseEnter, Panel865.MouseEnter, Panel866.MouseEnter, Panel867.MouseEnter, Panel868.MouseEnter, Panel869.MouseEnter, Panel870.MouseEnter,
        Panel871.MouseEnter, Panel872.MouseEnter, Panel873.MouseEnter, Panel874.MouseEnter, Panel875.MouseEnter, Panel876.MouseEnter, Panel877.MouseEnter, Panel878.MouseEnter, Panel879.MouseEnter, Panel880.MouseEnter,
        Panel881.MouseEnter, Panel882.MouseEnter, Panel883.MouseEnter, Panel884.MouseEnter, Panel885.MouseEnter, Panel886.MouseEnter, Panel887.MouseEnter, Panel888.MouseEnter, Panel889.MouseEnter, Panel890.MouseEnter,
        Panel891.MouseEnter, Panel892.MouseEnter, Panel893.MouseEnter, Panel894.MouseEnter, Panel895.MouseEnter, Panel896.MouseEnter, Panel897.MouseEnter, Panel898.MouseEnter, Panel899.MouseEnter, Panel900.MouseEnter,
        Panel901.MouseEnter, Panel902.MouseEnter, Panel903.MouseEnter, Panel904.MouseEnter, Panel905.MouseEnter, Panel906.MouseEnter, Panel907.MouseEnter, Panel908.MouseEnter, Panel909.MouseEnter, Panel910.MouseEnter,
        Panel911.MouseEnter, Panel912.MouseEnter, Panel913.MouseEnter, Panel914.MouseEnter, Panel915.MouseEnter, Panel916.MouseEnter, Panel917.MouseEnter, Panel918.MouseEnter, Panel919.MouseEnter, Panel920.MouseEnter,
        Panel921.MouseEnter, Panel922.MouseEnter, Panel923.MouseEnter, Panel924.MouseEnter, Panel925.MouseEnter, Panel926.MouseEnter, Panel927.MouseEnter, Panel928.MouseEnter, Panel929.MouseEnter, Panel930.MouseEnter,
        Panel931.MouseEnter, Panel932.MouseEnter, Panel933.MouseEnter, Panel934.MouseEnter, Panel935.MouseEnter, Panel936.MouseEnter, Panel937.MouseEnter, Panel938.MouseEnter, Panel939.MouseEnter, Panel940.MouseEnter,
        Panel941.MouseEnter, Panel942.MouseEnter, Panel943.MouseEnter, Panel944.MouseEnter, Panel945.MouseEnter, Panel946.MouseEnter, Panel947.MouseEnter, Panel948.MouseEnter, Panel949.MouseEnter, Panel950.MouseEnter,
        Panel951.MouseEnter, Panel952.MouseEnter, Panel953.MouseEnter, Panel954.MouseEnter, Panel955.MouseEnter, Panel956.MouseEnter, Panel957.MouseEnter, Panel958.MouseEnter, Panel959.MouseEnter, Panel960.MouseEnter,
        Panel961.MouseEnter, Panel962.MouseEnter, Panel963.MouseEnter, Panel964.MouseEnter, Panel965.MouseEnter, Panel966.MouseEnter, Panel967.MouseEnter, Panel968.MouseEnter, Panel969.MouseEnter, Panel970.MouseEnter,
        Panel971.MouseEnter, Panel972.MouseEnter, Panel973.MouseEnter, Panel974.MouseEnter, Panel975.MouseEnter, Panel976.MouseEnter, Panel977.MouseEnter, Panel978.MouseEnter, Panel979.MouseEnter, Panel980.MouseEnter,
        Panel981.MouseEnter, Panel982.MouseEnter, Panel983.MouseEnter, Panel984.MouseEnter, Panel985.MouseEnter, Panel986.MouseEnter, Panel987.MouseEnter, Panel988.MouseEnter, Panel989.MouseEnter, Panel990.MouseEnter,
        Panel991.MouseEnter, Panel992.MouseEnter, Panel993.MouseEnter, Panel994.MouseEnter, Panel995.MouseEnter, Panel996.MouseEnter, Panel997.MouseEnter, Panel998.MouseEnter, Panel999.MouseEnter, Panel1000.MouseEnter,
        Panel1001.MouseEnter, Panel1002.MouseEnter, Panel1003.MouseEnter, Panel1004.MouseEnter, Panel1005.MouseEnter, Panel1006.MouseEnter, Panel1007.MouseEnter, Panel1008.MouseEnter, Panel1009.MouseEnter, Panel1010.MouseEnter,
        Panel1011.MouseEnter, Panel1012.MouseEnter, Panel1013.MouseEnter, Panel1014.MouseEnter, Panel1015.MouseEnter, Panel1016.MouseEnter, Panel1017.MouseEnter, Panel1018.MouseEnter, Panel1019.MouseEnter, Panel1020.MouseEnter,
        Panel1021.MouseEnter, Panel1022.MouseEnter, Panel1023.MouseEnter, Panel1024.MouseEnter, Panel1025.MouseEnter, Panel1026.MouseEnter, Panel1027.MouseEnter, Panel1028.MouseEnter, Panel1029.MouseEnter, Panel1030.MouseEnter,
        Panel1031.MouseEnter, Panel1032.MouseEnter, Panel1033.MouseEnter, Panel1034.MouseEnter, Panel1035.MouseEnter, Panel1036.MouseEnter, Panel1037.MouseEnter, Panel1038.MouseEnter, Panel1039.MouseEnter, Panel1040.MouseEnter,
        Panel1041.MouseEnter, Panel1042.MouseEnter, Panel1043.MouseEnter, Panel1044.MouseEnter, Panel1045.MouseEnter, Panel1046.MouseEnter, Panel1047.MouseEnter, Panel1048.MouseEnter, Panel1049.MouseEnter, Panel1050.MouseEnter,
        Panel1051.MouseEnter, Panel1052.MouseEnter, Panel1053.MouseEnter, Panel1054.MouseEnter, Panel1055.MouseEnter, Panel1056.MouseEnter, Panel1057.MouseEnter, Panel1058.MouseEnter, Panel1059.MouseEnter, Panel1060.MouseEnter,
        Panel1061.MouseEnter, Panel1062.MouseEnter, Panel1063.MouseEnter, Panel1064.MouseEnter, Panel1065.MouseEnter, Panel1066.MouseEnter, Panel1067.MouseEnter, Panel1068.MouseEnter, Panel1069.MouseEnter, Panel1070.MouseEnter,
        Panel1071.MouseEnter, Panel1072.MouseEnter, Panel1073.MouseEnter, Panel1074.MouseEnter, Panel1075.MouseEnter, Panel1076.MouseEnter, Panel1077.MouseEnter, Panel1078.MouseEnter, Panel1079.MouseEnter, Panel1080.MouseEnter,
        Panel1081.MouseEnter, Panel1082.MouseEnter, Panel1083.MouseEnter, Panel1084.MouseEnter, Panel1085.MouseEnter, Panel1086.MouseEnter, Panel1087.MouseEnter, Panel1088.MouseEnter, Panel1089.MouseEnter, Panel1090.MouseEnter,
        Panel1091.MouseEnter, Panel1092.MouseEnter, Panel1093.MouseEnter, Panel1094.MouseEnter, Panel1095.MouseEnter, Panel1096.MouseEnter, Panel1097.MouseEnter, Panel1098.MouseEnter, Panel1099.MouseEnter, Panel1100.MouseEnter,
        Panel1101.MouseEnter, Panel1102.MouseEnter, Panel1103.MouseEnter, Panel1104.MouseEnter, Panel1105.MouseEnter, Panel1106.MouseEnter, Panel1107.MouseEnter, Panel1108.MouseEnter, Panel1109.MouseEnter, Panel1110.MouseEnter,
        Panel1111.MouseEnter, Panel1112.MouseEnter, Panel1113.MouseEnter, Panel1114.MouseEnter, Panel1115.MouseEnter, Panel1116.MouseEnter, Panel1117.MouseEnter, Panel1118.MouseEnter, Panel1119.MouseEnter, Panel1120.MouseEnter,
        Panel1121.MouseEnter, Panel1122.MouseEnter, Panel1123.MouseEnter, Panel1124.MouseEnter, Panel1125.MouseEnter, Panel1126.MouseEnter, Panel1127.MouseEnter, Panel1128.MouseEnter, Panel1129.MouseEnter, Panel1130.MouseEnter,
        Panel1131.MouseEnter, Panel1132.MouseEnter, Panel1133.MouseEnter, Panel1134.MouseEnter, Panel1135.MouseEnter, Panel1136.MouseEnter, Panel1137.MouseEnter, Panel1138.MouseEnter, Panel1139.MouseEnter, Panel1140.MouseEnter,
        Panel1141.MouseEnter, Panel1142.MouseEnter, Panel1143.MouseEnter, Panel1144.MouseEnter, Panel1145.MouseEnter, Panel1146.MouseEnter, Panel1147.MouseEnter, Panel1148.MouseEnter, Panel1149.MouseEnter, Panel1150.MouseEnter,
        Panel1151.MouseEnter, Panel1152.MouseEnter, Panel1153.MouseEnter, Panel1154.MouseEnter, Panel1155.MouseEnter, Panel1156.MouseEnter, Panel1157.MouseEnter, Panel1158.MouseEnter, Panel1159.MouseEnter, Panel1160.MouseEnter,
        Panel1161.MouseEnter, Panel1162.MouseEnter, Panel1163.MouseEnter, Panel1164.MouseEnter, Panel1165.MouseEnter, Panel1166.MouseEnter, Panel1167.MouseEnter, Panel1168.MouseEnter, Panel1169.MouseEnter, Panel1170.MouseEnter,
        Panel1171.MouseEnter, Panel1172.MouseEnter, Panel1173.MouseEnter, Panel1174.MouseEnter, Panel1175.MouseEnter, Panel1176.MouseEnter, Panel1177.MouseEnter, Panel1178.MouseEnter, Panel1179.MouseEnter, Panel1180.MouseEnter,
        Panel1181.MouseEnter, Panel1182.MouseEnter, Panel1183.MouseEnter, Panel1184.MouseEnter, Panel1185.MouseEnter, Panel1186.MouseEnter, Panel1187.MouseEnter, Panel1188.MouseEnter, Panel1189.MouseEnter, Panel1190.MouseEnter,
        Panel1191.MouseEnter, Panel1192.MouseEnter, Panel1193.MouseEnter, Panel1194.MouseEnter, Panel1195.MouseEnter, Panel1196.MouseEnter, Panel1197.MouseEnter, Panel1198.MouseEnter, Panel1199.MouseEnter, Panel1200.MouseEnter,
        Panel1201.MouseEnter, Panel1202.MouseEnter, Panel1203.MouseEnter, Panel1204.MouseEnter, Panel1205.MouseEnter, Panel1206.MouseEnter, Panel1207.MouseEnter, Panel1208.MouseEnter, Panel1209.MouseEnter, Panel1210.MouseEnter,
        Panel1211.MouseEnter, Panel1212.MouseEnter, Panel1213.MouseEnter, Panel1214.MouseEnter, Panel1215.MouseEnter, Panel1216.MouseEnter, Panel1217.MouseEnter, Panel1218.MouseEnter, Panel1219.MouseEnter, Panel1220.MouseEnter,
        Panel1221.MouseEnter, Panel1222.MouseEnter, Panel1223.MouseEnter, Panel1224.MouseEnter, Panel1225.MouseEnter, Panel1226.MouseEnter, Panel1227.MouseEnter, Panel1228.MouseEnter, Panel1229.MouseEnter, Panel1230.MouseEnter,
        Panel1231.MouseEnter, Panel1232.MouseEnter, Panel1233.MouseEnter, Panel1234.MouseEnter, Panel1235.MouseEnter, Panel1236.MouseEnter, Panel1237.MouseEnter, Panel1238.MouseEnter, Panel1239.MouseEnter, Panel1240.MouseEnter,
        Panel1241.MouseEnter, Panel1242.MouseEnter, Panel1243.MouseEnter, Panel1244.MouseEnter, Panel1245.MouseEnter, Panel1246.MouseEnter, Panel1247.MouseEnter, Panel1248.MouseEnter, Panel1249.MouseEnter, Panel1250.MouseEnter,
        Panel1251.MouseEnter, Panel1252.MouseEnter, Panel1253.MouseEnter, Panel1254.MouseEnter, Panel1255.MouseEnter, Panel1256.MouseEnter, Panel1257.MouseEnter, Panel1258.MouseEnter, Panel1259.MouseEnter, Panel1260.MouseEnter,
        Panel1261.MouseEnter, Panel1262.MouseEnter, Panel1263.MouseEnter, Panel1264.MouseEnter, Panel1265.MouseEnter, Panel1266.MouseEnter, Panel1267.MouseEnter, Panel1268.MouseEnter, Panel1269.MouseEnter, Panel1270.MouseEnter,
        Panel1271.MouseEnter, Panel1272.MouseEnter, Panel1273.MouseEnter, Panel1274.MouseEnter, Panel1275.MouseEnter, Panel1276.MouseEnter, Panel1277.MouseEnter, Panel1278.MouseEnter, Panel1279.MouseEnter, Panel1280.MouseEnter,
        Panel1281.MouseEnter, Panel1282.MouseEnter, Panel1283.MouseEnter, Panel1284.MouseEnter, Panel1285.MouseEnter, Panel1286.MouseEnter, Panel1287.MouseEnter, Panel1288.MouseEnter, Panel1289.MouseEnter, Panel1290.MouseEnter,
        Panel1291.MouseEnter, Panel1292.MouseEnter, Panel1293.MouseEnter, Panel1294.MouseEnter, Panel1295.MouseEnter, Panel1296.MouseEnter, Panel1297.MouseEnter, Panel1298.MouseEnter, Panel1299.MouseEnter, Panel1300.MouseEnter,
        Panel1301.MouseEnter, Panel1302.MouseEnter, Panel1303.MouseEnter, Panel1304.MouseEnter, Panel1305.MouseEnter, Panel1306.MouseEnter, Panel1307.MouseEnter, Panel1308.MouseEnter, Panel1309.MouseEnter, Panel1310.MouseEnter,
        Panel1311.MouseEnter, Panel1312.MouseEnter, Panel1313.MouseEnter, Panel1314.MouseEnter, Panel1315.MouseEnter, Panel1316.MouseEnter, Panel1317.MouseEnter, Panel1318.MouseEnter, Panel1319.MouseEnter, Panel1320.MouseEnter,
        Panel1321.MouseEnter, Panel1322.MouseEnter, Panel1323.MouseEnter, Panel1324.MouseEnter, Panel1325.MouseEnter, Panel1326.MouseEnter, Panel1327.MouseEnter, Panel1328.MouseEnter, Panel1329.MouseEnter, Panel1330.MouseEnter,
        Panel1331.MouseEnter, Panel1332.MouseEnter, Panel1333.MouseEnter, Panel1334.MouseEnter, Panel1335.MouseEnter, Panel1336.MouseEnter, Panel1337.MouseEnter, Panel1338.MouseEnter, Panel1339.MouseEnter, Panel1340.MouseEnter,
        Panel1341.MouseEnter, Panel1342.MouseEnter, Panel1343.MouseEnter, Panel1344.MouseEnter, Panel1345.MouseEnter, Panel1346.MouseEnter, Panel1347.MouseEnter, Panel1348.MouseEnter, Panel1349.MouseEnter, Panel1350.MouseEnter,
        Panel1351.MouseEnter, Panel1352.MouseEnter, Panel1353.MouseEnter, Panel1354.MouseEnter, Panel1355.MouseEnter, Panel1356.MouseEnter, Panel1357.MouseEnter, Panel1358.MouseEnter, Panel1359.MouseEnter, Panel1360.MouseEnter,
        Panel1361.MouseEnter, Panel1362.MouseEnter, Panel1363.MouseEnter, Panel1364.MouseEnter, Panel1365.MouseEnter, Panel1366.MouseEnter, Panel1367.MouseEnter, Panel1368.MouseEnter, Panel1369.MouseEnter, Panel1370.MouseEnter,
        Panel1371.MouseEnter, Panel1372.MouseEnter, Panel1373.MouseEnter, Panel1374.MouseEnter, Panel1375.MouseEnter, Panel1376.MouseEnter, Panel1377.MouseEnter, Panel1378.MouseEnter, Panel1379.MouseEnter, Panel1380.MouseEnter,
        Panel1381.MouseEnter, Panel1382.MouseEnter, Panel1383.MouseEnter, Panel1384.MouseEnter, Panel1385.MouseEnter, Panel1386.MouseEnter, Panel1387.MouseEnter, Panel1388.MouseEnter, Panel1389.MouseEnter, Panel1390.MouseEnter,
        Panel1391.MouseEnter, Panel1392.MouseEnter, Panel1393.MouseEnter, Panel1394.MouseEnter, Panel1395.MouseEnter, Panel1396.MouseEnter, Panel1397.MouseEnter, Panel1398.MouseEnter, Panel1399.MouseEnter, Panel1400.MouseEnter,
        Panel1401.MouseEnter, Panel1402.MouseEnter, Panel1403.MouseEnter, Panel1404.MouseEnter, Panel1405.MouseEnter, Panel1406.MouseEnter, Panel1407.MouseEnter, Panel1408.MouseEnter, Panel1409.MouseEnter, Panel1410.MouseEnter,
        Panel1411.MouseEnter, Panel1412.MouseEnter, Panel1413.MouseEnter, Panel1414.MouseEnter, Panel1415.MouseEnter, Panel1416.MouseEnter, Panel1417.MouseEnter, Panel1418.MouseEnter, Panel1419.MouseEnter, Panel1420.MouseEnter,
        Panel1421.MouseEnter, Panel1422.MouseEnter, Panel1423.MouseEnter, Panel1424.MouseEnter, Panel1425.MouseEnter, Panel1426.MouseEnter, Panel1427.MouseEnter, Panel1428.MouseEnter, Panel1429.MouseEnter, Panel1430.MouseEnter,
        Panel1431.MouseEnter, Panel1432.MouseEnter, Panel1433.MouseEnter, Panel1434.MouseEnter, Panel1435.MouseEnter, Panel1436.MouseEnter, Panel1437.MouseEnter, Panel1438.MouseEnter, Panel1439.MouseEnter, Panel1440.MouseEnter,
        Panel1441.MouseEnter, Panel1442.MouseEnter, Panel1443.MouseEnter, Panel1444.MouseEnter, Panel1445.MouseEnter, Panel1446.MouseEnter, Panel1447.MouseEnter, Panel1448.MouseEnter, Panel1449.MouseEnter, Panel1450.MouseEnter,
        Panel1451.MouseEnter, Panel1452.MouseEnter, Panel1453.MouseEnter, Panel1454.MouseEnter, Panel1455.MouseEnter, Panel1456.MouseEnter, Panel1457.MouseEnter, Panel1458.MouseEnter, Panel1459.MouseEnter, Panel1460.MouseEnter,
        Panel1461.MouseEnter, Panel1462.MouseEnter, Panel1463.MouseEnter, Panel1464.MouseEnter, Panel1465.MouseEnter, Panel1466.MouseEnter, Panel1467.MouseEnter, Panel1468.MouseEnter, Panel1469.MouseEnter, Panel1470.MouseEnter,
        Panel1471.MouseEnter, Panel1472.MouseEnter, Panel1473.MouseEnter, Panel1474.MouseEnter, Panel1475.MouseEnter, Panel1476.MouseEnter, Panel1477.MouseEnter, Panel1478.MouseEnter, Panel1479.MouseEnter, Panel1480.MouseEnter,
        Panel1481.MouseEnter, Panel1482.MouseEnter, Panel1483.MouseEnter, Panel1484.MouseEnter, Panel1485.MouseEnter, Panel1486.MouseEnter, Panel1487.MouseEnter, Panel1488.MouseEnter, Panel1489.MouseEnter, Panel1490.MouseEnter,
        Panel1491.MouseEnter, Panel1492.MouseEnter, Panel1493.MouseEnter, Panel1494.MouseEnter, Panel1495.MouseEnter, Panel1496.MouseEnter, Panel1497.MouseEnter, Panel1498.MouseEnter, Panel1499.MouseEnter, Panel1500.MouseEnter,
        Panel1501.MouseEnter, Panel1502.MouseEnter, Panel1503.MouseEnter, Panel1504.MouseEnter, Panel1505.MouseEnter, Panel1506.MouseEnter, Panel1507.MouseEnter, Panel1508.MouseEnter, Panel1509.MouseEnter, Panel1510.MouseEnter,
        Panel1511.MouseEnter, Panel1512.MouseEnter, Panel1513.MouseEnter, Panel1514.MouseEnter, Panel1515.MouseEnter, Panel1516.MouseEnter, Panel1517.MouseEnter, Panel1518.MouseEnter, Panel1519.MouseEnter, Panel1520.MouseEnter,
        Panel1521.MouseEnter, Panel1522.MouseEnter, Panel1523.MouseEnter, Panel1524.MouseEnter, Panel1525.MouseEnter, Panel1526.MouseEnter, Panel1527.MouseEnter, Panel1528.MouseEnter, Panel1529.MouseEnter, Panel1530.MouseEnter,
        Panel1531.MouseEnter, Panel1532.MouseEnter, Panel1533.MouseEnter, Panel1534.MouseEnter, Panel1535.MouseEnter, Panel1536.MouseEnter, Panel1537.MouseEnter, Panel1538.MouseEnter, Panel1539.MouseEnter, Panel1540.MouseEnter,
        Panel1541.MouseEnter, Panel1542.MouseEnter, Panel1543.MouseEnter, Panel1544.MouseEnter, Panel1545.MouseEnter, Panel1546.MouseEnter, Panel1547.MouseEnter, Panel1548.MouseEnter, Panel1549.MouseEnter, Panel1550.MouseEnter,
        Panel1551.MouseEnter, Panel1552.MouseEnter, Panel1553.MouseEnter, Panel1554.MouseEnter, Panel1555.MouseEnter, Panel1556.MouseEnter, Panel1557.MouseEnter, Panel1558.MouseEnter, Panel1559.MouseEnter, Panel1560.MouseEnter,
        Panel1561.MouseEnter, Panel1562.MouseEnter, Panel1563.MouseEnter, Panel1564.MouseEnter, Panel1565.MouseEnter, Panel1566.MouseEnter, Panel1567.MouseEnter, Panel1568.MouseEnter, Panel1569.MouseEnter, Panel1570.MouseEnter,
        Panel1571.MouseEnter, Panel1572.MouseEnter, Panel1573.MouseEnter, Panel1574.MouseEnter, Panel1575.MouseEnter, Panel1576.MouseEnter, Panel1577.MouseEnter, Panel1578.MouseEnter, Panel1579.MouseEnter, Panel1580.MouseEnter,
        Panel1581.MouseEnter, Panel1582.MouseEnter, Panel1583.MouseEnter, Panel1584.MouseEnter, Panel1585.MouseEnter, Panel1586.MouseEnter, Panel1587.MouseEnter, Panel1588.MouseEnter, Panel1589.MouseEnter, Panel1590.MouseEnter,
        Panel1591.MouseEnter, Panel1592.MouseEnter, Panel1593.MouseEnter, Panel1594.MouseEnter, Panel1595.MouseEnter, Panel1596.MouseEnter, Panel1597.MouseEnter, Panel1598.MouseEnter, Panel1599.MouseEnter, Panel1600.MouseEnter,
        Panel1601.MouseEnter, Panel1602.MouseEnter, Panel1603.MouseEnter, Panel1604.MouseEnter, Panel1605.MouseEnter, Panel1606.MouseEnter, Panel1607.MouseEnter, Panel1608.MouseEnter, Panel1609.MouseEnter, Panel1610.MouseEnter,
        Panel1611.MouseEnter, Panel1612.MouseEnter, Panel1613.MouseEnter, Panel1614.MouseEnter, Panel1615.MouseEnter, Panel1616.MouseEnter, Panel1617.MouseEnter, Panel1618.MouseEnter, Panel1619.MouseEnter, Panel1620.MouseEnter,
        Panel1621.MouseEnter, Panel1622.MouseEnter, Panel1623.MouseEnter, Panel1624.MouseEnter, Panel1625.MouseEnter, Panel1626.MouseEnter, Panel1627.MouseEnter, Panel1628.MouseEnter, Panel1629.MouseEnter, Panel1630.MouseEnter,
        Panel1631.MouseEnter, Panel1632.MouseEnter, Panel1633.MouseEnter, Panel1634.MouseEnter, Panel1635.MouseEnter, Panel1636.MouseEnter, Panel1637.MouseEnter, Panel1638.MouseEnter, Panel1639.MouseEnter, Panel1640.MouseEnter,
        Panel1641.MouseEnter, Panel1642.MouseEnter, Panel1643.MouseEnter, Panel1644.MouseEnter, Panel1645.MouseEnter, Panel1646.MouseEnter, Panel1647.MouseEnter, Panel1648.MouseEnter, Panel1649.MouseEnter, Panel1650.MouseEnter,
        Panel1651.MouseEnter, Panel1652.MouseEnter, Panel1653.MouseEnter, Panel1654.MouseEnter, Panel1655.MouseEnter, Panel1656.MouseEnter, Panel1657.MouseEnter, Panel1658.MouseEnter, Panel1659.MouseEnter, Panel1660.MouseEnter,
        Panel1661.MouseEnter, Panel1662.MouseEnter, Panel1663.MouseEnter, Panel1664.MouseEnter, Panel1665.MouseEnter, Panel1666.MouseEnter, Panel1667.MouseEnter, Panel1668.MouseEnter, Panel1669.MouseEnter, Panel1670.MouseEnter,
        Panel1671.MouseEnter, Panel1672.MouseEnter, Panel1673.MouseEnter, Panel1674.MouseEnter, Panel1675.MouseEnter, Panel1676.MouseEnter, Panel1677.MouseEnter, Panel1678.MouseEnter, Panel1679.MouseEnter, Panel1680.MouseEnter,
        Panel1681.MouseEnter, Panel1682.MouseEnter, Panel1683.MouseEnter, Panel1684.MouseEnter, Panel1685.MouseEnter, Panel1686.MouseEnter, Panel1687.MouseEnter, Panel1688.MouseEnter, Panel1689.MouseEnter, Panel1690.MouseEnter,
        Panel1691.MouseEnter, Panel1692.MouseEnter, Panel1693.MouseEnter, Panel1694.MouseEnter, Panel1695.MouseEnter, Panel1696.MouseEnter, Panel1697.MouseEnter, Panel1698.MouseEnter, Panel1699.MouseEnter, Panel1700.MouseEnter,
        Panel1701.MouseEnter, Panel1702.MouseEnter, Panel1703.MouseEnter, Panel1704.MouseEnter, Panel1705.MouseEnter, Panel1706.MouseEnter, Panel1707.MouseEnter, Panel1708.MouseEnter, Panel1709.MouseEnter, Panel1710.MouseEnter,
        Panel1711.MouseEnter, Panel1712.MouseEnter, Panel1713.MouseEnter, Panel1714.MouseEnter, Panel1715.MouseEnter, Panel1716.MouseEnter, Panel1717.MouseEnter, Panel1718.MouseEnter, Panel1719.MouseEnter, Panel1720.MouseEnter,
        Panel1721.MouseEnter, Panel1722.MouseEnter, Panel1723.MouseEnter, Panel1724.MouseEnter, Panel1725.MouseEnter, Panel1726.MouseEnter, Panel1727.MouseEnter, Panel1728.MouseEnter, Panel1729.MouseEnter, Panel1730.MouseEnter,
        Panel1731.MouseEnter, Panel1732.MouseEnter, Panel1733.MouseEnter, Panel1734.MouseEnter, Panel1735.MouseEnter, Panel1736.MouseEnter, Panel1737.MouseEnter, Panel1738.MouseEnter, Panel1739.MouseEnter, Panel1740.MouseEnter,
        Panel1741.MouseEnter, Panel1742.MouseEnter, Panel1743.MouseEnter, Panel1744.MouseEnter, Panel1745.MouseEnter, Panel1746.MouseEnter, Panel1747.MouseEnter, Panel1748.MouseEnter, Panel1749.MouseEnter, Panel1750.MouseEnter,
        Panel1751.MouseEnter, Panel1752.MouseEnter, Panel1753.MouseEnter, Panel1754.MouseEnter, Panel1755.MouseEnter, Panel1756.MouseEnter, Panel1757.MouseEnter, Panel1758.MouseEnter, Panel1759.MouseEnter, Panel1760.MouseEnter,
        Panel1761.MouseEnter, Panel1762.MouseEnter, Panel1763.MouseEnter, Panel1764.MouseEnter, Panel1765.MouseEnter, Panel1766.MouseEnter, Panel1767.MouseEnter, Panel1768.MouseEnter, Panel1769.MouseEnter, Panel1770.MouseEnter,
        Panel1771.MouseEnter, Panel1772.MouseEnter, Panel1773.MouseEnter, Panel1774.MouseEnter, Panel1775.MouseEnter, Panel1776.MouseEnter, Panel1777.MouseEnter, Panel1778.MouseEnter, Panel1779.MouseEnter, Panel1780.MouseEnter,
        Panel1781.MouseEnter, Panel1782.MouseEnter, Panel1783.MouseEnter, Panel1784.MouseEnter, Panel1785.MouseEnter, Panel1786.MouseEnter, Panel1787.MouseEnter, Panel1788.MouseEnter, Panel1789.MouseEnter, Panel1790.MouseEnter,
        Panel1791.MouseEnter, Panel1792.MouseEnter, Panel1793.MouseEnter, Panel1794.MouseEnter, Panel1795.MouseEnter, Panel1796.MouseEnter, Panel1797.MouseEnter, Panel1798.MouseEnter, Panel1799.MouseEnter, Panel1800.MouseEnter,
        Panel1801.MouseEnter, Panel1802.MouseEnter, Panel1803.MouseEnter, Panel1804.MouseEnter, Panel1805.MouseEnter, Panel1806.MouseEnter, Panel1807.MouseEnter, Panel1808.MouseEnter, Panel1809.MouseEnter, Panel1810.MouseEnter,
        Panel1811.MouseEnter, Panel1812.MouseEnter, Panel1813.MouseEnter, Panel1814.MouseEnter, Panel1815.MouseEnter, Panel1816.MouseEnter, Panel1817.MouseEnter, Panel1818.MouseEnter, Panel1819.MouseEnter, Panel1820.MouseEnter,
        Panel1821.MouseEnter, Panel1822.MouseEnter, Panel1823.MouseEnter, Panel1824.MouseEnter, Panel1825.MouseEnter, Panel1826.MouseEnter, Panel1827.MouseEnter, Panel1828.MouseEnter, Panel1829.MouseEnter, Panel1830.MouseEnter,
        Panel1831.MouseEnter, Panel1832.MouseEnter, Panel1833.MouseEnter, Panel1834.MouseEnter, Panel1835.MouseEnter, Panel1836.MouseEnter, Panel1837.MouseEnter, Panel1838.MouseEnter, Panel1839.MouseEnter, Panel1840.MouseEnter,
        Panel1841.MouseEnter, Panel1842.MouseEnter, Panel1843.MouseEnter, Panel1844.MouseEnter, Panel1845.MouseEnter, Panel1846.MouseEnter, Panel1847.MouseEnter, Panel1848.MouseEnter, Panel1849.MouseEnter, Panel1850.MouseEnter,
        Panel1851.MouseEnter, Panel1852.MouseEnter, Panel1853.MouseEnter, Panel1854.MouseEnter, Panel1855.MouseEnter, Panel1856.MouseEnter, Panel1857.MouseEnter, Panel1858.MouseEnter, Panel1859.MouseEnter, Panel1860.MouseEnter,
        Panel1861.MouseEnter, Panel1862.MouseEnter, Panel1863.MouseEnter, Panel1864.MouseEnter, Panel1865.MouseEnter, Panel1866.MouseEnter, Panel1867.MouseEnter, Panel1868.MouseEnter, Panel1869.MouseEnter, Panel1870.MouseEnter,
        Panel1871.MouseEnter, Panel1872.MouseEnter, Panel1873.MouseEnter, Panel1874.MouseEnter, Panel1875.MouseEnter, Panel1876.MouseEnter, Panel1877.MouseEnter, Panel1878.MouseEnter, Panel1879.MouseEnter, Panel1880.MouseEnter,
        Panel1881.MouseEnter, Panel1882.MouseEnter, Panel1883.MouseEnter, Panel1884.MouseEnter, Panel1885.MouseEnter, Panel1886.MouseEnter, Panel1887.MouseEnter, Panel1888.MouseEnter, Panel1889.MouseEnter, Panel1890.MouseEnter,
        Panel1891.MouseEnter, Panel1892.MouseEnter, Panel1893.MouseEnter, Panel1894.MouseEnter, Panel1895.MouseEnter, Panel1896.MouseEnter, Panel1897.MouseEnter, Panel1898.MouseEnter, Panel1899.MouseEnter, Panel1900.MouseEnter,
        Panel1901.MouseEnter, Panel1902.MouseEnter, Panel1903.MouseEnter, Panel1904.MouseEnter, Panel1905.MouseEnter, Panel1906.MouseEnter, Panel1907.MouseEnter, Panel1908.MouseEnter, Panel1909.MouseEnter, Panel1910.MouseEnter,
        Panel1911.MouseEnter, Panel1912.MouseEnter, Panel1913.MouseEnter, Panel1914.MouseEnter, Panel1915.MouseEnter, Panel1916.MouseEnter, Panel1917.MouseEnter, Panel1918.MouseEnter, Panel1919.MouseEnter, Panel1920.MouseEnter,
        Panel1921.MouseEnter, Panel1922.MouseEnter, Panel1923.MouseEnter, Panel1924.MouseEnter, Panel1925.MouseEnter, Panel1926.MouseEnter, Panel1927.MouseEnter, Panel1928.MouseEnter, Panel1929.MouseEnter, Panel1930.MouseEnter,
        Panel1931.MouseEnter, Panel1932.MouseEnter, Panel1933.MouseEnter, Panel1934.MouseEnter, Panel1935.MouseEnter, Panel1936.MouseEnter, Panel1937.MouseEnter, Panel1938.MouseEnter, Panel1939.MouseEnter, Panel1940.MouseEnter,
        Panel1941.MouseEnter, Panel1942.MouseEnter, Panel1943.MouseEnter, Panel1944.MouseEnter, Panel1945.MouseEnter, Panel1946.MouseEnter, Panel1947.MouseEnter, Panel1948.MouseEnter, Panel1949.MouseEnter, Panel1950.MouseEnter,
        Panel1951.MouseEnter, Panel1952.MouseEnter, Panel1953.MouseEnter, Panel1954.MouseEnter, Panel1955.MouseEnter, Panel1956.MouseEnter, Panel1957.MouseEnter, Panel1958.MouseEnter, Panel1959.MouseEnter, Panel1960.MouseEnter,
        Panel1961.MouseEnter, Panel1962.MouseEnter, Panel1963.MouseEnter, Panel1964.MouseEnter, Panel1965.MouseEnter, Panel1966.MouseEnter, Panel1967.MouseEnter, Panel1968.MouseEnter, Panel1969.MouseEnter, Panel1970.MouseEnter,
        Panel1971.MouseEnter, Panel1972.MouseEnter, Panel1973.MouseEnter, Panel1974.MouseEnter, Panel1975.MouseEnter, Panel1976.MouseEnter, Panel1977.MouseEnter, Panel1978.MouseEnter, Panel1979.MouseEnter, Panel1980.MouseEnter,
        Panel1981.MouseEnter, Panel1982.MouseEnter, Panel1983.MouseEnter, Panel1984.MouseEnter, Panel1985.MouseEnter, Panel1986.MouseEnter, Panel1987.MouseEnter, Panel1988.MouseEnter, Panel1989.MouseEnter, Panel1990.MouseEnter,
        Panel1991.MouseEnter, Panel1992.MouseEnter, Panel1993.MouseEnter, Panel1994.MouseEnter, Panel1995.MouseEnter, Panel1996.MouseEnter, Panel1997.MouseEnter, Panel1998.MouseEnter, Panel1999.MouseEnter, Panel2000.MouseEnter,
        Panel2001.MouseEnter, Panel2002.MouseEnter, Panel2003.MouseEnter, Panel2004.MouseEnter, Panel2005.MouseEnter, Panel2006.MouseEnter, Panel2007.MouseEnter, Panel2008.MouseEnter, Panel2009.MouseEnter, Panel2010.MouseEnter,
        Panel2011.MouseEnter, Panel2012.MouseEnter, Panel2013.MouseEnter, Panel2014.MouseEnter, Panel2015.MouseEnter, Panel2016.MouseEnter, Panel2017.MouseEnter, Panel2018.MouseEnter, Panel2019.MouseEnter, Panel2020.MouseEnter,
        Panel2021.MouseEnter, Panel2022.MouseEnter, Panel2023.MouseEnter, Panel2024.MouseEnter, Panel2025.MouseEnter, Panel2026.MouseEnter, Panel2027.MouseEnter, Panel2028.MouseEnter, Panel2029.MouseEnter, Panel2030.MouseEnter,
        Panel2031.MouseEnter, Panel2032.MouseEnter, Panel2033.MouseEnter, Panel2034.MouseEnter, Panel2035.MouseEnter, Panel2036.MouseEnter, Panel2037.MouseEnter, Panel2038.MouseEnter, Panel2039.MouseEnter, Panel2040.MouseEnter,
        Panel2041.MouseEnter, Panel2042.MouseEnter, Panel2043.MouseEnter, Panel2044.MouseEnter, Panel2045.MouseEnter, Panel2046.MouseEnter, Panel2047.MouseEnter, Panel2048.MouseEnter, Panel2049.MouseEnter, Panel2050.MouseEnter,
        Panel2051.MouseEnter, Panel2052.MouseEnter, Panel2053.MouseEnter, Panel2054.MouseEnter, Panel2055.MouseEnter, Panel2056.MouseEnter, Panel2057.MouseEnter, Panel2058.MouseEnter, Panel2059.MouseEnter, Panel2060.MouseEnter,
        Panel2061.MouseEnter, Panel2062.MouseEnter, Panel2063.MouseEnter, Panel2064.MouseEnter, Panel2065.MouseEnter, Panel2066.MouseEnter, Panel2067.MouseEnter, Panel2068.MouseEnter, Panel2069.MouseEnter, Panel2070.MouseEnter,
        Panel2071.MouseEnter, Panel2072.MouseEnter, Panel2073.MouseEnter, Panel2074.MouseEnter, Panel2075.MouseEnter, Panel2076.MouseEnter, Panel2077.MouseEnter, Panel2078.MouseEnter, Panel2079.MouseEnter, Panel2080.MouseEnter,
        Panel2081.MouseEnter, Panel2082.MouseEnter, Panel2083.MouseEnter, Panel2084.MouseEnter, Panel2085.MouseEnter, Panel2086.MouseEnter, Panel2087.MouseEnter, Panel2088.MouseEnter, Panel2089.MouseEnter, Panel2090.MouseEnter,
        Panel2091.MouseEnter, Panel2092.MouseEnter, Panel2093.MouseEnter, Panel2094.MouseEnter, Panel2095.MouseEnter, Panel2096.MouseEnter, Panel2097.MouseEnter, Panel2098.MouseEnter, Panel2099.MouseEnter, Panel2100.MouseEnter,
        Panel2101.MouseEnter, Panel2102.MouseEnter, Panel2103.MouseEnter, Panel2104.MouseEnter, Panel2105.MouseEnter, Panel2106.MouseEnter, Panel2107.MouseEnter, Panel2108.MouseEnter, Panel2109.MouseEnter, Panel2110.MouseEnter,
        Panel2111.MouseEnter, Panel2112.MouseEnter, Panel2113.MouseEnter, Panel2114.MouseEnter, Panel2115.MouseEnter, Panel2116.MouseEnter, Panel2117.MouseEnter, Panel2118.MouseEnter, Panel2119.MouseEnter, Panel2120.MouseEnter,
        Panel2121.MouseEnter, Panel2122.MouseEnter, Panel2123.MouseEnter, Panel2124.MouseEnter, Panel2125.MouseEnter, Panel2126.MouseEnter, Panel2127.MouseEnter, Panel2128.MouseEnter, Panel2129.MouseEnter, Panel2130.MouseEnter,
        Panel2131.MouseEnter, Panel2132.MouseEnter, Panel2133.MouseEnter, Panel2134.MouseEnter, Panel2135.MouseEnter, Panel2136.MouseEnter, Panel2137.MouseEnter, Panel2138.MouseEnter, Panel2139.MouseEnter, Panel2140.MouseEnter,
        Panel2141.MouseEnter, Panel2142.MouseEnter, Panel2143.MouseEnter, Panel2144.MouseEnter, Panel2145.MouseEnter, Panel2146.MouseEnter, Panel2147.MouseEnter, Panel2148.MouseEnter, Panel2149.MouseEnter, Panel2150.MouseEnter,
        Panel2151.MouseEnter, Panel2152.MouseEnter, Panel2153.MouseEnter, Panel2154.MouseEnter, Panel2155.MouseEnter, Panel2156.MouseEnter, Panel2157.MouseEnter, Panel2158.MouseEnter, Panel2159.MouseEnter, Panel2160.MouseEnter,
        Panel2161.MouseEnter, Panel2162.MouseEnter, Panel2163.MouseEnter, Panel2164.MouseEnter, Panel2165.MouseEnter, Panel2166.MouseEnter, Panel2167.MouseEnter, Panel2168.MouseEnter, Panel2169.MouseEnter, Panel2170.MouseEnter,
        Panel2171.MouseEnter, Panel2172.MouseEnter, Panel2173.MouseEnter, Panel2174.MouseEnter, Panel2175.MouseEnter, Panel2176.MouseEnter, Panel2177.MouseEnter, Panel2178.MouseEnter, Panel2179.MouseEnter, Panel2180.MouseEnter,
        Panel2181.MouseEnter, Panel2182.MouseEnter, Panel2183.MouseEnter, Panel2184.MouseEnter, Panel2185.MouseEnter, Panel2186.MouseEnter, Panel2187.MouseEnter, Panel2188.MouseEnter, Panel2189.MouseEnter, Panel2190.MouseEnter,
        Panel2191.MouseEnter, Panel2192.MouseEnter, Panel2193.MouseEnter, Panel2194.MouseEnter, Panel2195.MouseEnter, Panel2196.MouseEnter, Panel2197.MouseEnter, Panel2198.MouseEnter, Panel2199.MouseEnter, Panel2200.MouseEnter,
        Panel2201.MouseEnter, Panel2202.MouseEnter, Panel2203.MouseEnter, Panel2204.MouseEnter, Panel2205.MouseEnter, Panel2206.MouseEnter, Panel2207.MouseEnter, Panel2208.MouseEnter, Panel2209.MouseEnter, Panel2210.MouseEnter,
        Panel2211.MouseEnter, Panel2212.MouseEnter, Panel2213.MouseEnter, Panel2214.MouseEnter, Panel2215.MouseEnter, Panel2216.MouseEnter, Panel2217.MouseEnter, Panel2218.MouseEnter, Panel2219.MouseEnter, Panel2220.MouseEnter,
        Panel2221.MouseEnter, Panel2222.MouseEnter, Panel2223.MouseEnter, Panel2224.MouseEnter, Panel2225.MouseEnter, Panel2226.MouseEnter, Panel2227.MouseEnter, Panel2228.MouseEnter, Panel2229.MouseEnter, Panel2230.MouseEnter,
        Panel2231.MouseEnter, Panel2232.MouseEnter, Panel2233.MouseEnter, Panel2234.MouseEnter, Panel2235.MouseEnter, Panel2236.MouseEnter, Panel2237.MouseEnter, Panel2238.MouseEnter, Panel2239.MouseEnter, Panel2240.MouseEnter,
        Panel2241.MouseEnter, Panel2242.MouseEnter, Panel2243.MouseEnter, Panel2244.MouseEnter, Panel2245.MouseEnter, Panel2246.MouseEnter, Panel2247.MouseEnter, Panel2248.MouseEnter, Panel2249.MouseEnter, Panel2250.MouseEnter,
        Panel2251.MouseEnter, Panel2252.MouseEnter, Panel2253.MouseEnter, Panel2254.MouseEnter, Panel2255.MouseEnter, Panel2256.MouseEnter, Panel2257.MouseEnter, Panel2258.MouseEnter, Panel2259.MouseEnter, Panel2260.MouseEnter,
        Panel2261.MouseEnter, Panel2262.MouseEnter, Panel2263.MouseEnter, Panel2264.MouseEnter, Panel2265.MouseEnter, Panel2266.MouseEnter, Panel2267.MouseEnter, Panel2268.MouseEnter, Panel2269.MouseEnter, Panel2270.MouseEnter,
        Panel2271.MouseEnter, Panel2272.MouseEnter, Panel2273.MouseEnter, Panel2274.MouseEnter, Panel2275.MouseEnter, Panel2276.MouseEnter, Panel2277.MouseEnter, Panel2278.MouseEnter, Panel2279.MouseEnter, Panel2280.MouseEnter,
        Panel2281.MouseEnter, Panel2282.MouseEnter, Panel2283.MouseEnter, Panel2284.MouseEnter, Panel2285.MouseEnter, Panel2286.MouseEnter, Panel2287.MouseEnter, Panel2288.MouseEnter, Panel2289.MouseEnter, Panel2290.MouseEnter,
        Panel2291.MouseEnter, Panel2292.MouseEnter, Panel2293.MouseEnter, Panel2294.MouseEnter, Panel2295.MouseEnter, Panel2296.MouseEnter, Panel2297.MouseEnter, Panel2298.MouseEnter, Panel2299.MouseEnter, Panel2300.MouseEnter,
        Panel2301.MouseEnter, Panel2302.MouseEnter, Panel2303.MouseEnter, Panel2304.MouseEnter, Panel2305.MouseEnter, Panel2306.MouseEnter, Panel2307.MouseEnter, Panel2308.MouseEnter, Panel2309.MouseEnter, Panel2310.MouseEnter,
        Panel2311.MouseEnter, Panel2312.MouseEnter, Panel2313.MouseEnter, Panel2314.MouseEnter, Panel2315.MouseEnter, Panel2316.MouseEnter, Panel2317.MouseEnter, Panel2318.MouseEnter, Panel2319.MouseEnter, Panel2320.MouseEnter,
        Panel2321.MouseEnter, Panel2322.MouseEnter, Panel2323.MouseEnter, Panel2324.MouseEnter, Panel2325.MouseEnter, Panel2326.MouseEnter, Panel2327.MouseEnter, Panel2328.MouseEnter, Panel2329.MouseEnter, Panel2330.MouseEnter,
        Panel2331.MouseEnter, Panel2332.MouseEnter, Panel2333.MouseEnter, Panel2334.MouseEnter, Panel2335.MouseEnter, Panel2336.MouseEnter, Panel2337.MouseEnter, Panel2338.MouseEnter, Panel2339.MouseEnter, Panel2340.MouseEnter,
        Panel2341.MouseEnter, Panel2342.MouseEnter, Panel2343.MouseEnter, Panel2344.MouseEnter, Panel2345.MouseEnter, Panel2346.MouseEnter, Panel2347.MouseEnter, Panel2348.MouseEnter, Panel2349.MouseEnter, Panel2350.MouseEnter,
        Panel2351.MouseEnter, Panel2352.MouseEnter, Panel2353.MouseEnter, Panel2354.MouseEnter, Panel2355.MouseEnter, Panel2356.MouseEnter, Panel2357.MouseEnter, Panel2358.MouseEnter, Panel2359.MouseEnter, Panel2360.MouseEnter,
        Panel2361.MouseEnter, Panel2362.MouseEnter, Panel2363.MouseEnter, Panel2364.MouseEnter, Panel2365.MouseEnter, Panel2366.MouseEnter, Panel2367.MouseEnter, Panel2368.MouseEnter, Panel2369.MouseEnter, Panel2370.MouseEnter,
        Panel2371.MouseEnter, Panel2372.MouseEnter, Panel2373.MouseEnter, Panel2374.MouseEnter, Panel2375.MouseEnter, Panel2376.MouseEnter, Panel2377.MouseEnter, Panel2378.MouseEnter, Panel2379.MouseEnter, Panel2380.MouseEnter,
        Panel2381.MouseEnter, Panel2382.MouseEnter, Panel2383.MouseEnter, Panel2384.MouseEnter, Panel2385.MouseEnter, Panel2386.MouseEnter, Panel2387.MouseEnter, Panel2388.MouseEnter, Panel2389.MouseEnter, Panel2390.MouseEnter,
        Panel2391.MouseEnter, Panel2392.MouseEnter, Panel2393.MouseEnter, Panel2394.MouseEnter, Panel2395.MouseEnter, Panel2396.MouseEnter, Panel2397.MouseEnter, Panel2398.MouseEnter, Panel2399.MouseEnter, Panel2400.MouseEnter,
        Panel2401.MouseEnter, Panel2402.MouseEnter, Panel2403.MouseEnter, Panel2404.MouseEnter, Panel2405.MouseEnter, Panel2406.MouseEnter, Panel2407.MouseEnter, Panel2408.MouseEnter, Panel2409.MouseEnter, Panel2410.MouseEnter,
        Panel2411.MouseEnter, Panel2412.MouseEnter, Panel2413.MouseEnter, Panel2414.MouseEnter, Panel2415.MouseEnter, Panel2416.MouseEnter, Panel2417.MouseEnter, Panel2418.MouseEnter, Panel2419.MouseEnter, Panel2420.MouseEnter,
        Panel2421.MouseEnter, Panel2422.MouseEnter, Panel2423.MouseEnter, Panel2424.MouseEnter, Panel2425.MouseEnter, Panel2426.MouseEnter, Panel2427.MouseEnter, Panel2428.MouseEnter, Panel2429.MouseEnter, Panel2430.MouseEnter,
        Panel2431.MouseEnter, Panel2432.MouseEnter, Panel2433.MouseEnter, Panel2434.MouseEnter, Panel2435.MouseEnter, Panel2436.MouseEnter, Panel2437.MouseEnter, Panel2438.MouseEnter, Panel2439.MouseEnter, Panel2440.MouseEnter,
        Panel2441.MouseEnter, Panel2442.MouseEnter, Panel2443.MouseEnter, Panel2444.MouseEnter, Panel2445.MouseEnter, Panel2446.MouseEnter, Panel2447.MouseEnter, Panel2448.MouseEnter, Panel2449.MouseEnter, Panel2450.MouseEnter,
        Panel2451.MouseEnter, Panel2452.MouseEnter, Panel2453.MouseEnter, Panel2454.MouseEnter, Panel2455.MouseEnter, Panel2456.MouseEnter, Panel2457.MouseEnter, Panel2458.MouseEnter, Panel2459.MouseEnter, Panel2460.MouseEnter,
        Panel2461.MouseEnter, Panel2462.MouseEnter, Panel2463.MouseEnter, Panel2464.MouseEnter, Panel2465.MouseEnter, Panel2466.MouseEnter, Panel2467.MouseEnter, Panel2468.MouseEnter, Panel2469.MouseEnter, Panel2470.MouseEnter,
        Panel2471.MouseEnter, Panel2472.MouseEnter, Panel2473.MouseEnter, Panel2474.MouseEnter, Panel2475.MouseEnter, Panel2476.MouseEnter, Panel2477.MouseEnter, Panel2478.MouseEnter, Panel2479.MouseEnter, Panel2480.MouseEnter,
        Panel2481.MouseEnter, Panel2482.MouseEnter, Panel2483.MouseEnter, Panel2484.MouseEnter, Panel2485.MouseEnter, Panel2486.MouseEnter, Panel2487.MouseEnter, Panel2488.MouseEnter, Panel2489.MouseEnter, Panel2490.MouseEnter,
        Panel2491.MouseEnter, Panel2492.MouseEnter, Panel2493.MouseEnter, Panel2494.MouseEnter, Panel2495.MouseEnter, Panel2496.MouseEnter, Panel2497.MouseEnter, Panel2498.MouseEnter, Panel2499.MouseEnter, Panel2500.MouseEnter,
        Panel2501.MouseEnter, Panel2502.MouseEnter, Panel2503.MouseEnter, Panel2504.MouseEnter, Panel2505.MouseEnter, Panel2506.MouseEnter, Panel2507.MouseEnter, Panel2508.MouseEnter, Panel2509.MouseEnter, Panel2510.MouseEnter,
        Panel2511.MouseEnter, Panel2512.MouseEnter, Panel2513.MouseEnter, Panel2514.MouseEnter, Panel2515.MouseEnter, Panel2516.MouseEnter, Panel2517.MouseEnter, Panel2518.MouseEnter, Panel2519.MouseEnter, Panel2520.MouseEnter,
        Panel2521.MouseEnter, Panel2522.MouseEnter, Panel2523.MouseEnter, Panel2524.MouseEnter, Panel2525.MouseEnter, Panel2526.MouseEnter, Panel2527.MouseEnter, Panel2528.MouseEnter, Panel2529.MouseEnter, Panel2530.MouseEnter,
        Panel2531.MouseEnter, Panel2532.MouseEnter, Panel2533.MouseEnter, Panel2534.MouseEnter, Panel2535.MouseEnter, Panel2536.MouseEnter, Panel2537.MouseEnter, Panel2538.MouseEnter, Panel2539.MouseEnter, Panel2540.MouseEnter,
        Panel2541.MouseEnter, Panel2542.MouseEnter, Panel2543.MouseEnter, Panel2544.MouseEnter, Panel2545.MouseEnter, Panel2546.MouseEnter, Panel2547.MouseEnter, Panel2548.MouseEnter, Panel2549.MouseEnter, Panel2550.MouseEnter,
        Panel2551.MouseEnter, Panel2552.MouseEnter, Panel2553.MouseEnter, Panel2554.MouseEnter, Panel2555.MouseEnter, Panel2556.MouseEnter, Panel2557.MouseEnter, Panel2558.MouseEnter, Panel2559.MouseEnter, Panel2560.MouseEnter,
        Panel2561.MouseEnter, Panel2562.MouseEnter, Panel2563.MouseEnter, Panel2564.MouseEnter, Panel2565.MouseEnter, Panel2566.MouseEnter, Panel2567.MouseEnter, Panel2568.MouseEnter, Panel2569.MouseEnter, Panel2570.MouseEnter,
        Panel2571.MouseEnter, Panel2572.MouseEnter, Panel2573.MouseEnter, Panel2574.MouseEnter, Panel2575.MouseEnter, Panel2576.MouseEnter, Panel2577.MouseEnter, Panel2578.MouseEnter, Panel2579.MouseEnter, Panel2580.MouseEnter,
        Panel2581.MouseEnter, Panel2582.MouseEnter, Panel2583.MouseEnter, Panel2584.MouseEnter, Panel2585.MouseEnter, Panel2586.MouseEnter, Panel2587.MouseEnter, Panel2588.MouseEnter, Panel2589.MouseEnter, Panel2590.MouseEnter,
        Panel2591.MouseEnter, Panel2592.MouseEnter, Panel2593.MouseEnter, Panel2594.MouseEnter, Panel2595.MouseEnter, Panel2596.MouseEnter, Panel2597.MouseEnter, Panel2598.MouseEnter, Panel2599.MouseEnter, Panel2600.MouseEnter,
        Panel2601.MouseEnter, Panel2602.MouseEnter, Panel2603.MouseEnter, Panel2604.MouseEnter, Panel2605.MouseEnter, Panel2606.MouseEnter, Panel2607.MouseEnter, Panel2608.MouseEnter, Panel2609.MouseEnter, Panel2610.MouseEnter,
        Panel2611.MouseEnter, Panel2612.MouseEnter, Panel2613.MouseEnter, Panel2614.MouseEnter, Panel2615.MouseEnter, Panel2616.MouseEnter, Panel2617.MouseEnter, Panel2618.MouseEnter, Panel2619.MouseEnter, Panel2620.MouseEnter,
        Panel2621.MouseEnter, Panel2622.MouseEnter, Panel2623.MouseEnter, Panel2624.MouseEnter, Panel2625.MouseEnter, Panel2626.MouseEnter, Panel2627.MouseEnter, Panel2628.MouseEnter, Panel2629.MouseEnter, Panel2630.MouseEnter,
        Panel2631.MouseEnter, Panel2632.MouseEnter, Panel2633.MouseEnter, Panel2634.MouseEnter, Panel2635.MouseEnter, Panel2636.MouseEnter, Panel2637.MouseEnter, Panel2638.MouseEnter, Panel2639.MouseEnter, Panel2640.MouseEnter,
        Panel2641.MouseEnter, Panel2642.MouseEnter, Panel2643.MouseEnter, Panel2644.MouseEnter, Panel2645.MouseEnter, Panel2646.MouseEnter, Panel2647.MouseEnter, Panel2648.MouseEnter, Panel2649.MouseEnter, Panel2650.MouseEnter,
        Panel2651.MouseEnter, Panel2652.MouseEnter, Panel2653.MouseEnter, Panel2654.MouseEnter, Panel2655.MouseEnter, Panel2656.MouseEnter, Panel2657.MouseEnter, Panel2658.MouseEnter, Panel2659.MouseEnter, Panel2660.MouseEnter,
        Panel2661.MouseEnter, Panel2662.MouseEnter, Panel2663.MouseEnter, Panel2664.MouseEnter, Panel2665.MouseEnter, Panel2666.MouseEnter, Panel2667.MouseEnter, Panel2668.MouseEnter, Panel2669.MouseEnter, Panel2670.MouseEnter,
        Panel2671.MouseEnter, Panel2672.MouseEnter, Panel2673.MouseEnter, Panel2674.MouseEnter, Panel2675.MouseEnter, Panel2676.MouseEnter, Panel2677.MouseEnter, Panel2678.MouseEnter, Panel2679.MouseEnter, Panel2680.MouseEnter,
        Panel2681.MouseEnter, Panel2682.MouseEnter, Panel2683.MouseEnter, Panel2684.MouseEnter, Panel2685.MouseEnter, Panel2686.MouseEnter, Panel2687.MouseEnter, Panel2688.MouseEnter, Panel2689.MouseEnter, Panel2690.MouseEnter,
        Panel2691.MouseEnter, Panel2692.MouseEnter, Panel2693.MouseEnter, Panel2694.MouseEnter, Panel2695.MouseEnter, Panel2696.MouseEnter, Panel2697.MouseEnter, Panel2698.MouseEnter, Panel2699.MouseEnter, Panel2700.MouseEnter,
        Panel2701.MouseEnter, Panel2702.MouseEnter, Panel2703.MouseEnter, Panel2704.MouseEnter, Panel2705.MouseEnter, Panel2706.MouseEnter, Panel2707.MouseEnter, Panel2708.MouseEnter, Panel2709.MouseEnter, Panel2710.MouseEnter,
        Panel2711.MouseEnter, Panel2712.MouseEnter, Panel2713.MouseEnter, Panel2714.MouseEnter, Panel2715.MouseEnter, Panel2716.MouseEnter, Panel2717.MouseEnter, Panel2718.MouseEnter, Panel2719.MouseEnter, Panel2720.MouseEnter,
        Panel2721.MouseEnter, Panel2722.MouseEnter, Panel2723.MouseEnter, Panel2724.MouseEnter, Panel2725.MouseEnter, Panel2726.MouseEnter, Panel2727.MouseEnter, Panel2728.MouseEnter, Panel2729.MouseEnter, Panel2730.MouseEnter,
        Panel2731.MouseEnter, Panel2732.MouseEnter, Panel2733.MouseEnter, Panel2734.MouseEnter, Panel2735.MouseEnter, Panel2736.MouseEnter, Panel2737.MouseEnter, Panel2738.MouseEnter, Panel2739.MouseEnter, Panel2740.MouseEnter,
        Panel2741.MouseEnter, Panel2742.MouseEnter, Panel2743.MouseEnter, Panel2744.MouseEnter, Panel2745.MouseEnter, Panel2746.MouseEnter, Panel2747.MouseEnter, Panel2748.MouseEnter, Panel2749.MouseEnter, Panel2750.MouseEnter,
        Panel2751.MouseEnter, Panel2752.MouseEnter, Panel2753.MouseEnter, Panel2754.MouseEnter, Panel2755.MouseEnter, Panel2756.MouseEnter, Panel2757.MouseEnter, Panel2758.MouseEnter, Panel2759.MouseEnter, Panel2760.MouseEnter,
        Panel2761.MouseEnter, Panel2762.MouseEnter, Panel2763.MouseEnter, Panel2764.MouseEnter, Panel2765.MouseEnter, Panel2766.MouseEnter, Panel2767.MouseEnter, Panel2768.MouseEnter, Panel2769.MouseEnter, Panel2770.MouseEnter,
        Panel2771.MouseEnter, Panel2772.MouseEnter, Panel2773.MouseEnter, Panel2774.MouseEnter, Panel2775.MouseEnter, Panel2776.MouseEnter, Panel2777.MouseEnter, Panel2778.MouseEnter, Panel2779.MouseEnter, Panel2780.MouseEnter,
        Panel2781.MouseEnter, Panel2782.MouseEnter, Panel2783.MouseEnter, Panel2784.MouseEnter, Panel2785.MouseEnter, Panel2786.MouseEnter, Panel2787.MouseEnter, Panel2788.MouseEnter, Panel2789.MouseEnter, Panel2790.MouseEnter,
        Panel2791.MouseEnter, Panel2792.MouseEnter, Panel2793.MouseEnter, Panel2794.MouseEnter, Panel2795.MouseEnter, Panel2796.MouseEnter, Panel2797.MouseEnter, Panel2798.MouseEnter, Panel2799.MouseEnter, Panel2800.MouseEnter,
        Panel2801.MouseEnter, Panel2802.MouseEnter, Panel2803.MouseEnter, Panel2804.MouseEnter, Panel2805.MouseEnter, Panel2806.MouseEnter, Panel2807.MouseEnter, Panel2808.MouseEnter, Panel2809.MouseEnter, Panel2810.MouseEnter,
        Panel2811.MouseEnter, Panel2812.MouseEnter, Panel2813.MouseEnter, Panel2814.MouseEnter, Panel2815.MouseEnter, Panel2816.MouseEnter, Panel2817.MouseEnter, Panel2818.MouseEnter, Panel2819.MouseEnter, Panel2820.MouseEnter,
        Panel2821.MouseEnter, Panel2822.MouseEnter, Panel2823.MouseEnter, Panel2824.MouseEnter, Panel2825.MouseEnter, Panel2826.MouseEnter, Panel2827.MouseEnter, Panel2828.MouseEnter, Panel2829.MouseEnter, Panel2830.MouseEnter,
        Panel2831.MouseEnter, Panel2832.MouseEnter, Panel2833.MouseEnter, Panel2834.MouseEnter, Panel2835.MouseEnter, Panel2836.MouseEnter, Panel2837.MouseEnter, Panel2838.MouseEnter, Panel2839.MouseEnter, Panel2840.MouseEnter,
        Panel2841.MouseEnter, Panel2842.MouseEnter, Panel2843.MouseEnter, Panel2844.MouseEnter, Panel2845.MouseEnter, Panel2846.MouseEnter, Panel2847.MouseEnter, Panel2848.MouseEnter, Panel2849.MouseEnter, Panel2850.MouseEnter,
        Panel2851.MouseEnter, Panel2852.MouseEnter, Panel2853.MouseEnter, Panel2854.MouseEnter, Panel2855.MouseEnter, Panel2856.MouseEnter, Panel2857.MouseEnter, Panel2858.MouseEnter, Panel2859.MouseEnter, Panel2860.MouseEnter,
        Panel2861.MouseEnter, Panel2862.MouseEnter, Panel2863.MouseEnter, Panel2864.MouseEnter, Panel2865.MouseEnter, Panel2866.MouseEnter, Panel2867.MouseEnter, Panel2868.MouseEnter, Panel2869.MouseEnter, Panel2870.MouseEnter,
        Panel2871.MouseEnter, Panel2872.MouseEnter, Panel2873.MouseEnter, Panel2874.MouseEnter, Panel2875.MouseEnter, Panel2876.MouseEnter, Panel2877.MouseEnter, Panel2878.MouseEnter, Panel2879.MouseEnter, Panel2880.MouseEnter,
        Panel2881.MouseEnter, Panel2882.MouseEnter, Panel2883.MouseEnter, Panel2884.MouseEnter, Panel2885.MouseEnter, Panel2886.MouseEnter, Panel2887.MouseEnter, Panel2888.MouseEnter, Panel2889.MouseEnter, Panel2890.MouseEnter,
        Panel2891.MouseEnter, Panel2892.MouseEnter, Panel2893.MouseEnter, Panel2894.MouseEnter, Panel2895.MouseEnter, Panel2896.MouseEnter, Panel2897.MouseEnter, Panel2898.MouseEnter, Panel2899.MouseEnter, Panel2900.MouseEnter
        ' As in Panel_Click, the cast depends on every source in the Handles list being a Panel.
        Dim PanelSender As Panel = CType(sender, Panel)
        ' This is an exact match on the modifier set. Shift+Ctrl or Shift+Alt does not equal
        ' Keys.Shift, so hovering with an extra modifier held paints nothing.
        If ModifierKeys = Keys.Shift Then
            ' Unlike Panel_Click, this path does not look at pickslot, so a Shift hover paints
            ' with colour even while a slot is waiting for a pick, and it never copies a colour
            ' into a slot. Example: with Shift held, sweeping the pointer across five cells in a
            ' row paints all five, one MouseEnter each.
            PanelSender.BackColor = colour
        End If
    End Sub

    ''' <summary>
    ''' Click on the form itself fires only for the client area not covered by a child control.
    ''' Clicks on grid cells, buttons or panels raise their own Click events and leave SaveUploadBox
    ''' as it is.
    ''' </summary>
    Private Sub Form1_Click(sender As Object, e As EventArgs) Handles Me.Click
        ' Setting Visible to False on a panel that is already hidden changes nothing, so every
        ' bare click can run this line without a check first.
        SaveUploadBox.Visible = False
    End Sub

    ''' <summary>
    ''' Every cell of the three grids.
    ''' </summary>
    Private Iterator Function Cells() As IEnumerable(Of Control)
        ' The array fixes the order: every cell of GridPanel400 comes first, then those of
        ' GridPanel900, then those of GridPanel1600. Hidden grids are included, so a caller
        ' reaches the cells of all three grids, not only the one ShowGrid has made visible.
        For Each grid In {GridPanel400, GridPanel900, GridPanel1600}
            ' Only the direct children of each grid panel are walked. A control nested inside a
            ' cell would not be yielded.
            For Each cell As Control In grid.Controls
                ' Because this is an Iterator function, nothing runs until the caller starts its
                ' For Each, and each Yield hands back one cell before the caller's loop body runs
                ' for it. PictureBox5_Click types its loop variable As Panel, so every direct
                ' child of the three grids must be a Panel or that loop throws
                ' InvalidCastException.
                Yield cell
            Next
        Next
    End Function

    ''' <summary>
    ''' Shows an option picture as chosen (its On picture on LimeGreen) or not (Off on the grey).
    ''' </summary>
    Private Sub MarkOption(picture As PictureBox, chosen As Boolean, onImage As Image, offImage As Image)
        ' The caller supplies both images, so the same helper serves two picture sets: PictureBox5
        ' and the image-grid choices pass _On and Off, while the grid-size pictures pass On_Large
        ' and Off_Large.
        picture.BackgroundImage = If(chosen, onImage, offImage)
        ' Both properties are set on every call. A picture that was chosen and is then unchosen
        ' therefore goes back fully to the Off image on the grey 242, 242, 242 back colour, with
        ' no LimeGreen left behind.
        picture.BackColor = If(chosen, Color.LimeGreen, Color.FromArgb(242, 242, 242))
    End Sub

    ''' <summary>
    ''' Toggles the border of every cell in all three grids between a single line and none, then
    ''' updates PictureBox5 to show the new state.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' The current state is judged from Panel1 alone. When Panel1 has no border, lines is True
        ' and this click turns lines on; when Panel1 has a border, lines is False and this click
        ' removes every border. Cells that differ from Panel1 are still all set to the same new
        ' state.
        Dim lines As Boolean = Panel1.BorderStyle = BorderStyle.None
        ' The loop covers the cells of all three grids, visible or not, so switching grid size
        ' later shows the same line setting.
        For Each cell As Panel In Cells()
            ' Example: starting with no borders, lines is True and each cell gets FixedSingle. On
            ' the next click Panel1 is FixedSingle, lines is False, and each cell goes back to
            ' None.
            cell.BorderStyle = If(lines, BorderStyle.FixedSingle, BorderStyle.None)
        Next
        ' PictureBox5 shows the On image on LimeGreen exactly when this click has just turned
        ' lines on, so the picture always matches the state this click produced.
        MarkOption(PictureBox5, lines, My.Resources._On, My.Resources.Off)
    End Sub

    ''' <summary>
    ''' One handler serves the three grid-size pictures. Which grid appears depends only on which
    ''' picture raised the Click.
    ''' </summary>
    Private Sub GridSize_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click, PictureBox12.Click, PictureBox4.Click
        ' The cast holds because every event source in the Handles clause is a PictureBox.
        ' ShowGrid then compares the result by reference with the three picture fields.
        ShowGrid(CType(sender, PictureBox))
    End Sub

    ''' <summary>
    ''' Shows the grid of the size picture given (PictureBox3 small, PictureBox12 medium, PictureBox4
    ''' large) and hides the other two.
    ''' </summary>
    Private Sub ShowGrid(choice As PictureBox)
        ' Each Visible value comes from a reference comparison, so for any of the three known
        ' pictures exactly one grid ends up visible. Any other picture passed in would hide all
        ' three grids.
        GridPanel400.Visible = choice Is PictureBox3
        GridPanel900.Visible = choice Is PictureBox12
        ' All three Visible properties are set on every call, so the previously shown grid is
        ' hidden without having to track which one it was.
        GridPanel1600.Visible = choice Is PictureBox4
        ' Every size picture is refreshed, not only the chosen one. This way the previous choice
        ' loses its On image and its LimeGreen back colour.
        For Each picture In {PictureBox3, PictureBox12, PictureBox4}
            ' Example: choosing PictureBox12 gives PictureBox12 On_Large on LimeGreen, and gives
            ' PictureBox3 and PictureBox4 Off_Large on the grey.
            MarkOption(picture, picture Is choice, My.Resources.On_Large, My.Resources.Off_Large)
        Next
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' This only shows the panel. A second click on PictureBox6 does not hide it again, so
        ' Form1_Click and Button25 are the ways to close it.
        SaveUploadBox.Visible = True
    End Sub

    ''' <summary>
    ''' The grid of exported images: PictureBox16 none, PictureBox14 black.
    ''' </summary>
    Private Sub ImageGrid_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click, PictureBox14.Click
        ' PictureBox14 stores the text "black" in savegrid. Any other sender, which in this
        ' Handles list can only be PictureBox16, stores an empty string.
        savegrid = If(sender Is PictureBox14, "black", "")
        ' Both pictures are refreshed on each click. The one that raised the click is marked
        ' chosen and the other unchosen, so exactly one of the pair shows the On image.
        For Each choice In {PictureBox16, PictureBox14}
            ' The small _On and Off images are used here, the same pair PictureBox5 uses, rather
            ' than the large pair used by the grid-size pictures.
            MarkOption(choice, choice Is sender, My.Resources._On, My.Resources.Off)
        Next
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' This has the same effect as Form1_Click. Either path hides the panel that PictureBox6
        ' opens.
        SaveUploadBox.Visible = False
    End Sub

    ''' <summary>
    ''' Runs for every close of this form, whether the close comes from the title bar, from code or
    ''' from the system, so the save prompt appears each time.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' With YesNoCancel, closing the message box with Esc or its close button returns Cancel.
        ' That keeps the form open through the last branch.
        Dim result = MessageBox.Show("Do you want to save your work before closing?", "Pixel Art", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
        ' Yes stores the swatch colours and opens a save window for the current grid. It does not
        ' cancel, so the close then goes ahead.
        If result = DialogResult.Yes Then
            ' On Yes, the primary and secondary swatch colours are copied into settings before
            ' the shown grid's save window is shown. This branch calls neither My.Settings.Save nor
            ' sets e.Cancel, so the close goes on once that window has been shown.
            My.Settings.Colour_Primary = Primary_Colour.BackColor
            ' Only the primary and secondary swatch colours are copied here. The palette slot
            ' colours are written to settings at the moment they change, in the menu handlers
            ' below and in Panel_Click.
            My.Settings.Colour_Secondary = Secondary_Colour.BackColor
            ' SaveImage shows the window modelessly through its default instance, so this handler
            ' returns at once and does not wait for it.
            SaveImage()
        ElseIf result = DialogResult.No Then
            ' On No, the swatch colours are still stored, so the next start restores them even
            ' though the drawing is not saved.
            My.Settings.Colour_Primary = Primary_Colour.BackColor
            ' These are the same two assignments as in the Yes branch, so both branches leave the
            ' same swatch values in settings. Only this branch goes on to write them to disk and
            ' end the process.
            My.Settings.Colour_Secondary = Secondary_Colour.BackColor
            ' Environment.Exit disposes no form: the tray icon, and a balloon it may still show, go first.
            NotifyIcon1.Dispose()
            ' Save has to come before the next line. Environment.Exit ends the process at once, so
            ' no later shutdown step gets a chance to write settings.
            My.Settings.Save()
            ' Exit code 1 is returned to the caller of the process. FormClosed and any other
            ' pending close handling for open forms do not run.
            Environment.Exit(1)
        ElseIf result = DialogResult.Cancel Then
            ' Cancel keeps the form open, and neither the settings nor the drawing is touched.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Sets only the alpha of the control's current BackColor and keeps its red, green and blue.
    ''' Despite the parameter name, a larger value gives a larger alpha, which means more opaque: 0
    ''' gives alpha 0 and 100 gives 255. Values below 0 or above 100 produce an alpha outside 0 to
    ''' 255, and Color.FromArgb throws ArgumentException. An alpha below 255 is accepted only by
    ''' controls that support transparent back colours; other controls throw ArgumentException when
    ''' BackColor is set.
    ''' </summary>
    Public Sub SetTransparency(ByRef ctrl As Control, percentTransparent As Integer)
        ' "/" is floating-point division in VB, so 37 / 100 gives 0.37 rather than 0. Example: 40
        ' gives 0.4 * 255 = 102.
        Dim alpha As Decimal = CDec(((percentTransparent / 100) * 255))
        ' Convert.ToInt32 rounds halves to the nearest even number. So 50 gives 127.5, which
        ' becomes 128, and 30 gives 76.5, which becomes 76.
        ctrl.BackColor = Color.FromArgb(Convert.ToInt32(alpha), ctrl.BackColor)
    End Sub

    ''' <summary>
    ''' Start-up runs in blocks, each guarded by its own On Error label. Because every label ends
    ''' with Exit Sub, an error in one block shows its message and skips every later block. For
    ''' example, a failure while loading the theme also leaves the custom colours, the worker,
    ''' Timer3 and the command-line handling undone.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' backdoor2 is checked before anything else in Load, so when it is True the message
        ' appears before any theme, colour or worker setup.
        If My.Settings.backdoor2 Then
            ' vbCritical + vbOKOnly combines the critical icon with a single OK button. The
            ' message box blocks until the user dismisses it.
            MsgBox("An unknown error has occured. Pixel Art will now close.", vbCritical + vbOKOnly, "An Error Has Occured")
            ' Application.Exit returns to this method rather than leaving it, so the rest of
            ' Form1_Load still runs after this line in the same call.
            Application.Exit()
        End If
        ' Adds the white inner border from ButtonPaint. Button2, Button3, Button24 and Button25
        ' are not in this list and keep the default look. Load runs once per form instance, so
        ' each button gets the handler once; a second AddHandler for the same button would draw
        ' the border twice.
        AddHandler Button1.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        ' Each AddHandler attaches a separate delegate to a different button, so the order of
        ' these lines does not change how any button looks.
        AddHandler Button4.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button5.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button6.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button7.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button8.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button9.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button10.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button11.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button12.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button13.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button14.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button15.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button16.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button17.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button18.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button19.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button20.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        AddHandler Button21.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        ' Button22 is the last button given the border. A new button needs its own AddHandler line
        ' here to look like the others.
        AddHandler Button22.Paint, New PaintEventHandler(AddressOf ButtonPaint)
        ' The default painting colour. It stays black if the settings block below fails before the
        ' primary colour is read.
        colour = Color.Black
        ' Errors from here up to the next On Error jump to L0.
        On Error GoTo L0
        ' If the setting matches none of these names, no branch runs and MenuPanelBckg keeps the
        ' image it already has. Under VB's default Option Compare Binary the match is
        ' case-sensitive, so "Yellow" would not match "yellow".
        If My.Settings.theme = "yellow" Then
            ' Each of the six theme names sets a different background image on MenuPanelBckg.
            ' Because this is an ElseIf chain, at most one branch runs per start.
            MenuPanelBckg.BackgroundImage = My.Resources.Yellow
        ElseIf My.Settings.theme = "red" Then
            MenuPanelBckg.BackgroundImage = My.Resources.Red
        ElseIf My.Settings.theme = "purple" Then
            MenuPanelBckg.BackgroundImage = My.Resources.Purple
        ElseIf My.Settings.theme = "green" Then
            MenuPanelBckg.BackgroundImage = My.Resources.Green
        ElseIf My.Settings.theme = "blue" Then
            MenuPanelBckg.BackgroundImage = My.Resources.Blue
        ElseIf My.Settings.theme = "orange" Then
            MenuPanelBckg.BackgroundImage = My.Resources.Orange
        End If
        ' Errors while reading the saved palette and swatch colours jump to L1. That leaves the
        ' remaining slots at their current colours and colour at black.
        On Error GoTo L1
        ' Slots CuC1 to CuC10 are restored from settings of the same name. White is the value the
        ' reset menu items write, so a white slot is one that has been reset.
        CuC1.BackColor = My.Settings.CuC1
        ' The slots are restored in numeric order. Example: if reading CuC5 throws, slots CuC1 to
        ' CuC4 already show their saved colours before control jumps to L1.
        CuC2.BackColor = My.Settings.CuC2
        CuC3.BackColor = My.Settings.CuC3
        CuC4.BackColor = My.Settings.CuC4
        CuC5.BackColor = My.Settings.CuC5
        CuC6.BackColor = My.Settings.CuC6
        CuC7.BackColor = My.Settings.CuC7
        CuC8.BackColor = My.Settings.CuC8
        CuC9.BackColor = My.Settings.CuC9
        ' CuC10 is also the slot that ChangeColourToolStripMenuItem and
        ' ResetToNoneToolStripMenuItem write. Its saved value therefore comes from those handlers
        ' or from a pick made in Panel_Click.
        CuC10.BackColor = My.Settings.CuC10
        ' The swatch and colour are read from the same setting so that what the user sees and what
        ' the grid paints with agree from the start.
        Primary_Colour.BackColor = My.Settings.Colour_Primary
        ' colour is assigned after the swatch. If reading the swatch setting throws, colour is
        ' still black and the swatch keeps its designer colour.
        colour = My.Settings.Colour_Primary
        ' The secondary swatch is restored for display only; it does not affect colour.
        Secondary_Colour.BackColor = My.Settings.Colour_Secondary
        ' Errors starting the worker or the timer jump to L2.
        On Error GoTo L2
        ' RunWorkerAsync throws InvalidOperationException if the worker is already busy. That
        ' lands in L2 and leaves Timer3 disabled, because the timer is only enabled after the
        ' worker has started.
        BackgroundWorker1.RunWorkerAsync()
        ' RunWorkerAsync returns at once and DoWork runs on a thread-pool thread, so from this
        ' line on the timer and the worker run side by side.
        Timer3.Enabled = True
        ' Errors in the flag reset and the OS check jump to L3.
        On Error GoTo L3
        ' Both flags are cleared at every start. The change is only in memory until a
        ' My.Settings.Save call writes it.
        My.Settings.confirmexit = False
        ' cloudupload is cleared in memory only, like confirmexit. In this class, only the No
        ' branch of Form1_FormClosing calls My.Settings.Save.
        My.Settings.cloudupload = False
        ' On .NET Framework, Environment.OSVersion reports the newest Windows version the
        ' application manifest declares support for. Without a Windows 10 entry in the manifest,
        ' Windows 10 reports major version 6 and the message below does not appear. With the
        ' entry, Windows 11 also reports major version 10 and gets the same message.
        Dim WinVerMajor As Integer = Environment.OSVersion.Version.Major
        ' Comparing the text "10" gives the same result as comparing the integer with 10.
        If WinVerMajor.ToString = "10" Then MsgBox("Pixel Art is not yet fully compatible with, nor officially supports Windows 10. Please be aware that errors may occur.", vbExclamation + vbOKOnly, "Unsupported Operating System")
        ' Errors while opening a file passed on the command line jump to L4, which shows the
        ' file-specific message.
        On Error GoTo L4
        ' Any command-line argument counts, not only a file path. This matches launching the
        ' program by opening a file from Explorer.
        If My.Application.CommandLineArgs.Count > 0 Then
            ' Both shared values are set before Form9.Show, so they are already in place when
            ' Form9 is created and shown.
            ExplorerLaunch = True
            ' ExplorerLaunch is set to True only here, and only when at least one argument was
            ' passed.
            ProjectCommand = "open"
            ' Form9.Show uses Form9's default instance and returns at once, so Form1 finishes
            ' loading while Form9 is open.
            Form9.Show()
            ' This Exit Sub has the same effect as the one after End If. Either way, normal flow
            ' never reaches the error labels.
            Exit Sub
        End If
        ' Needed so normal flow ends here rather than falling into L0 and showing an error message
        ' after a clean start.
        Exit Sub
' Each label shows a fixed code that identifies the start-up block that failed, then leaves Load.
' Exit Sub also clears the pending error.
L0:
        ' MZE-B1x1 marks a failure in the theme block.
        MsgBox("An error has occured (Error Code MZE-B1x1).", vbCritical, "An Error Has Occured")
        ' This Exit Sub keeps control from falling through into L1 and showing a second message
        ' for the same error.
        Exit Sub
L1:
        ' MZE-B1x2 marks a failure while restoring the palette slots or the swatch colours.
        MsgBox("An error has occured (Error Code MZE-B1x2).", vbCritical, "An Error Has Occured")
        Exit Sub
L2:
        ' MZE-B1x3 marks a failure while starting BackgroundWorker1 or enabling Timer3.
        MsgBox("An error has occured (Error Code MZE-B1x3).", vbCritical, "An Error Has Occured")
        Exit Sub
L3:
        ' MZE-B1x4 marks a failure while clearing the two flags or during the Windows version
        ' check, including the message box shown there.
        MsgBox("An error has occured (Error Code MZE-B1x4).", vbCritical, "An Error Has Occured")
        Exit Sub
' This label needs no Exit Sub of its own, because End Sub follows its message directly.
L4:
        MsgBox("Pixel Art was unable to open the selected file.", vbCritical, "Unable To Open File")
    End Sub

    ''' <summary>
    ''' Paint handler attached to the buttons in Form1_Load. It draws a 1-pixel white rectangle just
    ''' inside each button's edge, on top of what the button has already drawn.
    ''' </summary>
    Private Sub ButtonPaint _
        (ByVal sender As Object, ByVal e As PaintEventArgs)
        ' The sender is held as a Button so that its Width and Height are available for the
        ' rectangle below.
        Dim ButtonSender As Button
        ' CType throws InvalidCastException if this handler is ever attached to a control that is
        ' not a Button. Every control given it in Form1_Load is a Button.
        ButtonSender = CType(sender, Button)
        ' The pen is created and disposed on every paint. The Graphics object belongs to the event
        ' and is not disposed here.
        Using pn = New Pen(Color.White)
            ' DrawRectangle covers width + 1 pixels, so "- 3" sets the right and bottom lines in
            ' by one pixel, matching the left and top lines at 1. For a 75 by 23 button, the lines
            ' fall at x = 1 and x = 73, and at y = 1 and y = 21.
            e.Graphics.DrawRectangle(pn, 1, 1, ButtonSender.Width - 3, ButtonSender.Height - 3)
        End Using
    End Sub

    ''' <summary>
    ''' Picks the colour for slot CuC10. Choosing a slot colour changes only the slot, never colour
    ''' or the primary swatch.
    ''' </summary>
    Private Sub ChangeColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeColourToolStripMenuItem.Click
        ' A new ColorDialog is created on each click. It therefore opens on its default colour,
        ' black, rather than on the slot's current colour, and custom colours from an earlier
        ' dialog are not carried over.
        Dim colourchange As New ColorDialog
        ' Cancel leaves the slot and its setting unchanged. Any other result applies the chosen
        ' colour.
        If colourchange.ShowDialog = DialogResult.Cancel Then
            ' Returning on Cancel happens before the slot or its setting is touched. Closing the
            ' dialog with Esc or its close button therefore keeps the old colour.
            Exit Sub
        End If
        ' The slot shows the new colour at once. colour and the primary swatch keep their current
        ' values, so painting goes on with the old colour until the user selects this slot.
        CuC10.BackColor = colourchange.Color
        ' Kept in My.Settings so Form1_Load restores it on the next start. Whether it lasts beyond
        ' this run depends on a later My.Settings.Save.
        My.Settings.CuC10 = colourchange.Color
    End Sub

    ''' <summary>
    ''' Resets slot CuC10 to white, the value the rest of this form treats as an empty slot.
    ''' </summary>
    Private Sub ResetToNoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToNoneToolStripMenuItem.Click
        ' The setting and the slot both end up white. Form1_Load will restore this slot as white
        ' on the next start, provided settings are saved before then.
        My.Settings.CuC10 = Color.White
        ' Setting the control to white makes the change visible straight away; without this line
        ' the slot would look unchanged until the next start.
        CuC10.BackColor = Color.White
        ' The painting colour always goes back to black, together with its swatch, whichever slot
        ' it came from. This keeps colour and Primary_Colour.BackColor equal.
        colour = Color.Black
        ' The swatch is set right after colour, so the two never disagree once this handler
        ' returns. Example: painting in red and resetting CuC10 leaves both colour and the swatch
        ' black, even if red did not come from CuC10.
        Primary_Colour.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem1 picks the colour for slot CuC6. It behaves like
    ''' ChangeColourToolStripMenuItem_Click: Cancel changes nothing, and the chosen colour goes to
    ''' both the slot and its setting.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' As in the CuC10 handler, a new dialog is opened each time, starting on black with no
        ' custom colours from earlier picks.
        Dim colourchange As New ColorDialog
        ' Only Cancel leaves early. OK, the only other result a ColorDialog returns, goes on to
        ' apply the colour.
        If colourchange.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        ' The slot takes the chosen colour. Example: picking pure blue shows blue in CuC6 while
        ' colour stays whatever the grid was painting with.
        CuC6.BackColor = colourchange.Color
        ' Stored under CuC6, the setting Form1_Load reads into CuC6 on the next start.
        My.Settings.CuC6 = colourchange.Color
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem2 resets slot CuC6 to white and, like every reset, also puts the painting
    ''' colour and the primary swatch back to black.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' CuC6 is written as white, the value the reset handlers use for an empty slot.
        My.Settings.CuC6 = Color.White
        ' The control is set to match the setting, so the slot looks reset at once.
        CuC6.BackColor = Color.White
        ' The painting colour goes back to black whatever it was before, even if it was not taken
        ' from CuC6.
        colour = Color.Black
        ' The swatch follows colour, keeping what the user sees equal to what the next click
        ' paints.
        Primary_Colour.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem3 picks the colour for slot CuC7. Cancel changes nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' The same fresh-dialog pattern as the other pick handlers, here for slot CuC7.
        Dim colourchange As New ColorDialog
        ' Cancel returns before any change, so CuC7 and its setting keep their previous colour.
        If colourchange.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        ' Only the slot changes on screen; the painting colour and the primary swatch are left as
        ' they are.
        CuC7.BackColor = colourchange.Color
        ' Stored under CuC7, which Form1_Load reads back into CuC7 at start.
        My.Settings.CuC7 = colourchange.Color
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem4 resets slot CuC7 to white and puts the painting colour and the primary
    ''' swatch back to black.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Resetting CuC7 writes white to its setting first, so a restart after a save shows CuC7
        ' white.
        My.Settings.CuC7 = Color.White
        ' The slot control matches the setting immediately.
        CuC7.BackColor = Color.White
        ' As with every reset, colour goes back to black. A drawing in progress continues in black
        ' after this click.
        colour = Color.Black
        ' The swatch is set to black in the same handler, so colour and Primary_Colour.BackColor
        ' stay equal.
        Primary_Colour.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem5 picks the colour for slot CuC8. Cancel changes nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Handler for slot CuC8, built the same way as the other pick handlers: a new dialog per
        ' click, starting on black.
        Dim colourchange As New ColorDialog
        ' Only Cancel leaves early. Example: opening the dialog and pressing Esc leaves CuC8 at
        ' its previous colour, and its setting unchanged.
        If colourchange.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        ' The slot alone shows the chosen colour; painting keeps using colour.
        CuC8.BackColor = colourchange.Color
        ' Stored under CuC8, matching the line in Form1_Load that restores CuC8.
        My.Settings.CuC8 = colourchange.Color
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem6 resets slot CuC8 to white and puts the painting colour and the primary
    ''' swatch back to black.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' CuC8's setting becomes white, the empty-slot value also written by the other reset
        ' handlers.
        My.Settings.CuC8 = Color.White
        ' Kept in step with the setting so the slot looks reset right away.
        CuC8.BackColor = Color.White
        ' Painting falls back to black, the same value Form1_Load uses before the settings are
        ' read.
        colour = Color.Black
        ' Keeping the swatch black alongside colour means the next click paints the colour the
        ' swatch shows.
        Primary_Colour.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem7 picks the colour for slot CuC9. Cancel changes nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' Handler for slot CuC9, following the same pattern as the other pick handlers.
        Dim colourchange As New ColorDialog
        ' Cancel returns with nothing changed. Any confirmed choice, even the dialog's starting
        ' black, is applied below.
        If colourchange.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        ' Example: confirming the dialog without moving off its starting colour makes CuC9 black,
        ' because the dialog opens on black.
        CuC9.BackColor = colourchange.Color
        ' Stored under CuC9, the setting Form1_Load reads into CuC9.
        My.Settings.CuC9 = colourchange.Color
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem8 resets slot CuC9 to white and puts the painting colour and the primary
    ''' swatch back to black.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' CuC9's setting is written as white, the empty-slot value.
        My.Settings.CuC9 = Color.White
        ' The slot control matches its setting straight away.
        CuC9.BackColor = Color.White
        ' As in every reset handler, colour goes back to black whatever slot it came from.
        colour = Color.Black
        ' The swatch ends black together with colour, so the two agree when this handler returns.
        Primary_Colour.BackColor = Color.Black
    End Sub

End Class
