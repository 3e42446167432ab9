<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GridPanel400 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Panel82 = New System.Windows.Forms.Panel()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.Panel90 = New System.Windows.Forms.Panel()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.Panel92 = New System.Windows.Forms.Panel()
        Me.Panel93 = New System.Windows.Forms.Panel()
        Me.Panel94 = New System.Windows.Forms.Panel()
        Me.Panel95 = New System.Windows.Forms.Panel()
        Me.Panel96 = New System.Windows.Forms.Panel()
        Me.Panel97 = New System.Windows.Forms.Panel()
        Me.Panel98 = New System.Windows.Forms.Panel()
        Me.Panel99 = New System.Windows.Forms.Panel()
        Me.Panel100 = New System.Windows.Forms.Panel()
        Me.Panel101 = New System.Windows.Forms.Panel()
        Me.Panel102 = New System.Windows.Forms.Panel()
        Me.Panel103 = New System.Windows.Forms.Panel()
        Me.Panel104 = New System.Windows.Forms.Panel()
        Me.Panel105 = New System.Windows.Forms.Panel()
        Me.Panel106 = New System.Windows.Forms.Panel()
        Me.Panel107 = New System.Windows.Forms.Panel()
        Me.Panel108 = New System.Windows.Forms.Panel()
        Me.Panel109 = New System.Windows.Forms.Panel()
        Me.Panel110 = New System.Windows.Forms.Panel()
        Me.Panel111 = New System.Windows.Forms.Panel()
        Me.Panel112 = New System.Windows.Forms.Panel()
        Me.Panel113 = New System.Windows.Forms.Panel()
        Me.Panel114 = New System.Windows.Forms.Panel()
        Me.Panel115 = New System.Windows.Forms.Panel()
        Me.Panel116 = New System.Windows.Forms.Panel()
        Me.Panel117 = New System.Windows.Forms.Panel()
        Me.Panel118 = New System.Windows.Forms.Panel()
        Me.Panel119 = New System.Windows.Forms.Panel()
        Me.Panel120 = New System.Windows.Forms.Panel()
        Me.Panel121 = New System.Windows.Forms.Panel()
        Me.Panel122 = New System.Windows.Forms.Panel()
        Me.Panel123 = New System.Windows.Forms.Panel()
        Me.Panel124 = New System.Windows.Forms.Panel()
        Me.Panel125 = New System.Windows.Forms.Panel()
        Me.Panel126 = New System.Windows.Forms.Panel()
        Me.Panel127 = New System.Windows.Forms.Panel()
        Me.Panel128 = New System.Windows.Forms.Panel()
        Me.Panel129 = New System.Windows.Forms.Panel()
        Me.Panel130 = New System.Windows.Forms.Panel()
        Me.Panel131 = New System.Windows.Forms.Panel()
        Me.Panel132 = New System.Windows.Forms.Panel()
        Me.Panel133 = New System.Windows.Forms.Panel()
        Me.Panel134 = New System.Windows.Forms.Panel()
        Me.Panel135 = New System.Windows.Forms.Panel()
        Me.Panel136 = New System.Windows.Forms.Panel()
        Me.Panel137 = New System.Windows.Forms.Panel()
        Me.Panel138 = New System.Windows.Forms.Panel()
        Me.Panel139 = New System.Windows.Forms.Panel()
        Me.Panel140 = New System.Windows.Forms.Panel()
        Me.Panel141 = New System.Windows.Forms.Panel()
        Me.Panel142 = New System.Windows.Forms.Panel()
        Me.Panel143 = New System.Windows.Forms.Panel()
        Me.Panel144 = New System.Windows.Forms.Panel()
        Me.Panel145 = New System.Windows.Forms.Panel()
        Me.Panel146 = New System.Windows.Forms.Panel()
        Me.Panel147 = New System.Windows.Forms.Panel()
        Me.Panel148 = New System.Windows.Forms.Panel()
        Me.Panel149 = New System.Windows.Forms.Panel()
        Me.Panel150 = New System.Windows.Forms.Panel()
        Me.Panel151 = New System.Windows.Forms.Panel()
        Me.Panel152 = New System.Windows.Forms.Panel()
        Me.Panel153 = New System.Windows.Forms.Panel()
        Me.Panel154 = New System.Windows.Forms.Panel()
        Me.Panel155 = New System.Windows.Forms.Panel()
        Me.Panel156 = New System.Windows.Forms.Panel()
        Me.Panel157 = New System.Windows.Forms.Panel()
        Me.Panel158 = New System.Windows.Forms.Panel()
        Me.Panel159 = New System.Windows.Forms.Panel()
        Me.Panel160 = New System.Windows.Forms.Panel()
        Me.Panel161 = New System.Windows.Forms.Panel()
        Me.Panel162 = New System.Windows.Forms.Panel()
        Me.Panel163 = New System.Windows.Forms.Panel()
        Me.Panel164 = New System.Windows.Forms.Panel()
        Me.Panel165 = New System.Windows.Forms.Panel()
        Me.Panel166 = New System.Windows.Forms.Panel()
        Me.Panel167 = New System.Windows.Forms.Panel()
        Me.Panel168 = New System.Windows.Forms.Panel()
        Me.Panel169 = New System.Windows.Forms.Panel()
        Me.Panel170 = New System.Windows.Forms.Panel()
        Me.Panel171 = New System.Windows.Forms.Panel()
        Me.Panel172 = New System.Windows.Forms.Panel()
        Me.Panel173 = New System.Windows.Forms.Panel()
        Me.Panel174 = New System.Windows.Forms.Panel()
        Me.Panel175 = New System.Windows.Forms.Panel()
        Me.Panel176 = New System.Windows.Forms.Panel()
        Me.Panel177 = New System.Windows.Forms.Panel()
        Me.Panel178 = New System.Windows.Forms.Panel()
        Me.Panel179 = New System.Windows.Forms.Panel()
        Me.Panel180 = New System.Windows.Forms.Panel()
        Me.Panel181 = New System.Windows.Forms.Panel()
        Me.Panel182 = New System.Windows.Forms.Panel()
        Me.Panel183 = New System.Windows.Forms.Panel()
        Me.Panel184 = New System.Windows.Forms.Panel()
        Me.Panel185 = New System.Windows.Forms.Panel()
        Me.Panel186 = New System.Windows.Forms.Panel()
        Me.Panel187 = New System.Windows.Forms.Panel()
        Me.Panel188 = New System.Windows.Forms.Panel()
        Me.Panel189 = New System.Windows.Forms.Panel()
        Me.Panel190 = New System.Windows.Forms.Panel()
        Me.Panel191 = New System.Windows.Forms.Panel()
        Me.Panel192 = New System.Windows.Forms.Panel()
        Me.Panel193 = New System.Windows.Forms.Panel()
        Me.Panel194 = New System.Windows.Forms.Panel()
        Me.Panel195 = New System.Windows.Forms.Panel()
        Me.Panel196 = New System.Windows.Forms.Panel()
        Me.Panel197 = New System.Windows.Forms.Panel()
        Me.Panel198 = New System.Windows.Forms.Panel()
        Me.Panel199 = New System.Windows.Forms.Panel()
        Me.Panel200 = New System.Windows.Forms.Panel()
        Me.Panel201 = New System.Windows.Forms.Panel()
        Me.Panel202 = New System.Windows.Forms.Panel()
        Me.Panel203 = New System.Windows.Forms.Panel()
        Me.Panel204 = New System.Windows.Forms.Panel()
        Me.Panel205 = New System.Windows.Forms.Panel()
        Me.Panel206 = New System.Windows.Forms.Panel()
        Me.Panel207 = New System.Windows.Forms.Panel()
        Me.Panel208 = New System.Windows.Forms.Panel()
        Me.Panel209 = New System.Windows.Forms.Panel()
        Me.Panel210 = New System.Windows.Forms.Panel()
        Me.Panel211 = New System.Windows.Forms.Panel()
        Me.Panel212 = New System.Windows.Forms.Panel()
        Me.Panel213 = New System.Windows.Forms.Panel()
        Me.Panel214 = New System.Windows.Forms.Panel()
        Me.Panel215 = New System.Windows.Forms.Panel()
        Me.Panel216 = New System.Windows.Forms.Panel()
        Me.Panel217 = New System.Windows.Forms.Panel()
        Me.Panel218 = New System.Windows.Forms.Panel()
        Me.Panel219 = New System.Windows.Forms.Panel()
        Me.Panel220 = New System.Windows.Forms.Panel()
        Me.Panel221 = New System.Windows.Forms.Panel()
        Me.Panel222 = New System.Windows.Forms.Panel()
        Me.Panel223 = New System.Windows.Forms.Panel()
        Me.Panel224 = New System.Windows.Forms.Panel()
        Me.Panel225 = New System.Windows.Forms.Panel()
        Me.Panel226 = New System.Windows.Forms.Panel()
        Me.Panel227 = New System.Windows.Forms.Panel()
        Me.Panel228 = New System.Windows.Forms.Panel()
        Me.Panel229 = New System.Windows.Forms.Panel()
        Me.Panel230 = New System.Windows.Forms.Panel()
        Me.Panel231 = New System.Windows.Forms.Panel()
        Me.Panel232 = New System.Windows.Forms.Panel()
        Me.Panel233 = New System.Windows.Forms.Panel()
        Me.Panel234 = New System.Windows.Forms.Panel()
        Me.Panel235 = New System.Windows.Forms.Panel()
        Me.Panel236 = New System.Windows.Forms.Panel()
        Me.Panel237 = New System.Windows.Forms.Panel()
        Me.Panel238 = New System.Windows.Forms.Panel()
        Me.Panel239 = New System.Windows.Forms.Panel()
        Me.Panel240 = New System.Windows.Forms.Panel()
        Me.Panel241 = New System.Windows.Forms.Panel()
        Me.Panel242 = New System.Windows.Forms.Panel()
        Me.Panel243 = New System.Windows.Forms.Panel()
        Me.Panel244 = New System.Windows.Forms.Panel()
        Me.Panel245 = New System.Windows.Forms.Panel()
        Me.Panel246 = New System.Windows.Forms.Panel()
        Me.Panel247 = New System.Windows.Forms.Panel()
        Me.Panel248 = New System.Windows.Forms.Panel()
        Me.Panel249 = New System.Windows.Forms.Panel()
        Me.Panel250 = New System.Windows.Forms.Panel()
        Me.Panel251 = New System.Windows.Forms.Panel()
        Me.Panel252 = New System.Windows.Forms.Panel()
        Me.Panel253 = New System.Windows.Forms.Panel()
        Me.Panel254 = New System.Windows.Forms.Panel()
        Me.Panel255 = New System.Windows.Forms.Panel()
        Me.Panel256 = New System.Windows.Forms.Panel()
        Me.Panel257 = New System.Windows.Forms.Panel()
        Me.Panel258 = New System.Windows.Forms.Panel()
        Me.Panel259 = New System.Windows.Forms.Panel()
        Me.Panel260 = New System.Windows.Forms.Panel()
        Me.Panel261 = New System.Windows.Forms.Panel()
        Me.Panel262 = New System.Windows.Forms.Panel()
        Me.Panel263 = New System.Windows.Forms.Panel()
        Me.Panel264 = New System.Windows.Forms.Panel()
        Me.Panel265 = New System.Windows.Forms.Panel()
        Me.Panel266 = New System.Windows.Forms.Panel()
        Me.Panel267 = New System.Windows.Forms.Panel()
        Me.Panel268 = New System.Windows.Forms.Panel()
        Me.Panel269 = New System.Windows.Forms.Panel()
        Me.Panel270 = New System.Windows.Forms.Panel()
        Me.Panel271 = New System.Windows.Forms.Panel()
        Me.Panel272 = New System.Windows.Forms.Panel()
        Me.Panel273 = New System.Windows.Forms.Panel()
        Me.Panel274 = New System.Windows.Forms.Panel()
        Me.Panel275 = New System.Windows.Forms.Panel()
        Me.Panel276 = New System.Windows.Forms.Panel()
        Me.Panel277 = New System.Windows.Forms.Panel()
        Me.Panel278 = New System.Windows.Forms.Panel()
        Me.Panel279 = New System.Windows.Forms.Panel()
        Me.Panel280 = New System.Windows.Forms.Panel()
        Me.Panel281 = New System.Windows.Forms.Panel()
        Me.Panel282 = New System.Windows.Forms.Panel()
        Me.Panel283 = New System.Windows.Forms.Panel()
        Me.Panel284 = New System.Windows.Forms.Panel()
        Me.Panel285 = New System.Windows.Forms.Panel()
        Me.Panel286 = New System.Windows.Forms.Panel()
        Me.Panel287 = New System.Windows.Forms.Panel()
        Me.Panel288 = New System.Windows.Forms.Panel()
        Me.Panel289 = New System.Windows.Forms.Panel()
        Me.Panel290 = New System.Windows.Forms.Panel()
        Me.Panel291 = New System.Windows.Forms.Panel()
        Me.Panel292 = New System.Windows.Forms.Panel()
        Me.Panel293 = New System.Windows.Forms.Panel()
        Me.Panel294 = New System.Windows.Forms.Panel()
        Me.Panel295 = New System.Windows.Forms.Panel()
        Me.Panel296 = New System.Windows.Forms.Panel()
        Me.Panel297 = New System.Windows.Forms.Panel()
        Me.Panel298 = New System.Windows.Forms.Panel()
        Me.Panel299 = New System.Windows.Forms.Panel()
        Me.Panel300 = New System.Windows.Forms.Panel()
        Me.Panel301 = New System.Windows.Forms.Panel()
        Me.Panel302 = New System.Windows.Forms.Panel()
        Me.Panel303 = New System.Windows.Forms.Panel()
        Me.Panel304 = New System.Windows.Forms.Panel()
        Me.Panel305 = New System.Windows.Forms.Panel()
        Me.Panel306 = New System.Windows.Forms.Panel()
        Me.Panel307 = New System.Windows.Forms.Panel()
        Me.Panel308 = New System.Windows.Forms.Panel()
        Me.Panel309 = New System.Windows.Forms.Panel()
        Me.Panel310 = New System.Windows.Forms.Panel()
        Me.Panel311 = New System.Windows.Forms.Panel()
        Me.Panel312 = New System.Windows.Forms.Panel()
        Me.Panel313 = New System.Windows.Forms.Panel()
        Me.Panel314 = New System.Windows.Forms.Panel()
        Me.Panel315 = New System.Windows.Forms.Panel()
        Me.Panel316 = New System.Windows.Forms.Panel()
        Me.Panel317 = New System.Windows.Forms.Panel()
        Me.Panel318 = New System.Windows.Forms.Panel()
        Me.Panel319 = New System.Windows.Forms.Panel()
        Me.Panel320 = New System.Windows.Forms.Panel()
        Me.Panel321 = New System.Windows.Forms.Panel()
        Me.Panel322 = New System.Windows.Forms.Panel()
        Me.Panel323 = New System.Windows.Forms.Panel()
        Me.Panel324 = New System.Windows.Forms.Panel()
        Me.Panel325 = New System.Windows.Forms.Panel()
        Me.Panel326 = New System.Windows.Forms.Panel()
        Me.Panel327 = New System.Windows.Forms.Panel()
        Me.Panel328 = New System.Windows.Forms.Panel()
        Me.Panel329 = New System.Windows.Forms.Panel()
        Me.Panel330 = New System.Windows.Forms.Panel()
        Me.Panel331 = New System.Windows.Forms.Panel()
        Me.Panel332 = New System.Windows.Forms.Panel()
        Me.Panel333 = New System.Windows.Forms.Panel()
        Me.Panel334 = New System.Windows.Forms.Panel()
        Me.Panel335 = New System.Windows.Forms.Panel()
        Me.Panel336 = New System.Windows.Forms.Panel()
        Me.Panel337 = New System.Windows.Forms.Panel()
        Me.Panel338 = New System.Windows.Forms.Panel()
        Me.Panel339 = New System.Windows.Forms.Panel()
        Me.Panel340 = New System.Windows.Forms.Panel()
        Me.Panel341 = New System.Windows.Forms.Panel()
        Me.Panel342 = New System.Windows.Forms.Panel()
        Me.Panel343 = New System.Windows.Forms.Panel()
        Me.Panel344 = New System.Windows.Forms.Panel()
        Me.Panel345 = New System.Windows.Forms.Panel()
        Me.Panel346 = New System.Windows.Forms.Panel()
        Me.Panel347 = New System.Windows.Forms.Panel()
        Me.Panel348 = New System.Windows.Forms.Panel()
        Me.Panel349 = New System.Windows.Forms.Panel()
        Me.Panel350 = New System.Windows.Forms.Panel()
        Me.Panel351 = New System.Windows.Forms.Panel()
        Me.Panel352 = New System.Windows.Forms.Panel()
        Me.Panel353 = New System.Windows.Forms.Panel()
        Me.Panel354 = New System.Windows.Forms.Panel()
        Me.Panel355 = New System.Windows.Forms.Panel()
        Me.Panel356 = New System.Windows.Forms.Panel()
        Me.Panel357 = New System.Windows.Forms.Panel()
        Me.Panel358 = New System.Windows.Forms.Panel()
        Me.Panel359 = New System.Windows.Forms.Panel()
        Me.Panel360 = New System.Windows.Forms.Panel()
        Me.Panel361 = New System.Windows.Forms.Panel()
        Me.Panel362 = New System.Windows.Forms.Panel()
        Me.Panel363 = New System.Windows.Forms.Panel()
        Me.Panel364 = New System.Windows.Forms.Panel()
        Me.Panel365 = New System.Windows.Forms.Panel()
        Me.Panel366 = New System.Windows.Forms.Panel()
        Me.Panel367 = New System.Windows.Forms.Panel()
        Me.Panel368 = New System.Windows.Forms.Panel()
        Me.Panel369 = New System.Windows.Forms.Panel()
        Me.Panel370 = New System.Windows.Forms.Panel()
        Me.Panel371 = New System.Windows.Forms.Panel()
        Me.Panel372 = New System.Windows.Forms.Panel()
        Me.Panel373 = New System.Windows.Forms.Panel()
        Me.Panel374 = New System.Windows.Forms.Panel()
        Me.Panel375 = New System.Windows.Forms.Panel()
        Me.Panel376 = New System.Windows.Forms.Panel()
        Me.Panel377 = New System.Windows.Forms.Panel()
        Me.Panel378 = New System.Windows.Forms.Panel()
        Me.Panel379 = New System.Windows.Forms.Panel()
        Me.Panel380 = New System.Windows.Forms.Panel()
        Me.Panel381 = New System.Windows.Forms.Panel()
        Me.Panel382 = New System.Windows.Forms.Panel()
        Me.Panel383 = New System.Windows.Forms.Panel()
        Me.Panel384 = New System.Windows.Forms.Panel()
        Me.Panel385 = New System.Windows.Forms.Panel()
        Me.Panel386 = New System.Windows.Forms.Panel()
        Me.Panel387 = New System.Windows.Forms.Panel()
        Me.Panel388 = New System.Windows.Forms.Panel()
        Me.Panel389 = New System.Windows.Forms.Panel()
        Me.Panel390 = New System.Windows.Forms.Panel()
        Me.Panel391 = New System.Windows.Forms.Panel()
        Me.Panel392 = New System.Windows.Forms.Panel()
        Me.Panel393 = New System.Windows.Forms.Panel()
        Me.Panel394 = New System.Windows.Forms.Panel()
        Me.Panel395 = New System.Windows.Forms.Panel()
        Me.Panel396 = New System.Windows.Forms.Panel()
        Me.Panel397 = New System.Windows.Forms.Panel()
        Me.Panel398 = New System.Windows.Forms.Panel()
        Me.Panel399 = New System.Windows.Forms.Panel()
        Me.Panel400 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel400.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1500
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Untitled"
        Me.SaveFileDialog1.Filter = "BMP (*.bmp)|*.bmp|JPG (*.jpg)|*.jpg|PNG (*.png)|*.png"
        Me.SaveFileDialog1.Title = "Save As Image"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(281, 281)
        Me.PictureBox1.TabIndex = 401
        Me.PictureBox1.TabStop = False
        '
        'GridPanel400
        '
        Me.GridPanel400.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GridPanel400.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GridPanel400.Controls.Add(Me.Panel1)
        Me.GridPanel400.Controls.Add(Me.Panel2)
        Me.GridPanel400.Controls.Add(Me.Panel3)
        Me.GridPanel400.Controls.Add(Me.Panel4)
        Me.GridPanel400.Controls.Add(Me.Panel5)
        Me.GridPanel400.Controls.Add(Me.Panel6)
        Me.GridPanel400.Controls.Add(Me.Panel7)
        Me.GridPanel400.Controls.Add(Me.Panel8)
        Me.GridPanel400.Controls.Add(Me.Panel9)
        Me.GridPanel400.Controls.Add(Me.Panel10)
        Me.GridPanel400.Controls.Add(Me.Panel11)
        Me.GridPanel400.Controls.Add(Me.Panel12)
        Me.GridPanel400.Controls.Add(Me.Panel13)
        Me.GridPanel400.Controls.Add(Me.Panel14)
        Me.GridPanel400.Controls.Add(Me.Panel15)
        Me.GridPanel400.Controls.Add(Me.Panel16)
        Me.GridPanel400.Controls.Add(Me.Panel17)
        Me.GridPanel400.Controls.Add(Me.Panel18)
        Me.GridPanel400.Controls.Add(Me.Panel19)
        Me.GridPanel400.Controls.Add(Me.Panel20)
        Me.GridPanel400.Controls.Add(Me.Panel21)
        Me.GridPanel400.Controls.Add(Me.Panel22)
        Me.GridPanel400.Controls.Add(Me.Panel23)
        Me.GridPanel400.Controls.Add(Me.Panel24)
        Me.GridPanel400.Controls.Add(Me.Panel25)
        Me.GridPanel400.Controls.Add(Me.Panel26)
        Me.GridPanel400.Controls.Add(Me.Panel27)
        Me.GridPanel400.Controls.Add(Me.Panel28)
        Me.GridPanel400.Controls.Add(Me.Panel29)
        Me.GridPanel400.Controls.Add(Me.Panel30)
        Me.GridPanel400.Controls.Add(Me.Panel31)
        Me.GridPanel400.Controls.Add(Me.Panel32)
        Me.GridPanel400.Controls.Add(Me.Panel33)
        Me.GridPanel400.Controls.Add(Me.Panel34)
        Me.GridPanel400.Controls.Add(Me.Panel35)
        Me.GridPanel400.Controls.Add(Me.Panel36)
        Me.GridPanel400.Controls.Add(Me.Panel37)
        Me.GridPanel400.Controls.Add(Me.Panel38)
        Me.GridPanel400.Controls.Add(Me.Panel39)
        Me.GridPanel400.Controls.Add(Me.Panel40)
        Me.GridPanel400.Controls.Add(Me.Panel41)
        Me.GridPanel400.Controls.Add(Me.Panel42)
        Me.GridPanel400.Controls.Add(Me.Panel43)
        Me.GridPanel400.Controls.Add(Me.Panel44)
        Me.GridPanel400.Controls.Add(Me.Panel45)
        Me.GridPanel400.Controls.Add(Me.Panel46)
        Me.GridPanel400.Controls.Add(Me.Panel47)
        Me.GridPanel400.Controls.Add(Me.Panel48)
        Me.GridPanel400.Controls.Add(Me.Panel49)
        Me.GridPanel400.Controls.Add(Me.Panel50)
        Me.GridPanel400.Controls.Add(Me.Panel51)
        Me.GridPanel400.Controls.Add(Me.Panel52)
        Me.GridPanel400.Controls.Add(Me.Panel53)
        Me.GridPanel400.Controls.Add(Me.Panel54)
        Me.GridPanel400.Controls.Add(Me.Panel55)
        Me.GridPanel400.Controls.Add(Me.Panel56)
        Me.GridPanel400.Controls.Add(Me.Panel57)
        Me.GridPanel400.Controls.Add(Me.Panel58)
        Me.GridPanel400.Controls.Add(Me.Panel59)
        Me.GridPanel400.Controls.Add(Me.Panel60)
        Me.GridPanel400.Controls.Add(Me.Panel61)
        Me.GridPanel400.Controls.Add(Me.Panel62)
        Me.GridPanel400.Controls.Add(Me.Panel63)
        Me.GridPanel400.Controls.Add(Me.Panel64)
        Me.GridPanel400.Controls.Add(Me.Panel65)
        Me.GridPanel400.Controls.Add(Me.Panel66)
        Me.GridPanel400.Controls.Add(Me.Panel67)
        Me.GridPanel400.Controls.Add(Me.Panel68)
        Me.GridPanel400.Controls.Add(Me.Panel69)
        Me.GridPanel400.Controls.Add(Me.Panel70)
        Me.GridPanel400.Controls.Add(Me.Panel71)
        Me.GridPanel400.Controls.Add(Me.Panel72)
        Me.GridPanel400.Controls.Add(Me.Panel73)
        Me.GridPanel400.Controls.Add(Me.Panel74)
        Me.GridPanel400.Controls.Add(Me.Panel75)
        Me.GridPanel400.Controls.Add(Me.Panel76)
        Me.GridPanel400.Controls.Add(Me.Panel77)
        Me.GridPanel400.Controls.Add(Me.Panel78)
        Me.GridPanel400.Controls.Add(Me.Panel79)
        Me.GridPanel400.Controls.Add(Me.Panel80)
        Me.GridPanel400.Controls.Add(Me.Panel81)
        Me.GridPanel400.Controls.Add(Me.Panel82)
        Me.GridPanel400.Controls.Add(Me.Panel83)
        Me.GridPanel400.Controls.Add(Me.Panel84)
        Me.GridPanel400.Controls.Add(Me.Panel85)
        Me.GridPanel400.Controls.Add(Me.Panel86)
        Me.GridPanel400.Controls.Add(Me.Panel87)
        Me.GridPanel400.Controls.Add(Me.Panel88)
        Me.GridPanel400.Controls.Add(Me.Panel89)
        Me.GridPanel400.Controls.Add(Me.Panel90)
        Me.GridPanel400.Controls.Add(Me.Panel91)
        Me.GridPanel400.Controls.Add(Me.Panel92)
        Me.GridPanel400.Controls.Add(Me.Panel93)
        Me.GridPanel400.Controls.Add(Me.Panel94)
        Me.GridPanel400.Controls.Add(Me.Panel95)
        Me.GridPanel400.Controls.Add(Me.Panel96)
        Me.GridPanel400.Controls.Add(Me.Panel97)
        Me.GridPanel400.Controls.Add(Me.Panel98)
        Me.GridPanel400.Controls.Add(Me.Panel99)
        Me.GridPanel400.Controls.Add(Me.Panel100)
        Me.GridPanel400.Controls.Add(Me.Panel101)
        Me.GridPanel400.Controls.Add(Me.Panel102)
        Me.GridPanel400.Controls.Add(Me.Panel103)
        Me.GridPanel400.Controls.Add(Me.Panel104)
        Me.GridPanel400.Controls.Add(Me.Panel105)
        Me.GridPanel400.Controls.Add(Me.Panel106)
        Me.GridPanel400.Controls.Add(Me.Panel107)
        Me.GridPanel400.Controls.Add(Me.Panel108)
        Me.GridPanel400.Controls.Add(Me.Panel109)
        Me.GridPanel400.Controls.Add(Me.Panel110)
        Me.GridPanel400.Controls.Add(Me.Panel111)
        Me.GridPanel400.Controls.Add(Me.Panel112)
        Me.GridPanel400.Controls.Add(Me.Panel113)
        Me.GridPanel400.Controls.Add(Me.Panel114)
        Me.GridPanel400.Controls.Add(Me.Panel115)
        Me.GridPanel400.Controls.Add(Me.Panel116)
        Me.GridPanel400.Controls.Add(Me.Panel117)
        Me.GridPanel400.Controls.Add(Me.Panel118)
        Me.GridPanel400.Controls.Add(Me.Panel119)
        Me.GridPanel400.Controls.Add(Me.Panel120)
        Me.GridPanel400.Controls.Add(Me.Panel121)
        Me.GridPanel400.Controls.Add(Me.Panel122)
        Me.GridPanel400.Controls.Add(Me.Panel123)
        Me.GridPanel400.Controls.Add(Me.Panel124)
        Me.GridPanel400.Controls.Add(Me.Panel125)
        Me.GridPanel400.Controls.Add(Me.Panel126)
        Me.GridPanel400.Controls.Add(Me.Panel127)
        Me.GridPanel400.Controls.Add(Me.Panel128)
        Me.GridPanel400.Controls.Add(Me.Panel129)
        Me.GridPanel400.Controls.Add(Me.Panel130)
        Me.GridPanel400.Controls.Add(Me.Panel131)
        Me.GridPanel400.Controls.Add(Me.Panel132)
        Me.GridPanel400.Controls.Add(Me.Panel133)
        Me.GridPanel400.Controls.Add(Me.Panel134)
        Me.GridPanel400.Controls.Add(Me.Panel135)
        Me.GridPanel400.Controls.Add(Me.Panel136)
        Me.GridPanel400.Controls.Add(Me.Panel137)
        Me.GridPanel400.Controls.Add(Me.Panel138)
        Me.GridPanel400.Controls.Add(Me.Panel139)
        Me.GridPanel400.Controls.Add(Me.Panel140)
        Me.GridPanel400.Controls.Add(Me.Panel141)
        Me.GridPanel400.Controls.Add(Me.Panel142)
        Me.GridPanel400.Controls.Add(Me.Panel143)
        Me.GridPanel400.Controls.Add(Me.Panel144)
        Me.GridPanel400.Controls.Add(Me.Panel145)
        Me.GridPanel400.Controls.Add(Me.Panel146)
        Me.GridPanel400.Controls.Add(Me.Panel147)
        Me.GridPanel400.Controls.Add(Me.Panel148)
        Me.GridPanel400.Controls.Add(Me.Panel149)
        Me.GridPanel400.Controls.Add(Me.Panel150)
        Me.GridPanel400.Controls.Add(Me.Panel151)
        Me.GridPanel400.Controls.Add(Me.Panel152)
        Me.GridPanel400.Controls.Add(Me.Panel153)
        Me.GridPanel400.Controls.Add(Me.Panel154)
        Me.GridPanel400.Controls.Add(Me.Panel155)
        Me.GridPanel400.Controls.Add(Me.Panel156)
        Me.GridPanel400.Controls.Add(Me.Panel157)
        Me.GridPanel400.Controls.Add(Me.Panel158)
        Me.GridPanel400.Controls.Add(Me.Panel159)
        Me.GridPanel400.Controls.Add(Me.Panel160)
        Me.GridPanel400.Controls.Add(Me.Panel161)
        Me.GridPanel400.Controls.Add(Me.Panel162)
        Me.GridPanel400.Controls.Add(Me.Panel163)
        Me.GridPanel400.Controls.Add(Me.Panel164)
        Me.GridPanel400.Controls.Add(Me.Panel165)
        Me.GridPanel400.Controls.Add(Me.Panel166)
        Me.GridPanel400.Controls.Add(Me.Panel167)
        Me.GridPanel400.Controls.Add(Me.Panel168)
        Me.GridPanel400.Controls.Add(Me.Panel169)
        Me.GridPanel400.Controls.Add(Me.Panel170)
        Me.GridPanel400.Controls.Add(Me.Panel171)
        Me.GridPanel400.Controls.Add(Me.Panel172)
        Me.GridPanel400.Controls.Add(Me.Panel173)
        Me.GridPanel400.Controls.Add(Me.Panel174)
        Me.GridPanel400.Controls.Add(Me.Panel175)
        Me.GridPanel400.Controls.Add(Me.Panel176)
        Me.GridPanel400.Controls.Add(Me.Panel177)
        Me.GridPanel400.Controls.Add(Me.Panel178)
        Me.GridPanel400.Controls.Add(Me.Panel179)
        Me.GridPanel400.Controls.Add(Me.Panel180)
        Me.GridPanel400.Controls.Add(Me.Panel181)
        Me.GridPanel400.Controls.Add(Me.Panel182)
        Me.GridPanel400.Controls.Add(Me.Panel183)
        Me.GridPanel400.Controls.Add(Me.Panel184)
        Me.GridPanel400.Controls.Add(Me.Panel185)
        Me.GridPanel400.Controls.Add(Me.Panel186)
        Me.GridPanel400.Controls.Add(Me.Panel187)
        Me.GridPanel400.Controls.Add(Me.Panel188)
        Me.GridPanel400.Controls.Add(Me.Panel189)
        Me.GridPanel400.Controls.Add(Me.Panel190)
        Me.GridPanel400.Controls.Add(Me.Panel191)
        Me.GridPanel400.Controls.Add(Me.Panel192)
        Me.GridPanel400.Controls.Add(Me.Panel193)
        Me.GridPanel400.Controls.Add(Me.Panel194)
        Me.GridPanel400.Controls.Add(Me.Panel195)
        Me.GridPanel400.Controls.Add(Me.Panel196)
        Me.GridPanel400.Controls.Add(Me.Panel197)
        Me.GridPanel400.Controls.Add(Me.Panel198)
        Me.GridPanel400.Controls.Add(Me.Panel199)
        Me.GridPanel400.Controls.Add(Me.Panel200)
        Me.GridPanel400.Controls.Add(Me.Panel201)
        Me.GridPanel400.Controls.Add(Me.Panel202)
        Me.GridPanel400.Controls.Add(Me.Panel203)
        Me.GridPanel400.Controls.Add(Me.Panel204)
        Me.GridPanel400.Controls.Add(Me.Panel205)
        Me.GridPanel400.Controls.Add(Me.Panel206)
        Me.GridPanel400.Controls.Add(Me.Panel207)
        Me.GridPanel400.Controls.Add(Me.Panel208)
        Me.GridPanel400.Controls.Add(Me.Panel209)
        Me.GridPanel400.Controls.Add(Me.Panel210)
        Me.GridPanel400.Controls.Add(Me.Panel211)
        Me.GridPanel400.Controls.Add(Me.Panel212)
        Me.GridPanel400.Controls.Add(Me.Panel213)
        Me.GridPanel400.Controls.Add(Me.Panel214)
        Me.GridPanel400.Controls.Add(Me.Panel215)
        Me.GridPanel400.Controls.Add(Me.Panel216)
        Me.GridPanel400.Controls.Add(Me.Panel217)
        Me.GridPanel400.Controls.Add(Me.Panel218)
        Me.GridPanel400.Controls.Add(Me.Panel219)
        Me.GridPanel400.Controls.Add(Me.Panel220)
        Me.GridPanel400.Controls.Add(Me.Panel221)
        Me.GridPanel400.Controls.Add(Me.Panel222)
        Me.GridPanel400.Controls.Add(Me.Panel223)
        Me.GridPanel400.Controls.Add(Me.Panel224)
        Me.GridPanel400.Controls.Add(Me.Panel225)
        Me.GridPanel400.Controls.Add(Me.Panel226)
        Me.GridPanel400.Controls.Add(Me.Panel227)
        Me.GridPanel400.Controls.Add(Me.Panel228)
        Me.GridPanel400.Controls.Add(Me.Panel229)
        Me.GridPanel400.Controls.Add(Me.Panel230)
        Me.GridPanel400.Controls.Add(Me.Panel231)
        Me.GridPanel400.Controls.Add(Me.Panel232)
        Me.GridPanel400.Controls.Add(Me.Panel233)
        Me.GridPanel400.Controls.Add(Me.Panel234)
        Me.GridPanel400.Controls.Add(Me.Panel235)
        Me.GridPanel400.Controls.Add(Me.Panel236)
        Me.GridPanel400.Controls.Add(Me.Panel237)
        Me.GridPanel400.Controls.Add(Me.Panel238)
        Me.GridPanel400.Controls.Add(Me.Panel239)
        Me.GridPanel400.Controls.Add(Me.Panel240)
        Me.GridPanel400.Controls.Add(Me.Panel241)
        Me.GridPanel400.Controls.Add(Me.Panel242)
        Me.GridPanel400.Controls.Add(Me.Panel243)
        Me.GridPanel400.Controls.Add(Me.Panel244)
        Me.GridPanel400.Controls.Add(Me.Panel245)
        Me.GridPanel400.Controls.Add(Me.Panel246)
        Me.GridPanel400.Controls.Add(Me.Panel247)
        Me.GridPanel400.Controls.Add(Me.Panel248)
        Me.GridPanel400.Controls.Add(Me.Panel249)
        Me.GridPanel400.Controls.Add(Me.Panel250)
        Me.GridPanel400.Controls.Add(Me.Panel251)
        Me.GridPanel400.Controls.Add(Me.Panel252)
        Me.GridPanel400.Controls.Add(Me.Panel253)
        Me.GridPanel400.Controls.Add(Me.Panel254)
        Me.GridPanel400.Controls.Add(Me.Panel255)
        Me.GridPanel400.Controls.Add(Me.Panel256)
        Me.GridPanel400.Controls.Add(Me.Panel257)
        Me.GridPanel400.Controls.Add(Me.Panel258)
        Me.GridPanel400.Controls.Add(Me.Panel259)
        Me.GridPanel400.Controls.Add(Me.Panel260)
        Me.GridPanel400.Controls.Add(Me.Panel261)
        Me.GridPanel400.Controls.Add(Me.Panel262)
        Me.GridPanel400.Controls.Add(Me.Panel263)
        Me.GridPanel400.Controls.Add(Me.Panel264)
        Me.GridPanel400.Controls.Add(Me.Panel265)
        Me.GridPanel400.Controls.Add(Me.Panel266)
        Me.GridPanel400.Controls.Add(Me.Panel267)
        Me.GridPanel400.Controls.Add(Me.Panel268)
        Me.GridPanel400.Controls.Add(Me.Panel269)
        Me.GridPanel400.Controls.Add(Me.Panel270)
        Me.GridPanel400.Controls.Add(Me.Panel271)
        Me.GridPanel400.Controls.Add(Me.Panel272)
        Me.GridPanel400.Controls.Add(Me.Panel273)
        Me.GridPanel400.Controls.Add(Me.Panel274)
        Me.GridPanel400.Controls.Add(Me.Panel275)
        Me.GridPanel400.Controls.Add(Me.Panel276)
        Me.GridPanel400.Controls.Add(Me.Panel277)
        Me.GridPanel400.Controls.Add(Me.Panel278)
        Me.GridPanel400.Controls.Add(Me.Panel279)
        Me.GridPanel400.Controls.Add(Me.Panel280)
        Me.GridPanel400.Controls.Add(Me.Panel281)
        Me.GridPanel400.Controls.Add(Me.Panel282)
        Me.GridPanel400.Controls.Add(Me.Panel283)
        Me.GridPanel400.Controls.Add(Me.Panel284)
        Me.GridPanel400.Controls.Add(Me.Panel285)
        Me.GridPanel400.Controls.Add(Me.Panel286)
        Me.GridPanel400.Controls.Add(Me.Panel287)
        Me.GridPanel400.Controls.Add(Me.Panel288)
        Me.GridPanel400.Controls.Add(Me.Panel289)
        Me.GridPanel400.Controls.Add(Me.Panel290)
        Me.GridPanel400.Controls.Add(Me.Panel291)
        Me.GridPanel400.Controls.Add(Me.Panel292)
        Me.GridPanel400.Controls.Add(Me.Panel293)
        Me.GridPanel400.Controls.Add(Me.Panel294)
        Me.GridPanel400.Controls.Add(Me.Panel295)
        Me.GridPanel400.Controls.Add(Me.Panel296)
        Me.GridPanel400.Controls.Add(Me.Panel297)
        Me.GridPanel400.Controls.Add(Me.Panel298)
        Me.GridPanel400.Controls.Add(Me.Panel299)
        Me.GridPanel400.Controls.Add(Me.Panel300)
        Me.GridPanel400.Controls.Add(Me.Panel301)
        Me.GridPanel400.Controls.Add(Me.Panel302)
        Me.GridPanel400.Controls.Add(Me.Panel303)
        Me.GridPanel400.Controls.Add(Me.Panel304)
        Me.GridPanel400.Controls.Add(Me.Panel305)
        Me.GridPanel400.Controls.Add(Me.Panel306)
        Me.GridPanel400.Controls.Add(Me.Panel307)
        Me.GridPanel400.Controls.Add(Me.Panel308)
        Me.GridPanel400.Controls.Add(Me.Panel309)
        Me.GridPanel400.Controls.Add(Me.Panel310)
        Me.GridPanel400.Controls.Add(Me.Panel311)
        Me.GridPanel400.Controls.Add(Me.Panel312)
        Me.GridPanel400.Controls.Add(Me.Panel313)
        Me.GridPanel400.Controls.Add(Me.Panel314)
        Me.GridPanel400.Controls.Add(Me.Panel315)
        Me.GridPanel400.Controls.Add(Me.Panel316)
        Me.GridPanel400.Controls.Add(Me.Panel317)
        Me.GridPanel400.Controls.Add(Me.Panel318)
        Me.GridPanel400.Controls.Add(Me.Panel319)
        Me.GridPanel400.Controls.Add(Me.Panel320)
        Me.GridPanel400.Controls.Add(Me.Panel321)
        Me.GridPanel400.Controls.Add(Me.Panel322)
        Me.GridPanel400.Controls.Add(Me.Panel323)
        Me.GridPanel400.Controls.Add(Me.Panel324)
        Me.GridPanel400.Controls.Add(Me.Panel325)
        Me.GridPanel400.Controls.Add(Me.Panel326)
        Me.GridPanel400.Controls.Add(Me.Panel327)
        Me.GridPanel400.Controls.Add(Me.Panel328)
        Me.GridPanel400.Controls.Add(Me.Panel329)
        Me.GridPanel400.Controls.Add(Me.Panel330)
        Me.GridPanel400.Controls.Add(Me.Panel331)
        Me.GridPanel400.Controls.Add(Me.Panel332)
        Me.GridPanel400.Controls.Add(Me.Panel333)
        Me.GridPanel400.Controls.Add(Me.Panel334)
        Me.GridPanel400.Controls.Add(Me.Panel335)
        Me.GridPanel400.Controls.Add(Me.Panel336)
        Me.GridPanel400.Controls.Add(Me.Panel337)
        Me.GridPanel400.Controls.Add(Me.Panel338)
        Me.GridPanel400.Controls.Add(Me.Panel339)
        Me.GridPanel400.Controls.Add(Me.Panel340)
        Me.GridPanel400.Controls.Add(Me.Panel341)
        Me.GridPanel400.Controls.Add(Me.Panel342)
        Me.GridPanel400.Controls.Add(Me.Panel343)
        Me.GridPanel400.Controls.Add(Me.Panel344)
        Me.GridPanel400.Controls.Add(Me.Panel345)
        Me.GridPanel400.Controls.Add(Me.Panel346)
        Me.GridPanel400.Controls.Add(Me.Panel347)
        Me.GridPanel400.Controls.Add(Me.Panel348)
        Me.GridPanel400.Controls.Add(Me.Panel349)
        Me.GridPanel400.Controls.Add(Me.Panel350)
        Me.GridPanel400.Controls.Add(Me.Panel351)
        Me.GridPanel400.Controls.Add(Me.Panel352)
        Me.GridPanel400.Controls.Add(Me.Panel353)
        Me.GridPanel400.Controls.Add(Me.Panel354)
        Me.GridPanel400.Controls.Add(Me.Panel355)
        Me.GridPanel400.Controls.Add(Me.Panel356)
        Me.GridPanel400.Controls.Add(Me.Panel357)
        Me.GridPanel400.Controls.Add(Me.Panel358)
        Me.GridPanel400.Controls.Add(Me.Panel359)
        Me.GridPanel400.Controls.Add(Me.Panel360)
        Me.GridPanel400.Controls.Add(Me.Panel361)
        Me.GridPanel400.Controls.Add(Me.Panel362)
        Me.GridPanel400.Controls.Add(Me.Panel363)
        Me.GridPanel400.Controls.Add(Me.Panel364)
        Me.GridPanel400.Controls.Add(Me.Panel365)
        Me.GridPanel400.Controls.Add(Me.Panel366)
        Me.GridPanel400.Controls.Add(Me.Panel367)
        Me.GridPanel400.Controls.Add(Me.Panel368)
        Me.GridPanel400.Controls.Add(Me.Panel369)
        Me.GridPanel400.Controls.Add(Me.Panel370)
        Me.GridPanel400.Controls.Add(Me.Panel371)
        Me.GridPanel400.Controls.Add(Me.Panel372)
        Me.GridPanel400.Controls.Add(Me.Panel373)
        Me.GridPanel400.Controls.Add(Me.Panel374)
        Me.GridPanel400.Controls.Add(Me.Panel375)
        Me.GridPanel400.Controls.Add(Me.Panel376)
        Me.GridPanel400.Controls.Add(Me.Panel377)
        Me.GridPanel400.Controls.Add(Me.Panel378)
        Me.GridPanel400.Controls.Add(Me.Panel379)
        Me.GridPanel400.Controls.Add(Me.Panel380)
        Me.GridPanel400.Controls.Add(Me.Panel381)
        Me.GridPanel400.Controls.Add(Me.Panel382)
        Me.GridPanel400.Controls.Add(Me.Panel383)
        Me.GridPanel400.Controls.Add(Me.Panel384)
        Me.GridPanel400.Controls.Add(Me.Panel385)
        Me.GridPanel400.Controls.Add(Me.Panel386)
        Me.GridPanel400.Controls.Add(Me.Panel387)
        Me.GridPanel400.Controls.Add(Me.Panel388)
        Me.GridPanel400.Controls.Add(Me.Panel389)
        Me.GridPanel400.Controls.Add(Me.Panel390)
        Me.GridPanel400.Controls.Add(Me.Panel391)
        Me.GridPanel400.Controls.Add(Me.Panel392)
        Me.GridPanel400.Controls.Add(Me.Panel393)
        Me.GridPanel400.Controls.Add(Me.Panel394)
        Me.GridPanel400.Controls.Add(Me.Panel395)
        Me.GridPanel400.Controls.Add(Me.Panel396)
        Me.GridPanel400.Controls.Add(Me.Panel397)
        Me.GridPanel400.Controls.Add(Me.Panel398)
        Me.GridPanel400.Controls.Add(Me.Panel399)
        Me.GridPanel400.Controls.Add(Me.Panel400)
        Me.GridPanel400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridPanel400.Location = New System.Drawing.Point(0, 0)
        Me.GridPanel400.Name = "GridPanel400"
        Me.GridPanel400.Size = New System.Drawing.Size(281, 281)
        Me.GridPanel400.TabIndex = 402
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 15)
        Me.Panel1.TabIndex = 32
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Location = New System.Drawing.Point(14, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(15, 15)
        Me.Panel2.TabIndex = 33
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Location = New System.Drawing.Point(28, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 15)
        Me.Panel3.TabIndex = 34
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel4.Location = New System.Drawing.Point(42, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(15, 15)
        Me.Panel4.TabIndex = 35
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel5.Location = New System.Drawing.Point(56, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(15, 15)
        Me.Panel5.TabIndex = 36
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel6.Location = New System.Drawing.Point(70, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(15, 15)
        Me.Panel6.TabIndex = 37
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel7.Location = New System.Drawing.Point(84, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(15, 15)
        Me.Panel7.TabIndex = 38
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel8.Location = New System.Drawing.Point(98, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(15, 15)
        Me.Panel8.TabIndex = 39
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel9.Location = New System.Drawing.Point(112, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(15, 15)
        Me.Panel9.TabIndex = 40
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel10.Location = New System.Drawing.Point(126, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(15, 15)
        Me.Panel10.TabIndex = 41
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel11.Location = New System.Drawing.Point(140, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(15, 15)
        Me.Panel11.TabIndex = 42
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel12.Location = New System.Drawing.Point(154, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(15, 15)
        Me.Panel12.TabIndex = 43
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel13.Location = New System.Drawing.Point(168, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(15, 15)
        Me.Panel13.TabIndex = 44
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel14.Location = New System.Drawing.Point(182, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(15, 15)
        Me.Panel14.TabIndex = 45
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel15.Location = New System.Drawing.Point(196, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(15, 15)
        Me.Panel15.TabIndex = 46
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel16.Location = New System.Drawing.Point(210, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(15, 15)
        Me.Panel16.TabIndex = 47
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel17.Location = New System.Drawing.Point(224, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(15, 15)
        Me.Panel17.TabIndex = 48
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel18.Location = New System.Drawing.Point(238, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(15, 15)
        Me.Panel18.TabIndex = 49
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel19.Location = New System.Drawing.Point(252, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(15, 15)
        Me.Panel19.TabIndex = 50
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel20.Location = New System.Drawing.Point(266, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(15, 15)
        Me.Panel20.TabIndex = 51
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel21.Location = New System.Drawing.Point(266, 14)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(15, 15)
        Me.Panel21.TabIndex = 71
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel22.Location = New System.Drawing.Point(252, 14)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(15, 15)
        Me.Panel22.TabIndex = 70
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel23.Location = New System.Drawing.Point(238, 14)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(15, 15)
        Me.Panel23.TabIndex = 69
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel24.Location = New System.Drawing.Point(224, 14)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(15, 15)
        Me.Panel24.TabIndex = 68
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel25.Location = New System.Drawing.Point(210, 14)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(15, 15)
        Me.Panel25.TabIndex = 67
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.White
        Me.Panel26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel26.Location = New System.Drawing.Point(196, 14)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(15, 15)
        Me.Panel26.TabIndex = 66
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel27.Location = New System.Drawing.Point(182, 14)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(15, 15)
        Me.Panel27.TabIndex = 65
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel28.Location = New System.Drawing.Point(168, 14)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(15, 15)
        Me.Panel28.TabIndex = 64
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel29.Location = New System.Drawing.Point(154, 14)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(15, 15)
        Me.Panel29.TabIndex = 63
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel30.Location = New System.Drawing.Point(140, 14)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(15, 15)
        Me.Panel30.TabIndex = 62
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.White
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel31.Location = New System.Drawing.Point(126, 14)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(15, 15)
        Me.Panel31.TabIndex = 61
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel32.Location = New System.Drawing.Point(112, 14)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(15, 15)
        Me.Panel32.TabIndex = 60
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel33.Location = New System.Drawing.Point(98, 14)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(15, 15)
        Me.Panel33.TabIndex = 59
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel34.Location = New System.Drawing.Point(84, 14)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(15, 15)
        Me.Panel34.TabIndex = 58
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel35.Location = New System.Drawing.Point(70, 14)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(15, 15)
        Me.Panel35.TabIndex = 57
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel36.Location = New System.Drawing.Point(56, 14)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(15, 15)
        Me.Panel36.TabIndex = 56
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.White
        Me.Panel37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel37.Location = New System.Drawing.Point(42, 14)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(15, 15)
        Me.Panel37.TabIndex = 55
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel38.Location = New System.Drawing.Point(28, 14)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(15, 15)
        Me.Panel38.TabIndex = 54
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.White
        Me.Panel39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel39.Location = New System.Drawing.Point(14, 14)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(15, 15)
        Me.Panel39.TabIndex = 53
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.White
        Me.Panel40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel40.Location = New System.Drawing.Point(0, 14)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(15, 15)
        Me.Panel40.TabIndex = 52
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.White
        Me.Panel41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel41.Location = New System.Drawing.Point(266, 28)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(15, 15)
        Me.Panel41.TabIndex = 91
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.White
        Me.Panel42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel42.Location = New System.Drawing.Point(252, 28)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(15, 15)
        Me.Panel42.TabIndex = 90
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.White
        Me.Panel43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel43.Location = New System.Drawing.Point(238, 28)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(15, 15)
        Me.Panel43.TabIndex = 89
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.White
        Me.Panel44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel44.Location = New System.Drawing.Point(224, 28)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(15, 15)
        Me.Panel44.TabIndex = 88
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.White
        Me.Panel45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel45.Location = New System.Drawing.Point(210, 28)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(15, 15)
        Me.Panel45.TabIndex = 87
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.White
        Me.Panel46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel46.Location = New System.Drawing.Point(196, 28)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(15, 15)
        Me.Panel46.TabIndex = 86
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel47.Location = New System.Drawing.Point(182, 28)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(15, 15)
        Me.Panel47.TabIndex = 85
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.White
        Me.Panel48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel48.Location = New System.Drawing.Point(168, 28)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(15, 15)
        Me.Panel48.TabIndex = 84
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.White
        Me.Panel49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel49.Location = New System.Drawing.Point(154, 28)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(15, 15)
        Me.Panel49.TabIndex = 83
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel50.Location = New System.Drawing.Point(140, 28)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(15, 15)
        Me.Panel50.TabIndex = 82
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.White
        Me.Panel51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel51.Location = New System.Drawing.Point(126, 28)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(15, 15)
        Me.Panel51.TabIndex = 81
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.White
        Me.Panel52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel52.Location = New System.Drawing.Point(112, 28)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(15, 15)
        Me.Panel52.TabIndex = 80
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.White
        Me.Panel53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel53.Location = New System.Drawing.Point(98, 28)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(15, 15)
        Me.Panel53.TabIndex = 79
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.White
        Me.Panel54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel54.Location = New System.Drawing.Point(84, 28)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(15, 15)
        Me.Panel54.TabIndex = 78
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.White
        Me.Panel55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel55.Location = New System.Drawing.Point(70, 28)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(15, 15)
        Me.Panel55.TabIndex = 77
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.White
        Me.Panel56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel56.Location = New System.Drawing.Point(56, 28)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(15, 15)
        Me.Panel56.TabIndex = 76
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.White
        Me.Panel57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel57.Location = New System.Drawing.Point(42, 28)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(15, 15)
        Me.Panel57.TabIndex = 75
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.White
        Me.Panel58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel58.Location = New System.Drawing.Point(28, 28)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(15, 15)
        Me.Panel58.TabIndex = 74
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.White
        Me.Panel59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel59.Location = New System.Drawing.Point(14, 28)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(15, 15)
        Me.Panel59.TabIndex = 73
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.White
        Me.Panel60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel60.Location = New System.Drawing.Point(0, 28)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(15, 15)
        Me.Panel60.TabIndex = 72
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.White
        Me.Panel61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel61.Location = New System.Drawing.Point(266, 42)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(15, 15)
        Me.Panel61.TabIndex = 111
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.White
        Me.Panel62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel62.Location = New System.Drawing.Point(252, 42)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(15, 15)
        Me.Panel62.TabIndex = 110
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.White
        Me.Panel63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel63.Location = New System.Drawing.Point(238, 42)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(15, 15)
        Me.Panel63.TabIndex = 109
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.White
        Me.Panel64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel64.Location = New System.Drawing.Point(224, 42)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(15, 15)
        Me.Panel64.TabIndex = 108
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.White
        Me.Panel65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel65.Location = New System.Drawing.Point(210, 42)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(15, 15)
        Me.Panel65.TabIndex = 107
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.White
        Me.Panel66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel66.Location = New System.Drawing.Point(196, 42)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(15, 15)
        Me.Panel66.TabIndex = 106
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.White
        Me.Panel67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel67.Location = New System.Drawing.Point(182, 42)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(15, 15)
        Me.Panel67.TabIndex = 105
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.White
        Me.Panel68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel68.Location = New System.Drawing.Point(168, 42)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(15, 15)
        Me.Panel68.TabIndex = 104
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.White
        Me.Panel69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel69.Location = New System.Drawing.Point(154, 42)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(15, 15)
        Me.Panel69.TabIndex = 103
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.White
        Me.Panel70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel70.Location = New System.Drawing.Point(140, 42)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(15, 15)
        Me.Panel70.TabIndex = 102
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.White
        Me.Panel71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel71.Location = New System.Drawing.Point(126, 42)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(15, 15)
        Me.Panel71.TabIndex = 101
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.White
        Me.Panel72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel72.Location = New System.Drawing.Point(112, 42)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(15, 15)
        Me.Panel72.TabIndex = 100
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.White
        Me.Panel73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel73.Location = New System.Drawing.Point(98, 42)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(15, 15)
        Me.Panel73.TabIndex = 99
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.White
        Me.Panel74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel74.Location = New System.Drawing.Point(84, 42)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(15, 15)
        Me.Panel74.TabIndex = 98
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.White
        Me.Panel75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel75.Location = New System.Drawing.Point(70, 42)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(15, 15)
        Me.Panel75.TabIndex = 97
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.White
        Me.Panel76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel76.Location = New System.Drawing.Point(56, 42)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(15, 15)
        Me.Panel76.TabIndex = 96
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.White
        Me.Panel77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel77.Location = New System.Drawing.Point(42, 42)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(15, 15)
        Me.Panel77.TabIndex = 95
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.White
        Me.Panel78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel78.Location = New System.Drawing.Point(28, 42)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(15, 15)
        Me.Panel78.TabIndex = 94
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.White
        Me.Panel79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel79.Location = New System.Drawing.Point(14, 42)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(15, 15)
        Me.Panel79.TabIndex = 93
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.White
        Me.Panel80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel80.Location = New System.Drawing.Point(0, 42)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(15, 15)
        Me.Panel80.TabIndex = 92
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.White
        Me.Panel81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel81.Location = New System.Drawing.Point(266, 56)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(15, 15)
        Me.Panel81.TabIndex = 131
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.White
        Me.Panel82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel82.Location = New System.Drawing.Point(252, 56)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(15, 15)
        Me.Panel82.TabIndex = 130
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.White
        Me.Panel83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel83.Location = New System.Drawing.Point(238, 56)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(15, 15)
        Me.Panel83.TabIndex = 129
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.White
        Me.Panel84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel84.Location = New System.Drawing.Point(224, 56)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(15, 15)
        Me.Panel84.TabIndex = 128
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.White
        Me.Panel85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel85.Location = New System.Drawing.Point(210, 56)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(15, 15)
        Me.Panel85.TabIndex = 127
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.White
        Me.Panel86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel86.Location = New System.Drawing.Point(196, 56)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(15, 15)
        Me.Panel86.TabIndex = 126
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.White
        Me.Panel87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel87.Location = New System.Drawing.Point(182, 56)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(15, 15)
        Me.Panel87.TabIndex = 125
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.White
        Me.Panel88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel88.Location = New System.Drawing.Point(168, 56)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(15, 15)
        Me.Panel88.TabIndex = 124
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.White
        Me.Panel89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel89.Location = New System.Drawing.Point(154, 56)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(15, 15)
        Me.Panel89.TabIndex = 123
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.White
        Me.Panel90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel90.Location = New System.Drawing.Point(140, 56)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(15, 15)
        Me.Panel90.TabIndex = 122
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.White
        Me.Panel91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel91.Location = New System.Drawing.Point(126, 56)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(15, 15)
        Me.Panel91.TabIndex = 121
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.White
        Me.Panel92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel92.Location = New System.Drawing.Point(112, 56)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(15, 15)
        Me.Panel92.TabIndex = 120
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.White
        Me.Panel93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel93.Location = New System.Drawing.Point(98, 56)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(15, 15)
        Me.Panel93.TabIndex = 119
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.White
        Me.Panel94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel94.Location = New System.Drawing.Point(84, 56)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(15, 15)
        Me.Panel94.TabIndex = 118
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.White
        Me.Panel95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel95.Location = New System.Drawing.Point(70, 56)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(15, 15)
        Me.Panel95.TabIndex = 117
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.White
        Me.Panel96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel96.Location = New System.Drawing.Point(56, 56)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(15, 15)
        Me.Panel96.TabIndex = 116
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.Color.White
        Me.Panel97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel97.Location = New System.Drawing.Point(42, 56)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(15, 15)
        Me.Panel97.TabIndex = 115
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.White
        Me.Panel98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel98.Location = New System.Drawing.Point(28, 56)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(15, 15)
        Me.Panel98.TabIndex = 114
        '
        'Panel99
        '
        Me.Panel99.BackColor = System.Drawing.Color.White
        Me.Panel99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel99.Location = New System.Drawing.Point(14, 56)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(15, 15)
        Me.Panel99.TabIndex = 113
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.White
        Me.Panel100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel100.Location = New System.Drawing.Point(0, 56)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(15, 15)
        Me.Panel100.TabIndex = 112
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.White
        Me.Panel101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel101.Location = New System.Drawing.Point(266, 70)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(15, 15)
        Me.Panel101.TabIndex = 151
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.White
        Me.Panel102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel102.Location = New System.Drawing.Point(252, 70)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(15, 15)
        Me.Panel102.TabIndex = 150
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.White
        Me.Panel103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel103.Location = New System.Drawing.Point(238, 70)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(15, 15)
        Me.Panel103.TabIndex = 149
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.White
        Me.Panel104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel104.Location = New System.Drawing.Point(224, 70)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(15, 15)
        Me.Panel104.TabIndex = 148
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.White
        Me.Panel105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel105.Location = New System.Drawing.Point(210, 70)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(15, 15)
        Me.Panel105.TabIndex = 147
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.White
        Me.Panel106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel106.Location = New System.Drawing.Point(196, 70)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(15, 15)
        Me.Panel106.TabIndex = 146
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.White
        Me.Panel107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel107.Location = New System.Drawing.Point(182, 70)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(15, 15)
        Me.Panel107.TabIndex = 145
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.White
        Me.Panel108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel108.Location = New System.Drawing.Point(168, 70)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(15, 15)
        Me.Panel108.TabIndex = 144
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.White
        Me.Panel109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel109.Location = New System.Drawing.Point(154, 70)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(15, 15)
        Me.Panel109.TabIndex = 143
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.White
        Me.Panel110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel110.Location = New System.Drawing.Point(140, 70)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(15, 15)
        Me.Panel110.TabIndex = 142
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.White
        Me.Panel111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel111.Location = New System.Drawing.Point(126, 70)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(15, 15)
        Me.Panel111.TabIndex = 141
        '
        'Panel112
        '
        Me.Panel112.BackColor = System.Drawing.Color.White
        Me.Panel112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel112.Location = New System.Drawing.Point(112, 70)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(15, 15)
        Me.Panel112.TabIndex = 140
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.White
        Me.Panel113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel113.Location = New System.Drawing.Point(98, 70)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(15, 15)
        Me.Panel113.TabIndex = 139
        '
        'Panel114
        '
        Me.Panel114.BackColor = System.Drawing.Color.White
        Me.Panel114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel114.Location = New System.Drawing.Point(84, 70)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(15, 15)
        Me.Panel114.TabIndex = 138
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.White
        Me.Panel115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel115.Location = New System.Drawing.Point(70, 70)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(15, 15)
        Me.Panel115.TabIndex = 137
        '
        'Panel116
        '
        Me.Panel116.BackColor = System.Drawing.Color.White
        Me.Panel116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel116.Location = New System.Drawing.Point(56, 70)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(15, 15)
        Me.Panel116.TabIndex = 136
        '
        'Panel117
        '
        Me.Panel117.BackColor = System.Drawing.Color.White
        Me.Panel117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel117.Location = New System.Drawing.Point(42, 70)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(15, 15)
        Me.Panel117.TabIndex = 135
        '
        'Panel118
        '
        Me.Panel118.BackColor = System.Drawing.Color.White
        Me.Panel118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel118.Location = New System.Drawing.Point(28, 70)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(15, 15)
        Me.Panel118.TabIndex = 134
        '
        'Panel119
        '
        Me.Panel119.BackColor = System.Drawing.Color.White
        Me.Panel119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel119.Location = New System.Drawing.Point(14, 70)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(15, 15)
        Me.Panel119.TabIndex = 133
        '
        'Panel120
        '
        Me.Panel120.BackColor = System.Drawing.Color.White
        Me.Panel120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel120.Location = New System.Drawing.Point(0, 70)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(15, 15)
        Me.Panel120.TabIndex = 132
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.Color.White
        Me.Panel121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel121.Location = New System.Drawing.Point(266, 84)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(15, 15)
        Me.Panel121.TabIndex = 171
        '
        'Panel122
        '
        Me.Panel122.BackColor = System.Drawing.Color.White
        Me.Panel122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel122.Location = New System.Drawing.Point(252, 84)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(15, 15)
        Me.Panel122.TabIndex = 170
        '
        'Panel123
        '
        Me.Panel123.BackColor = System.Drawing.Color.White
        Me.Panel123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel123.Location = New System.Drawing.Point(238, 84)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(15, 15)
        Me.Panel123.TabIndex = 169
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.White
        Me.Panel124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel124.Location = New System.Drawing.Point(224, 84)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(15, 15)
        Me.Panel124.TabIndex = 168
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.White
        Me.Panel125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel125.Location = New System.Drawing.Point(210, 84)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(15, 15)
        Me.Panel125.TabIndex = 167
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.White
        Me.Panel126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel126.Location = New System.Drawing.Point(196, 84)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(15, 15)
        Me.Panel126.TabIndex = 166
        '
        'Panel127
        '
        Me.Panel127.BackColor = System.Drawing.Color.White
        Me.Panel127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel127.Location = New System.Drawing.Point(182, 84)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(15, 15)
        Me.Panel127.TabIndex = 165
        '
        'Panel128
        '
        Me.Panel128.BackColor = System.Drawing.Color.White
        Me.Panel128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel128.Location = New System.Drawing.Point(168, 84)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(15, 15)
        Me.Panel128.TabIndex = 164
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.White
        Me.Panel129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel129.Location = New System.Drawing.Point(154, 84)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(15, 15)
        Me.Panel129.TabIndex = 163
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.White
        Me.Panel130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel130.Location = New System.Drawing.Point(140, 84)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(15, 15)
        Me.Panel130.TabIndex = 162
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.White
        Me.Panel131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel131.Location = New System.Drawing.Point(126, 84)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(15, 15)
        Me.Panel131.TabIndex = 161
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.White
        Me.Panel132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel132.Location = New System.Drawing.Point(112, 84)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(15, 15)
        Me.Panel132.TabIndex = 160
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.White
        Me.Panel133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel133.Location = New System.Drawing.Point(98, 84)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(15, 15)
        Me.Panel133.TabIndex = 159
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.White
        Me.Panel134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel134.Location = New System.Drawing.Point(84, 84)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(15, 15)
        Me.Panel134.TabIndex = 158
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.White
        Me.Panel135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel135.Location = New System.Drawing.Point(70, 84)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(15, 15)
        Me.Panel135.TabIndex = 157
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.White
        Me.Panel136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel136.Location = New System.Drawing.Point(56, 84)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(15, 15)
        Me.Panel136.TabIndex = 156
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.White
        Me.Panel137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel137.Location = New System.Drawing.Point(42, 84)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(15, 15)
        Me.Panel137.TabIndex = 155
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.White
        Me.Panel138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel138.Location = New System.Drawing.Point(28, 84)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(15, 15)
        Me.Panel138.TabIndex = 154
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.White
        Me.Panel139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel139.Location = New System.Drawing.Point(14, 84)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(15, 15)
        Me.Panel139.TabIndex = 153
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.White
        Me.Panel140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel140.Location = New System.Drawing.Point(0, 84)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(15, 15)
        Me.Panel140.TabIndex = 152
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.White
        Me.Panel141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel141.Location = New System.Drawing.Point(266, 98)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(15, 15)
        Me.Panel141.TabIndex = 191
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.White
        Me.Panel142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel142.Location = New System.Drawing.Point(252, 98)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(15, 15)
        Me.Panel142.TabIndex = 190
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.White
        Me.Panel143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel143.Location = New System.Drawing.Point(238, 98)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(15, 15)
        Me.Panel143.TabIndex = 189
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.White
        Me.Panel144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel144.Location = New System.Drawing.Point(224, 98)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(15, 15)
        Me.Panel144.TabIndex = 188
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.White
        Me.Panel145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel145.Location = New System.Drawing.Point(210, 98)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(15, 15)
        Me.Panel145.TabIndex = 187
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.White
        Me.Panel146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel146.Location = New System.Drawing.Point(196, 98)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(15, 15)
        Me.Panel146.TabIndex = 186
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.White
        Me.Panel147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel147.Location = New System.Drawing.Point(182, 98)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(15, 15)
        Me.Panel147.TabIndex = 185
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.White
        Me.Panel148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel148.Location = New System.Drawing.Point(168, 98)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(15, 15)
        Me.Panel148.TabIndex = 184
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.White
        Me.Panel149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel149.Location = New System.Drawing.Point(154, 98)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(15, 15)
        Me.Panel149.TabIndex = 183
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.White
        Me.Panel150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel150.Location = New System.Drawing.Point(140, 98)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(15, 15)
        Me.Panel150.TabIndex = 182
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.White
        Me.Panel151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel151.Location = New System.Drawing.Point(126, 98)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(15, 15)
        Me.Panel151.TabIndex = 181
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.White
        Me.Panel152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel152.Location = New System.Drawing.Point(112, 98)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(15, 15)
        Me.Panel152.TabIndex = 180
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.White
        Me.Panel153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel153.Location = New System.Drawing.Point(98, 98)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(15, 15)
        Me.Panel153.TabIndex = 179
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.White
        Me.Panel154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel154.Location = New System.Drawing.Point(84, 98)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(15, 15)
        Me.Panel154.TabIndex = 178
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.White
        Me.Panel155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel155.Location = New System.Drawing.Point(70, 98)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(15, 15)
        Me.Panel155.TabIndex = 177
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.White
        Me.Panel156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel156.Location = New System.Drawing.Point(56, 98)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(15, 15)
        Me.Panel156.TabIndex = 176
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.White
        Me.Panel157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel157.Location = New System.Drawing.Point(42, 98)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(15, 15)
        Me.Panel157.TabIndex = 175
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.White
        Me.Panel158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel158.Location = New System.Drawing.Point(28, 98)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(15, 15)
        Me.Panel158.TabIndex = 174
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.White
        Me.Panel159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel159.Location = New System.Drawing.Point(14, 98)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(15, 15)
        Me.Panel159.TabIndex = 173
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.White
        Me.Panel160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel160.Location = New System.Drawing.Point(0, 98)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(15, 15)
        Me.Panel160.TabIndex = 172
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.White
        Me.Panel161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel161.Location = New System.Drawing.Point(266, 112)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(15, 15)
        Me.Panel161.TabIndex = 211
        '
        'Panel162
        '
        Me.Panel162.BackColor = System.Drawing.Color.White
        Me.Panel162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel162.Location = New System.Drawing.Point(252, 112)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(15, 15)
        Me.Panel162.TabIndex = 210
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.White
        Me.Panel163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel163.Location = New System.Drawing.Point(238, 112)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(15, 15)
        Me.Panel163.TabIndex = 209
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.White
        Me.Panel164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel164.Location = New System.Drawing.Point(224, 112)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(15, 15)
        Me.Panel164.TabIndex = 208
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.White
        Me.Panel165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel165.Location = New System.Drawing.Point(210, 112)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(15, 15)
        Me.Panel165.TabIndex = 207
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.White
        Me.Panel166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel166.Location = New System.Drawing.Point(196, 112)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(15, 15)
        Me.Panel166.TabIndex = 206
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.White
        Me.Panel167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel167.Location = New System.Drawing.Point(182, 112)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(15, 15)
        Me.Panel167.TabIndex = 205
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.White
        Me.Panel168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel168.Location = New System.Drawing.Point(168, 112)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(15, 15)
        Me.Panel168.TabIndex = 204
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.White
        Me.Panel169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel169.Location = New System.Drawing.Point(154, 112)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(15, 15)
        Me.Panel169.TabIndex = 203
        '
        'Panel170
        '
        Me.Panel170.BackColor = System.Drawing.Color.White
        Me.Panel170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel170.Location = New System.Drawing.Point(140, 112)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(15, 15)
        Me.Panel170.TabIndex = 202
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.White
        Me.Panel171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel171.Location = New System.Drawing.Point(126, 112)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(15, 15)
        Me.Panel171.TabIndex = 201
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.White
        Me.Panel172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel172.Location = New System.Drawing.Point(112, 112)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(15, 15)
        Me.Panel172.TabIndex = 200
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.White
        Me.Panel173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel173.Location = New System.Drawing.Point(98, 112)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(15, 15)
        Me.Panel173.TabIndex = 199
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.White
        Me.Panel174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel174.Location = New System.Drawing.Point(84, 112)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(15, 15)
        Me.Panel174.TabIndex = 198
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.Color.White
        Me.Panel175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel175.Location = New System.Drawing.Point(70, 112)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(15, 15)
        Me.Panel175.TabIndex = 197
        '
        'Panel176
        '
        Me.Panel176.BackColor = System.Drawing.Color.White
        Me.Panel176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel176.Location = New System.Drawing.Point(56, 112)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(15, 15)
        Me.Panel176.TabIndex = 196
        '
        'Panel177
        '
        Me.Panel177.BackColor = System.Drawing.Color.White
        Me.Panel177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel177.Location = New System.Drawing.Point(42, 112)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(15, 15)
        Me.Panel177.TabIndex = 195
        '
        'Panel178
        '
        Me.Panel178.BackColor = System.Drawing.Color.White
        Me.Panel178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel178.Location = New System.Drawing.Point(28, 112)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(15, 15)
        Me.Panel178.TabIndex = 194
        '
        'Panel179
        '
        Me.Panel179.BackColor = System.Drawing.Color.White
        Me.Panel179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel179.Location = New System.Drawing.Point(14, 112)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(15, 15)
        Me.Panel179.TabIndex = 193
        '
        'Panel180
        '
        Me.Panel180.BackColor = System.Drawing.Color.White
        Me.Panel180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel180.Location = New System.Drawing.Point(0, 112)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(15, 15)
        Me.Panel180.TabIndex = 192
        '
        'Panel181
        '
        Me.Panel181.BackColor = System.Drawing.Color.White
        Me.Panel181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel181.Location = New System.Drawing.Point(266, 126)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(15, 15)
        Me.Panel181.TabIndex = 231
        '
        'Panel182
        '
        Me.Panel182.BackColor = System.Drawing.Color.White
        Me.Panel182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel182.Location = New System.Drawing.Point(252, 126)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(15, 15)
        Me.Panel182.TabIndex = 230
        '
        'Panel183
        '
        Me.Panel183.BackColor = System.Drawing.Color.White
        Me.Panel183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel183.Location = New System.Drawing.Point(238, 126)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(15, 15)
        Me.Panel183.TabIndex = 229
        '
        'Panel184
        '
        Me.Panel184.BackColor = System.Drawing.Color.White
        Me.Panel184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel184.Location = New System.Drawing.Point(224, 126)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(15, 15)
        Me.Panel184.TabIndex = 228
        '
        'Panel185
        '
        Me.Panel185.BackColor = System.Drawing.Color.White
        Me.Panel185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel185.Location = New System.Drawing.Point(210, 126)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(15, 15)
        Me.Panel185.TabIndex = 227
        '
        'Panel186
        '
        Me.Panel186.BackColor = System.Drawing.Color.White
        Me.Panel186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel186.Location = New System.Drawing.Point(196, 126)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(15, 15)
        Me.Panel186.TabIndex = 226
        '
        'Panel187
        '
        Me.Panel187.BackColor = System.Drawing.Color.White
        Me.Panel187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel187.Location = New System.Drawing.Point(182, 126)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(15, 15)
        Me.Panel187.TabIndex = 225
        '
        'Panel188
        '
        Me.Panel188.BackColor = System.Drawing.Color.White
        Me.Panel188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel188.Location = New System.Drawing.Point(168, 126)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New System.Drawing.Size(15, 15)
        Me.Panel188.TabIndex = 224
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.White
        Me.Panel189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel189.Location = New System.Drawing.Point(154, 126)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(15, 15)
        Me.Panel189.TabIndex = 223
        '
        'Panel190
        '
        Me.Panel190.BackColor = System.Drawing.Color.White
        Me.Panel190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel190.Location = New System.Drawing.Point(140, 126)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(15, 15)
        Me.Panel190.TabIndex = 222
        '
        'Panel191
        '
        Me.Panel191.BackColor = System.Drawing.Color.White
        Me.Panel191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel191.Location = New System.Drawing.Point(126, 126)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(15, 15)
        Me.Panel191.TabIndex = 221
        '
        'Panel192
        '
        Me.Panel192.BackColor = System.Drawing.Color.White
        Me.Panel192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel192.Location = New System.Drawing.Point(112, 126)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(15, 15)
        Me.Panel192.TabIndex = 220
        '
        'Panel193
        '
        Me.Panel193.BackColor = System.Drawing.Color.White
        Me.Panel193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel193.Location = New System.Drawing.Point(98, 126)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(15, 15)
        Me.Panel193.TabIndex = 219
        '
        'Panel194
        '
        Me.Panel194.BackColor = System.Drawing.Color.White
        Me.Panel194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel194.Location = New System.Drawing.Point(84, 126)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(15, 15)
        Me.Panel194.TabIndex = 218
        '
        'Panel195
        '
        Me.Panel195.BackColor = System.Drawing.Color.White
        Me.Panel195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel195.Location = New System.Drawing.Point(70, 126)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(15, 15)
        Me.Panel195.TabIndex = 217
        '
        'Panel196
        '
        Me.Panel196.BackColor = System.Drawing.Color.White
        Me.Panel196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel196.Location = New System.Drawing.Point(56, 126)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(15, 15)
        Me.Panel196.TabIndex = 216
        '
        'Panel197
        '
        Me.Panel197.BackColor = System.Drawing.Color.White
        Me.Panel197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel197.Location = New System.Drawing.Point(42, 126)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(15, 15)
        Me.Panel197.TabIndex = 215
        '
        'Panel198
        '
        Me.Panel198.BackColor = System.Drawing.Color.White
        Me.Panel198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel198.Location = New System.Drawing.Point(28, 126)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(15, 15)
        Me.Panel198.TabIndex = 214
        '
        'Panel199
        '
        Me.Panel199.BackColor = System.Drawing.Color.White
        Me.Panel199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel199.Location = New System.Drawing.Point(14, 126)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(15, 15)
        Me.Panel199.TabIndex = 213
        '
        'Panel200
        '
        Me.Panel200.BackColor = System.Drawing.Color.White
        Me.Panel200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel200.Location = New System.Drawing.Point(0, 126)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(15, 15)
        Me.Panel200.TabIndex = 212
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.White
        Me.Panel201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel201.Location = New System.Drawing.Point(266, 140)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(15, 15)
        Me.Panel201.TabIndex = 251
        '
        'Panel202
        '
        Me.Panel202.BackColor = System.Drawing.Color.White
        Me.Panel202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel202.Location = New System.Drawing.Point(252, 140)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(15, 15)
        Me.Panel202.TabIndex = 250
        '
        'Panel203
        '
        Me.Panel203.BackColor = System.Drawing.Color.White
        Me.Panel203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel203.Location = New System.Drawing.Point(238, 140)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(15, 15)
        Me.Panel203.TabIndex = 249
        '
        'Panel204
        '
        Me.Panel204.BackColor = System.Drawing.Color.White
        Me.Panel204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel204.Location = New System.Drawing.Point(224, 140)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(15, 15)
        Me.Panel204.TabIndex = 248
        '
        'Panel205
        '
        Me.Panel205.BackColor = System.Drawing.Color.White
        Me.Panel205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel205.Location = New System.Drawing.Point(210, 140)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(15, 15)
        Me.Panel205.TabIndex = 247
        '
        'Panel206
        '
        Me.Panel206.BackColor = System.Drawing.Color.White
        Me.Panel206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel206.Location = New System.Drawing.Point(196, 140)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(15, 15)
        Me.Panel206.TabIndex = 246
        '
        'Panel207
        '
        Me.Panel207.BackColor = System.Drawing.Color.White
        Me.Panel207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel207.Location = New System.Drawing.Point(182, 140)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(15, 15)
        Me.Panel207.TabIndex = 245
        '
        'Panel208
        '
        Me.Panel208.BackColor = System.Drawing.Color.White
        Me.Panel208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel208.Location = New System.Drawing.Point(168, 140)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(15, 15)
        Me.Panel208.TabIndex = 244
        '
        'Panel209
        '
        Me.Panel209.BackColor = System.Drawing.Color.White
        Me.Panel209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel209.Location = New System.Drawing.Point(154, 140)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(15, 15)
        Me.Panel209.TabIndex = 243
        '
        'Panel210
        '
        Me.Panel210.BackColor = System.Drawing.Color.White
        Me.Panel210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel210.Location = New System.Drawing.Point(140, 140)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(15, 15)
        Me.Panel210.TabIndex = 242
        '
        'Panel211
        '
        Me.Panel211.BackColor = System.Drawing.Color.White
        Me.Panel211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel211.Location = New System.Drawing.Point(126, 140)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(15, 15)
        Me.Panel211.TabIndex = 241
        '
        'Panel212
        '
        Me.Panel212.BackColor = System.Drawing.Color.White
        Me.Panel212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel212.Location = New System.Drawing.Point(112, 140)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(15, 15)
        Me.Panel212.TabIndex = 240
        '
        'Panel213
        '
        Me.Panel213.BackColor = System.Drawing.Color.White
        Me.Panel213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel213.Location = New System.Drawing.Point(98, 140)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(15, 15)
        Me.Panel213.TabIndex = 239
        '
        'Panel214
        '
        Me.Panel214.BackColor = System.Drawing.Color.White
        Me.Panel214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel214.Location = New System.Drawing.Point(84, 140)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(15, 15)
        Me.Panel214.TabIndex = 238
        '
        'Panel215
        '
        Me.Panel215.BackColor = System.Drawing.Color.White
        Me.Panel215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel215.Location = New System.Drawing.Point(70, 140)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(15, 15)
        Me.Panel215.TabIndex = 237
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.White
        Me.Panel216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel216.Location = New System.Drawing.Point(56, 140)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(15, 15)
        Me.Panel216.TabIndex = 236
        '
        'Panel217
        '
        Me.Panel217.BackColor = System.Drawing.Color.White
        Me.Panel217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel217.Location = New System.Drawing.Point(42, 140)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(15, 15)
        Me.Panel217.TabIndex = 235
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.White
        Me.Panel218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel218.Location = New System.Drawing.Point(28, 140)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(15, 15)
        Me.Panel218.TabIndex = 234
        '
        'Panel219
        '
        Me.Panel219.BackColor = System.Drawing.Color.White
        Me.Panel219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel219.Location = New System.Drawing.Point(14, 140)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(15, 15)
        Me.Panel219.TabIndex = 233
        '
        'Panel220
        '
        Me.Panel220.BackColor = System.Drawing.Color.White
        Me.Panel220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel220.Location = New System.Drawing.Point(0, 140)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(15, 15)
        Me.Panel220.TabIndex = 232
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.White
        Me.Panel221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel221.Location = New System.Drawing.Point(266, 154)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(15, 15)
        Me.Panel221.TabIndex = 271
        '
        'Panel222
        '
        Me.Panel222.BackColor = System.Drawing.Color.White
        Me.Panel222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel222.Location = New System.Drawing.Point(252, 154)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(15, 15)
        Me.Panel222.TabIndex = 270
        '
        'Panel223
        '
        Me.Panel223.BackColor = System.Drawing.Color.White
        Me.Panel223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel223.Location = New System.Drawing.Point(238, 154)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(15, 15)
        Me.Panel223.TabIndex = 269
        '
        'Panel224
        '
        Me.Panel224.BackColor = System.Drawing.Color.White
        Me.Panel224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel224.Location = New System.Drawing.Point(224, 154)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(15, 15)
        Me.Panel224.TabIndex = 268
        '
        'Panel225
        '
        Me.Panel225.BackColor = System.Drawing.Color.White
        Me.Panel225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel225.Location = New System.Drawing.Point(210, 154)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(15, 15)
        Me.Panel225.TabIndex = 267
        '
        'Panel226
        '
        Me.Panel226.BackColor = System.Drawing.Color.White
        Me.Panel226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel226.Location = New System.Drawing.Point(196, 154)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(15, 15)
        Me.Panel226.TabIndex = 266
        '
        'Panel227
        '
        Me.Panel227.BackColor = System.Drawing.Color.White
        Me.Panel227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel227.Location = New System.Drawing.Point(182, 154)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(15, 15)
        Me.Panel227.TabIndex = 265
        '
        'Panel228
        '
        Me.Panel228.BackColor = System.Drawing.Color.White
        Me.Panel228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel228.Location = New System.Drawing.Point(168, 154)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(15, 15)
        Me.Panel228.TabIndex = 264
        '
        'Panel229
        '
        Me.Panel229.BackColor = System.Drawing.Color.White
        Me.Panel229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel229.Location = New System.Drawing.Point(154, 154)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(15, 15)
        Me.Panel229.TabIndex = 263
        '
        'Panel230
        '
        Me.Panel230.BackColor = System.Drawing.Color.White
        Me.Panel230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel230.Location = New System.Drawing.Point(140, 154)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(15, 15)
        Me.Panel230.TabIndex = 262
        '
        'Panel231
        '
        Me.Panel231.BackColor = System.Drawing.Color.White
        Me.Panel231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel231.Location = New System.Drawing.Point(126, 154)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(15, 15)
        Me.Panel231.TabIndex = 261
        '
        'Panel232
        '
        Me.Panel232.BackColor = System.Drawing.Color.White
        Me.Panel232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel232.Location = New System.Drawing.Point(112, 154)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(15, 15)
        Me.Panel232.TabIndex = 260
        '
        'Panel233
        '
        Me.Panel233.BackColor = System.Drawing.Color.White
        Me.Panel233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel233.Location = New System.Drawing.Point(98, 154)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(15, 15)
        Me.Panel233.TabIndex = 259
        '
        'Panel234
        '
        Me.Panel234.BackColor = System.Drawing.Color.White
        Me.Panel234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel234.Location = New System.Drawing.Point(84, 154)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(15, 15)
        Me.Panel234.TabIndex = 258
        '
        'Panel235
        '
        Me.Panel235.BackColor = System.Drawing.Color.White
        Me.Panel235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel235.Location = New System.Drawing.Point(70, 154)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(15, 15)
        Me.Panel235.TabIndex = 257
        '
        'Panel236
        '
        Me.Panel236.BackColor = System.Drawing.Color.White
        Me.Panel236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel236.Location = New System.Drawing.Point(56, 154)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(15, 15)
        Me.Panel236.TabIndex = 256
        '
        'Panel237
        '
        Me.Panel237.BackColor = System.Drawing.Color.White
        Me.Panel237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel237.Location = New System.Drawing.Point(42, 154)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(15, 15)
        Me.Panel237.TabIndex = 255
        '
        'Panel238
        '
        Me.Panel238.BackColor = System.Drawing.Color.White
        Me.Panel238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel238.Location = New System.Drawing.Point(28, 154)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(15, 15)
        Me.Panel238.TabIndex = 254
        '
        'Panel239
        '
        Me.Panel239.BackColor = System.Drawing.Color.White
        Me.Panel239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel239.Location = New System.Drawing.Point(14, 154)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(15, 15)
        Me.Panel239.TabIndex = 253
        '
        'Panel240
        '
        Me.Panel240.BackColor = System.Drawing.Color.White
        Me.Panel240.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel240.Location = New System.Drawing.Point(0, 154)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(15, 15)
        Me.Panel240.TabIndex = 252
        '
        'Panel241
        '
        Me.Panel241.BackColor = System.Drawing.Color.White
        Me.Panel241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel241.Location = New System.Drawing.Point(266, 168)
        Me.Panel241.Name = "Panel241"
        Me.Panel241.Size = New System.Drawing.Size(15, 15)
        Me.Panel241.TabIndex = 71
        '
        'Panel242
        '
        Me.Panel242.BackColor = System.Drawing.Color.White
        Me.Panel242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel242.Location = New System.Drawing.Point(252, 168)
        Me.Panel242.Name = "Panel242"
        Me.Panel242.Size = New System.Drawing.Size(15, 15)
        Me.Panel242.TabIndex = 70
        '
        'Panel243
        '
        Me.Panel243.BackColor = System.Drawing.Color.White
        Me.Panel243.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel243.Location = New System.Drawing.Point(238, 168)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(15, 15)
        Me.Panel243.TabIndex = 69
        '
        'Panel244
        '
        Me.Panel244.BackColor = System.Drawing.Color.White
        Me.Panel244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel244.Location = New System.Drawing.Point(224, 168)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(15, 15)
        Me.Panel244.TabIndex = 68
        '
        'Panel245
        '
        Me.Panel245.BackColor = System.Drawing.Color.White
        Me.Panel245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel245.Location = New System.Drawing.Point(210, 168)
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(15, 15)
        Me.Panel245.TabIndex = 67
        '
        'Panel246
        '
        Me.Panel246.BackColor = System.Drawing.Color.White
        Me.Panel246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel246.Location = New System.Drawing.Point(196, 168)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Size = New System.Drawing.Size(15, 15)
        Me.Panel246.TabIndex = 66
        '
        'Panel247
        '
        Me.Panel247.BackColor = System.Drawing.Color.White
        Me.Panel247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel247.Location = New System.Drawing.Point(182, 168)
        Me.Panel247.Name = "Panel247"
        Me.Panel247.Size = New System.Drawing.Size(15, 15)
        Me.Panel247.TabIndex = 65
        '
        'Panel248
        '
        Me.Panel248.BackColor = System.Drawing.Color.White
        Me.Panel248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel248.Location = New System.Drawing.Point(168, 168)
        Me.Panel248.Name = "Panel248"
        Me.Panel248.Size = New System.Drawing.Size(15, 15)
        Me.Panel248.TabIndex = 64
        '
        'Panel249
        '
        Me.Panel249.BackColor = System.Drawing.Color.White
        Me.Panel249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel249.Location = New System.Drawing.Point(154, 168)
        Me.Panel249.Name = "Panel249"
        Me.Panel249.Size = New System.Drawing.Size(15, 15)
        Me.Panel249.TabIndex = 63
        '
        'Panel250
        '
        Me.Panel250.BackColor = System.Drawing.Color.White
        Me.Panel250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel250.Location = New System.Drawing.Point(140, 168)
        Me.Panel250.Name = "Panel250"
        Me.Panel250.Size = New System.Drawing.Size(15, 15)
        Me.Panel250.TabIndex = 62
        '
        'Panel251
        '
        Me.Panel251.BackColor = System.Drawing.Color.White
        Me.Panel251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel251.Location = New System.Drawing.Point(126, 168)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(15, 15)
        Me.Panel251.TabIndex = 61
        '
        'Panel252
        '
        Me.Panel252.BackColor = System.Drawing.Color.White
        Me.Panel252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel252.Location = New System.Drawing.Point(112, 168)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(15, 15)
        Me.Panel252.TabIndex = 60
        '
        'Panel253
        '
        Me.Panel253.BackColor = System.Drawing.Color.White
        Me.Panel253.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel253.Location = New System.Drawing.Point(98, 168)
        Me.Panel253.Name = "Panel253"
        Me.Panel253.Size = New System.Drawing.Size(15, 15)
        Me.Panel253.TabIndex = 59
        '
        'Panel254
        '
        Me.Panel254.BackColor = System.Drawing.Color.White
        Me.Panel254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel254.Location = New System.Drawing.Point(84, 168)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(15, 15)
        Me.Panel254.TabIndex = 58
        '
        'Panel255
        '
        Me.Panel255.BackColor = System.Drawing.Color.White
        Me.Panel255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel255.Location = New System.Drawing.Point(70, 168)
        Me.Panel255.Name = "Panel255"
        Me.Panel255.Size = New System.Drawing.Size(15, 15)
        Me.Panel255.TabIndex = 57
        '
        'Panel256
        '
        Me.Panel256.BackColor = System.Drawing.Color.White
        Me.Panel256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel256.Location = New System.Drawing.Point(56, 168)
        Me.Panel256.Name = "Panel256"
        Me.Panel256.Size = New System.Drawing.Size(15, 15)
        Me.Panel256.TabIndex = 56
        '
        'Panel257
        '
        Me.Panel257.BackColor = System.Drawing.Color.White
        Me.Panel257.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel257.Location = New System.Drawing.Point(42, 168)
        Me.Panel257.Name = "Panel257"
        Me.Panel257.Size = New System.Drawing.Size(15, 15)
        Me.Panel257.TabIndex = 55
        '
        'Panel258
        '
        Me.Panel258.BackColor = System.Drawing.Color.White
        Me.Panel258.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel258.Location = New System.Drawing.Point(28, 168)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(15, 15)
        Me.Panel258.TabIndex = 54
        '
        'Panel259
        '
        Me.Panel259.BackColor = System.Drawing.Color.White
        Me.Panel259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel259.Location = New System.Drawing.Point(14, 168)
        Me.Panel259.Name = "Panel259"
        Me.Panel259.Size = New System.Drawing.Size(15, 15)
        Me.Panel259.TabIndex = 53
        '
        'Panel260
        '
        Me.Panel260.BackColor = System.Drawing.Color.White
        Me.Panel260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel260.Location = New System.Drawing.Point(0, 168)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(15, 15)
        Me.Panel260.TabIndex = 52
        '
        'Panel261
        '
        Me.Panel261.BackColor = System.Drawing.Color.White
        Me.Panel261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel261.Location = New System.Drawing.Point(266, 182)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(15, 15)
        Me.Panel261.TabIndex = 291
        '
        'Panel262
        '
        Me.Panel262.BackColor = System.Drawing.Color.White
        Me.Panel262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel262.Location = New System.Drawing.Point(252, 182)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(15, 15)
        Me.Panel262.TabIndex = 290
        '
        'Panel263
        '
        Me.Panel263.BackColor = System.Drawing.Color.White
        Me.Panel263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel263.Location = New System.Drawing.Point(238, 182)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(15, 15)
        Me.Panel263.TabIndex = 289
        '
        'Panel264
        '
        Me.Panel264.BackColor = System.Drawing.Color.White
        Me.Panel264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel264.Location = New System.Drawing.Point(224, 182)
        Me.Panel264.Name = "Panel264"
        Me.Panel264.Size = New System.Drawing.Size(15, 15)
        Me.Panel264.TabIndex = 288
        '
        'Panel265
        '
        Me.Panel265.BackColor = System.Drawing.Color.White
        Me.Panel265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel265.Location = New System.Drawing.Point(210, 182)
        Me.Panel265.Name = "Panel265"
        Me.Panel265.Size = New System.Drawing.Size(15, 15)
        Me.Panel265.TabIndex = 287
        '
        'Panel266
        '
        Me.Panel266.BackColor = System.Drawing.Color.White
        Me.Panel266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel266.Location = New System.Drawing.Point(196, 182)
        Me.Panel266.Name = "Panel266"
        Me.Panel266.Size = New System.Drawing.Size(15, 15)
        Me.Panel266.TabIndex = 286
        '
        'Panel267
        '
        Me.Panel267.BackColor = System.Drawing.Color.White
        Me.Panel267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel267.Location = New System.Drawing.Point(182, 182)
        Me.Panel267.Name = "Panel267"
        Me.Panel267.Size = New System.Drawing.Size(15, 15)
        Me.Panel267.TabIndex = 285
        '
        'Panel268
        '
        Me.Panel268.BackColor = System.Drawing.Color.White
        Me.Panel268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel268.Location = New System.Drawing.Point(168, 182)
        Me.Panel268.Name = "Panel268"
        Me.Panel268.Size = New System.Drawing.Size(15, 15)
        Me.Panel268.TabIndex = 284
        '
        'Panel269
        '
        Me.Panel269.BackColor = System.Drawing.Color.White
        Me.Panel269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel269.Location = New System.Drawing.Point(154, 182)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(15, 15)
        Me.Panel269.TabIndex = 283
        '
        'Panel270
        '
        Me.Panel270.BackColor = System.Drawing.Color.White
        Me.Panel270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel270.Location = New System.Drawing.Point(140, 182)
        Me.Panel270.Name = "Panel270"
        Me.Panel270.Size = New System.Drawing.Size(15, 15)
        Me.Panel270.TabIndex = 282
        '
        'Panel271
        '
        Me.Panel271.BackColor = System.Drawing.Color.White
        Me.Panel271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel271.Location = New System.Drawing.Point(126, 182)
        Me.Panel271.Name = "Panel271"
        Me.Panel271.Size = New System.Drawing.Size(15, 15)
        Me.Panel271.TabIndex = 281
        '
        'Panel272
        '
        Me.Panel272.BackColor = System.Drawing.Color.White
        Me.Panel272.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel272.Location = New System.Drawing.Point(112, 182)
        Me.Panel272.Name = "Panel272"
        Me.Panel272.Size = New System.Drawing.Size(15, 15)
        Me.Panel272.TabIndex = 280
        '
        'Panel273
        '
        Me.Panel273.BackColor = System.Drawing.Color.White
        Me.Panel273.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel273.Location = New System.Drawing.Point(98, 182)
        Me.Panel273.Name = "Panel273"
        Me.Panel273.Size = New System.Drawing.Size(15, 15)
        Me.Panel273.TabIndex = 279
        '
        'Panel274
        '
        Me.Panel274.BackColor = System.Drawing.Color.White
        Me.Panel274.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel274.Location = New System.Drawing.Point(84, 182)
        Me.Panel274.Name = "Panel274"
        Me.Panel274.Size = New System.Drawing.Size(15, 15)
        Me.Panel274.TabIndex = 278
        '
        'Panel275
        '
        Me.Panel275.BackColor = System.Drawing.Color.White
        Me.Panel275.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel275.Location = New System.Drawing.Point(70, 182)
        Me.Panel275.Name = "Panel275"
        Me.Panel275.Size = New System.Drawing.Size(15, 15)
        Me.Panel275.TabIndex = 277
        '
        'Panel276
        '
        Me.Panel276.BackColor = System.Drawing.Color.White
        Me.Panel276.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel276.Location = New System.Drawing.Point(56, 182)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(15, 15)
        Me.Panel276.TabIndex = 276
        '
        'Panel277
        '
        Me.Panel277.BackColor = System.Drawing.Color.White
        Me.Panel277.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel277.Location = New System.Drawing.Point(42, 182)
        Me.Panel277.Name = "Panel277"
        Me.Panel277.Size = New System.Drawing.Size(15, 15)
        Me.Panel277.TabIndex = 275
        '
        'Panel278
        '
        Me.Panel278.BackColor = System.Drawing.Color.White
        Me.Panel278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel278.Location = New System.Drawing.Point(28, 182)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(15, 15)
        Me.Panel278.TabIndex = 274
        '
        'Panel279
        '
        Me.Panel279.BackColor = System.Drawing.Color.White
        Me.Panel279.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel279.Location = New System.Drawing.Point(14, 182)
        Me.Panel279.Name = "Panel279"
        Me.Panel279.Size = New System.Drawing.Size(15, 15)
        Me.Panel279.TabIndex = 273
        '
        'Panel280
        '
        Me.Panel280.BackColor = System.Drawing.Color.White
        Me.Panel280.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel280.Location = New System.Drawing.Point(0, 182)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(15, 15)
        Me.Panel280.TabIndex = 272
        '
        'Panel281
        '
        Me.Panel281.BackColor = System.Drawing.Color.White
        Me.Panel281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel281.Location = New System.Drawing.Point(266, 196)
        Me.Panel281.Name = "Panel281"
        Me.Panel281.Size = New System.Drawing.Size(15, 15)
        Me.Panel281.TabIndex = 311
        '
        'Panel282
        '
        Me.Panel282.BackColor = System.Drawing.Color.White
        Me.Panel282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel282.Location = New System.Drawing.Point(252, 196)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(15, 15)
        Me.Panel282.TabIndex = 310
        '
        'Panel283
        '
        Me.Panel283.BackColor = System.Drawing.Color.White
        Me.Panel283.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel283.Location = New System.Drawing.Point(238, 196)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(15, 15)
        Me.Panel283.TabIndex = 309
        '
        'Panel284
        '
        Me.Panel284.BackColor = System.Drawing.Color.White
        Me.Panel284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel284.Location = New System.Drawing.Point(224, 196)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(15, 15)
        Me.Panel284.TabIndex = 308
        '
        'Panel285
        '
        Me.Panel285.BackColor = System.Drawing.Color.White
        Me.Panel285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel285.Location = New System.Drawing.Point(210, 196)
        Me.Panel285.Name = "Panel285"
        Me.Panel285.Size = New System.Drawing.Size(15, 15)
        Me.Panel285.TabIndex = 307
        '
        'Panel286
        '
        Me.Panel286.BackColor = System.Drawing.Color.White
        Me.Panel286.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel286.Location = New System.Drawing.Point(196, 196)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(15, 15)
        Me.Panel286.TabIndex = 306
        '
        'Panel287
        '
        Me.Panel287.BackColor = System.Drawing.Color.White
        Me.Panel287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel287.Location = New System.Drawing.Point(182, 196)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(15, 15)
        Me.Panel287.TabIndex = 305
        '
        'Panel288
        '
        Me.Panel288.BackColor = System.Drawing.Color.White
        Me.Panel288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel288.Location = New System.Drawing.Point(168, 196)
        Me.Panel288.Name = "Panel288"
        Me.Panel288.Size = New System.Drawing.Size(15, 15)
        Me.Panel288.TabIndex = 304
        '
        'Panel289
        '
        Me.Panel289.BackColor = System.Drawing.Color.White
        Me.Panel289.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel289.Location = New System.Drawing.Point(154, 196)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(15, 15)
        Me.Panel289.TabIndex = 303
        '
        'Panel290
        '
        Me.Panel290.BackColor = System.Drawing.Color.White
        Me.Panel290.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel290.Location = New System.Drawing.Point(140, 196)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(15, 15)
        Me.Panel290.TabIndex = 302
        '
        'Panel291
        '
        Me.Panel291.BackColor = System.Drawing.Color.White
        Me.Panel291.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel291.Location = New System.Drawing.Point(126, 196)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(15, 15)
        Me.Panel291.TabIndex = 301
        '
        'Panel292
        '
        Me.Panel292.BackColor = System.Drawing.Color.White
        Me.Panel292.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel292.Location = New System.Drawing.Point(112, 196)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(15, 15)
        Me.Panel292.TabIndex = 300
        '
        'Panel293
        '
        Me.Panel293.BackColor = System.Drawing.Color.White
        Me.Panel293.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel293.Location = New System.Drawing.Point(98, 196)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(15, 15)
        Me.Panel293.TabIndex = 299
        '
        'Panel294
        '
        Me.Panel294.BackColor = System.Drawing.Color.White
        Me.Panel294.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel294.Location = New System.Drawing.Point(84, 196)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(15, 15)
        Me.Panel294.TabIndex = 298
        '
        'Panel295
        '
        Me.Panel295.BackColor = System.Drawing.Color.White
        Me.Panel295.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel295.Location = New System.Drawing.Point(70, 196)
        Me.Panel295.Name = "Panel295"
        Me.Panel295.Size = New System.Drawing.Size(15, 15)
        Me.Panel295.TabIndex = 297
        '
        'Panel296
        '
        Me.Panel296.BackColor = System.Drawing.Color.White
        Me.Panel296.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel296.Location = New System.Drawing.Point(56, 196)
        Me.Panel296.Name = "Panel296"
        Me.Panel296.Size = New System.Drawing.Size(15, 15)
        Me.Panel296.TabIndex = 296
        '
        'Panel297
        '
        Me.Panel297.BackColor = System.Drawing.Color.White
        Me.Panel297.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel297.Location = New System.Drawing.Point(42, 196)
        Me.Panel297.Name = "Panel297"
        Me.Panel297.Size = New System.Drawing.Size(15, 15)
        Me.Panel297.TabIndex = 295
        '
        'Panel298
        '
        Me.Panel298.BackColor = System.Drawing.Color.White
        Me.Panel298.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel298.Location = New System.Drawing.Point(28, 196)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(15, 15)
        Me.Panel298.TabIndex = 294
        '
        'Panel299
        '
        Me.Panel299.BackColor = System.Drawing.Color.White
        Me.Panel299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel299.Location = New System.Drawing.Point(14, 196)
        Me.Panel299.Name = "Panel299"
        Me.Panel299.Size = New System.Drawing.Size(15, 15)
        Me.Panel299.TabIndex = 293
        '
        'Panel300
        '
        Me.Panel300.BackColor = System.Drawing.Color.White
        Me.Panel300.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel300.Location = New System.Drawing.Point(0, 196)
        Me.Panel300.Name = "Panel300"
        Me.Panel300.Size = New System.Drawing.Size(15, 15)
        Me.Panel300.TabIndex = 292
        '
        'Panel301
        '
        Me.Panel301.BackColor = System.Drawing.Color.White
        Me.Panel301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel301.Location = New System.Drawing.Point(266, 210)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(15, 15)
        Me.Panel301.TabIndex = 331
        '
        'Panel302
        '
        Me.Panel302.BackColor = System.Drawing.Color.White
        Me.Panel302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel302.Location = New System.Drawing.Point(252, 210)
        Me.Panel302.Name = "Panel302"
        Me.Panel302.Size = New System.Drawing.Size(15, 15)
        Me.Panel302.TabIndex = 330
        '
        'Panel303
        '
        Me.Panel303.BackColor = System.Drawing.Color.White
        Me.Panel303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel303.Location = New System.Drawing.Point(238, 210)
        Me.Panel303.Name = "Panel303"
        Me.Panel303.Size = New System.Drawing.Size(15, 15)
        Me.Panel303.TabIndex = 329
        '
        'Panel304
        '
        Me.Panel304.BackColor = System.Drawing.Color.White
        Me.Panel304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel304.Location = New System.Drawing.Point(224, 210)
        Me.Panel304.Name = "Panel304"
        Me.Panel304.Size = New System.Drawing.Size(15, 15)
        Me.Panel304.TabIndex = 328
        '
        'Panel305
        '
        Me.Panel305.BackColor = System.Drawing.Color.White
        Me.Panel305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel305.Location = New System.Drawing.Point(210, 210)
        Me.Panel305.Name = "Panel305"
        Me.Panel305.Size = New System.Drawing.Size(15, 15)
        Me.Panel305.TabIndex = 327
        '
        'Panel306
        '
        Me.Panel306.BackColor = System.Drawing.Color.White
        Me.Panel306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel306.Location = New System.Drawing.Point(196, 210)
        Me.Panel306.Name = "Panel306"
        Me.Panel306.Size = New System.Drawing.Size(15, 15)
        Me.Panel306.TabIndex = 326
        '
        'Panel307
        '
        Me.Panel307.BackColor = System.Drawing.Color.White
        Me.Panel307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel307.Location = New System.Drawing.Point(182, 210)
        Me.Panel307.Name = "Panel307"
        Me.Panel307.Size = New System.Drawing.Size(15, 15)
        Me.Panel307.TabIndex = 325
        '
        'Panel308
        '
        Me.Panel308.BackColor = System.Drawing.Color.White
        Me.Panel308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel308.Location = New System.Drawing.Point(168, 210)
        Me.Panel308.Name = "Panel308"
        Me.Panel308.Size = New System.Drawing.Size(15, 15)
        Me.Panel308.TabIndex = 324
        '
        'Panel309
        '
        Me.Panel309.BackColor = System.Drawing.Color.White
        Me.Panel309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel309.Location = New System.Drawing.Point(154, 210)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(15, 15)
        Me.Panel309.TabIndex = 323
        '
        'Panel310
        '
        Me.Panel310.BackColor = System.Drawing.Color.White
        Me.Panel310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel310.Location = New System.Drawing.Point(140, 210)
        Me.Panel310.Name = "Panel310"
        Me.Panel310.Size = New System.Drawing.Size(15, 15)
        Me.Panel310.TabIndex = 322
        '
        'Panel311
        '
        Me.Panel311.BackColor = System.Drawing.Color.White
        Me.Panel311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel311.Location = New System.Drawing.Point(126, 210)
        Me.Panel311.Name = "Panel311"
        Me.Panel311.Size = New System.Drawing.Size(15, 15)
        Me.Panel311.TabIndex = 321
        '
        'Panel312
        '
        Me.Panel312.BackColor = System.Drawing.Color.White
        Me.Panel312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel312.Location = New System.Drawing.Point(112, 210)
        Me.Panel312.Name = "Panel312"
        Me.Panel312.Size = New System.Drawing.Size(15, 15)
        Me.Panel312.TabIndex = 320
        '
        'Panel313
        '
        Me.Panel313.BackColor = System.Drawing.Color.White
        Me.Panel313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel313.Location = New System.Drawing.Point(98, 210)
        Me.Panel313.Name = "Panel313"
        Me.Panel313.Size = New System.Drawing.Size(15, 15)
        Me.Panel313.TabIndex = 319
        '
        'Panel314
        '
        Me.Panel314.BackColor = System.Drawing.Color.White
        Me.Panel314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel314.Location = New System.Drawing.Point(84, 210)
        Me.Panel314.Name = "Panel314"
        Me.Panel314.Size = New System.Drawing.Size(15, 15)
        Me.Panel314.TabIndex = 318
        '
        'Panel315
        '
        Me.Panel315.BackColor = System.Drawing.Color.White
        Me.Panel315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel315.Location = New System.Drawing.Point(70, 210)
        Me.Panel315.Name = "Panel315"
        Me.Panel315.Size = New System.Drawing.Size(15, 15)
        Me.Panel315.TabIndex = 317
        '
        'Panel316
        '
        Me.Panel316.BackColor = System.Drawing.Color.White
        Me.Panel316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel316.Location = New System.Drawing.Point(56, 210)
        Me.Panel316.Name = "Panel316"
        Me.Panel316.Size = New System.Drawing.Size(15, 15)
        Me.Panel316.TabIndex = 316
        '
        'Panel317
        '
        Me.Panel317.BackColor = System.Drawing.Color.White
        Me.Panel317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel317.Location = New System.Drawing.Point(42, 210)
        Me.Panel317.Name = "Panel317"
        Me.Panel317.Size = New System.Drawing.Size(15, 15)
        Me.Panel317.TabIndex = 315
        '
        'Panel318
        '
        Me.Panel318.BackColor = System.Drawing.Color.White
        Me.Panel318.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel318.Location = New System.Drawing.Point(28, 210)
        Me.Panel318.Name = "Panel318"
        Me.Panel318.Size = New System.Drawing.Size(15, 15)
        Me.Panel318.TabIndex = 314
        '
        'Panel319
        '
        Me.Panel319.BackColor = System.Drawing.Color.White
        Me.Panel319.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel319.Location = New System.Drawing.Point(14, 210)
        Me.Panel319.Name = "Panel319"
        Me.Panel319.Size = New System.Drawing.Size(15, 15)
        Me.Panel319.TabIndex = 313
        '
        'Panel320
        '
        Me.Panel320.BackColor = System.Drawing.Color.White
        Me.Panel320.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel320.Location = New System.Drawing.Point(0, 210)
        Me.Panel320.Name = "Panel320"
        Me.Panel320.Size = New System.Drawing.Size(15, 15)
        Me.Panel320.TabIndex = 312
        '
        'Panel321
        '
        Me.Panel321.BackColor = System.Drawing.Color.White
        Me.Panel321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel321.Location = New System.Drawing.Point(266, 224)
        Me.Panel321.Name = "Panel321"
        Me.Panel321.Size = New System.Drawing.Size(15, 15)
        Me.Panel321.TabIndex = 351
        '
        'Panel322
        '
        Me.Panel322.BackColor = System.Drawing.Color.White
        Me.Panel322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel322.Location = New System.Drawing.Point(252, 224)
        Me.Panel322.Name = "Panel322"
        Me.Panel322.Size = New System.Drawing.Size(15, 15)
        Me.Panel322.TabIndex = 350
        '
        'Panel323
        '
        Me.Panel323.BackColor = System.Drawing.Color.White
        Me.Panel323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel323.Location = New System.Drawing.Point(238, 224)
        Me.Panel323.Name = "Panel323"
        Me.Panel323.Size = New System.Drawing.Size(15, 15)
        Me.Panel323.TabIndex = 349
        '
        'Panel324
        '
        Me.Panel324.BackColor = System.Drawing.Color.White
        Me.Panel324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel324.Location = New System.Drawing.Point(224, 224)
        Me.Panel324.Name = "Panel324"
        Me.Panel324.Size = New System.Drawing.Size(15, 15)
        Me.Panel324.TabIndex = 348
        '
        'Panel325
        '
        Me.Panel325.BackColor = System.Drawing.Color.White
        Me.Panel325.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel325.Location = New System.Drawing.Point(210, 224)
        Me.Panel325.Name = "Panel325"
        Me.Panel325.Size = New System.Drawing.Size(15, 15)
        Me.Panel325.TabIndex = 347
        '
        'Panel326
        '
        Me.Panel326.BackColor = System.Drawing.Color.White
        Me.Panel326.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel326.Location = New System.Drawing.Point(196, 224)
        Me.Panel326.Name = "Panel326"
        Me.Panel326.Size = New System.Drawing.Size(15, 15)
        Me.Panel326.TabIndex = 346
        '
        'Panel327
        '
        Me.Panel327.BackColor = System.Drawing.Color.White
        Me.Panel327.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel327.Location = New System.Drawing.Point(182, 224)
        Me.Panel327.Name = "Panel327"
        Me.Panel327.Size = New System.Drawing.Size(15, 15)
        Me.Panel327.TabIndex = 345
        '
        'Panel328
        '
        Me.Panel328.BackColor = System.Drawing.Color.White
        Me.Panel328.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel328.Location = New System.Drawing.Point(168, 224)
        Me.Panel328.Name = "Panel328"
        Me.Panel328.Size = New System.Drawing.Size(15, 15)
        Me.Panel328.TabIndex = 344
        '
        'Panel329
        '
        Me.Panel329.BackColor = System.Drawing.Color.White
        Me.Panel329.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel329.Location = New System.Drawing.Point(154, 224)
        Me.Panel329.Name = "Panel329"
        Me.Panel329.Size = New System.Drawing.Size(15, 15)
        Me.Panel329.TabIndex = 343
        '
        'Panel330
        '
        Me.Panel330.BackColor = System.Drawing.Color.White
        Me.Panel330.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel330.Location = New System.Drawing.Point(140, 224)
        Me.Panel330.Name = "Panel330"
        Me.Panel330.Size = New System.Drawing.Size(15, 15)
        Me.Panel330.TabIndex = 342
        '
        'Panel331
        '
        Me.Panel331.BackColor = System.Drawing.Color.White
        Me.Panel331.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel331.Location = New System.Drawing.Point(126, 224)
        Me.Panel331.Name = "Panel331"
        Me.Panel331.Size = New System.Drawing.Size(15, 15)
        Me.Panel331.TabIndex = 341
        '
        'Panel332
        '
        Me.Panel332.BackColor = System.Drawing.Color.White
        Me.Panel332.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel332.Location = New System.Drawing.Point(112, 224)
        Me.Panel332.Name = "Panel332"
        Me.Panel332.Size = New System.Drawing.Size(15, 15)
        Me.Panel332.TabIndex = 340
        '
        'Panel333
        '
        Me.Panel333.BackColor = System.Drawing.Color.White
        Me.Panel333.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel333.Location = New System.Drawing.Point(98, 224)
        Me.Panel333.Name = "Panel333"
        Me.Panel333.Size = New System.Drawing.Size(15, 15)
        Me.Panel333.TabIndex = 339
        '
        'Panel334
        '
        Me.Panel334.BackColor = System.Drawing.Color.White
        Me.Panel334.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel334.Location = New System.Drawing.Point(84, 224)
        Me.Panel334.Name = "Panel334"
        Me.Panel334.Size = New System.Drawing.Size(15, 15)
        Me.Panel334.TabIndex = 338
        '
        'Panel335
        '
        Me.Panel335.BackColor = System.Drawing.Color.White
        Me.Panel335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel335.Location = New System.Drawing.Point(70, 224)
        Me.Panel335.Name = "Panel335"
        Me.Panel335.Size = New System.Drawing.Size(15, 15)
        Me.Panel335.TabIndex = 337
        '
        'Panel336
        '
        Me.Panel336.BackColor = System.Drawing.Color.White
        Me.Panel336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel336.Location = New System.Drawing.Point(56, 224)
        Me.Panel336.Name = "Panel336"
        Me.Panel336.Size = New System.Drawing.Size(15, 15)
        Me.Panel336.TabIndex = 336
        '
        'Panel337
        '
        Me.Panel337.BackColor = System.Drawing.Color.White
        Me.Panel337.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel337.Location = New System.Drawing.Point(42, 224)
        Me.Panel337.Name = "Panel337"
        Me.Panel337.Size = New System.Drawing.Size(15, 15)
        Me.Panel337.TabIndex = 335
        '
        'Panel338
        '
        Me.Panel338.BackColor = System.Drawing.Color.White
        Me.Panel338.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel338.Location = New System.Drawing.Point(28, 224)
        Me.Panel338.Name = "Panel338"
        Me.Panel338.Size = New System.Drawing.Size(15, 15)
        Me.Panel338.TabIndex = 334
        '
        'Panel339
        '
        Me.Panel339.BackColor = System.Drawing.Color.White
        Me.Panel339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel339.Location = New System.Drawing.Point(14, 224)
        Me.Panel339.Name = "Panel339"
        Me.Panel339.Size = New System.Drawing.Size(15, 15)
        Me.Panel339.TabIndex = 333
        '
        'Panel340
        '
        Me.Panel340.BackColor = System.Drawing.Color.White
        Me.Panel340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel340.Location = New System.Drawing.Point(0, 224)
        Me.Panel340.Name = "Panel340"
        Me.Panel340.Size = New System.Drawing.Size(15, 15)
        Me.Panel340.TabIndex = 332
        '
        'Panel341
        '
        Me.Panel341.BackColor = System.Drawing.Color.White
        Me.Panel341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel341.Location = New System.Drawing.Point(266, 238)
        Me.Panel341.Name = "Panel341"
        Me.Panel341.Size = New System.Drawing.Size(15, 15)
        Me.Panel341.TabIndex = 371
        '
        'Panel342
        '
        Me.Panel342.BackColor = System.Drawing.Color.White
        Me.Panel342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel342.Location = New System.Drawing.Point(252, 238)
        Me.Panel342.Name = "Panel342"
        Me.Panel342.Size = New System.Drawing.Size(15, 15)
        Me.Panel342.TabIndex = 370
        '
        'Panel343
        '
        Me.Panel343.BackColor = System.Drawing.Color.White
        Me.Panel343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel343.Location = New System.Drawing.Point(238, 238)
        Me.Panel343.Name = "Panel343"
        Me.Panel343.Size = New System.Drawing.Size(15, 15)
        Me.Panel343.TabIndex = 369
        '
        'Panel344
        '
        Me.Panel344.BackColor = System.Drawing.Color.White
        Me.Panel344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel344.Location = New System.Drawing.Point(224, 238)
        Me.Panel344.Name = "Panel344"
        Me.Panel344.Size = New System.Drawing.Size(15, 15)
        Me.Panel344.TabIndex = 368
        '
        'Panel345
        '
        Me.Panel345.BackColor = System.Drawing.Color.White
        Me.Panel345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel345.Location = New System.Drawing.Point(210, 238)
        Me.Panel345.Name = "Panel345"
        Me.Panel345.Size = New System.Drawing.Size(15, 15)
        Me.Panel345.TabIndex = 367
        '
        'Panel346
        '
        Me.Panel346.BackColor = System.Drawing.Color.White
        Me.Panel346.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel346.Location = New System.Drawing.Point(196, 238)
        Me.Panel346.Name = "Panel346"
        Me.Panel346.Size = New System.Drawing.Size(15, 15)
        Me.Panel346.TabIndex = 366
        '
        'Panel347
        '
        Me.Panel347.BackColor = System.Drawing.Color.White
        Me.Panel347.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel347.Location = New System.Drawing.Point(182, 238)
        Me.Panel347.Name = "Panel347"
        Me.Panel347.Size = New System.Drawing.Size(15, 15)
        Me.Panel347.TabIndex = 365
        '
        'Panel348
        '
        Me.Panel348.BackColor = System.Drawing.Color.White
        Me.Panel348.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel348.Location = New System.Drawing.Point(168, 238)
        Me.Panel348.Name = "Panel348"
        Me.Panel348.Size = New System.Drawing.Size(15, 15)
        Me.Panel348.TabIndex = 364
        '
        'Panel349
        '
        Me.Panel349.BackColor = System.Drawing.Color.White
        Me.Panel349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel349.Location = New System.Drawing.Point(154, 238)
        Me.Panel349.Name = "Panel349"
        Me.Panel349.Size = New System.Drawing.Size(15, 15)
        Me.Panel349.TabIndex = 363
        '
        'Panel350
        '
        Me.Panel350.BackColor = System.Drawing.Color.White
        Me.Panel350.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel350.Location = New System.Drawing.Point(140, 238)
        Me.Panel350.Name = "Panel350"
        Me.Panel350.Size = New System.Drawing.Size(15, 15)
        Me.Panel350.TabIndex = 362
        '
        'Panel351
        '
        Me.Panel351.BackColor = System.Drawing.Color.White
        Me.Panel351.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel351.Location = New System.Drawing.Point(126, 238)
        Me.Panel351.Name = "Panel351"
        Me.Panel351.Size = New System.Drawing.Size(15, 15)
        Me.Panel351.TabIndex = 361
        '
        'Panel352
        '
        Me.Panel352.BackColor = System.Drawing.Color.White
        Me.Panel352.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel352.Location = New System.Drawing.Point(112, 238)
        Me.Panel352.Name = "Panel352"
        Me.Panel352.Size = New System.Drawing.Size(15, 15)
        Me.Panel352.TabIndex = 360
        '
        'Panel353
        '
        Me.Panel353.BackColor = System.Drawing.Color.White
        Me.Panel353.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel353.Location = New System.Drawing.Point(98, 238)
        Me.Panel353.Name = "Panel353"
        Me.Panel353.Size = New System.Drawing.Size(15, 15)
        Me.Panel353.TabIndex = 359
        '
        'Panel354
        '
        Me.Panel354.BackColor = System.Drawing.Color.White
        Me.Panel354.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel354.Location = New System.Drawing.Point(84, 238)
        Me.Panel354.Name = "Panel354"
        Me.Panel354.Size = New System.Drawing.Size(15, 15)
        Me.Panel354.TabIndex = 358
        '
        'Panel355
        '
        Me.Panel355.BackColor = System.Drawing.Color.White
        Me.Panel355.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel355.Location = New System.Drawing.Point(70, 238)
        Me.Panel355.Name = "Panel355"
        Me.Panel355.Size = New System.Drawing.Size(15, 15)
        Me.Panel355.TabIndex = 357
        '
        'Panel356
        '
        Me.Panel356.BackColor = System.Drawing.Color.White
        Me.Panel356.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel356.Location = New System.Drawing.Point(56, 238)
        Me.Panel356.Name = "Panel356"
        Me.Panel356.Size = New System.Drawing.Size(15, 15)
        Me.Panel356.TabIndex = 356
        '
        'Panel357
        '
        Me.Panel357.BackColor = System.Drawing.Color.White
        Me.Panel357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel357.Location = New System.Drawing.Point(42, 238)
        Me.Panel357.Name = "Panel357"
        Me.Panel357.Size = New System.Drawing.Size(15, 15)
        Me.Panel357.TabIndex = 355
        '
        'Panel358
        '
        Me.Panel358.BackColor = System.Drawing.Color.White
        Me.Panel358.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel358.Location = New System.Drawing.Point(28, 238)
        Me.Panel358.Name = "Panel358"
        Me.Panel358.Size = New System.Drawing.Size(15, 15)
        Me.Panel358.TabIndex = 354
        '
        'Panel359
        '
        Me.Panel359.BackColor = System.Drawing.Color.White
        Me.Panel359.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel359.Location = New System.Drawing.Point(14, 238)
        Me.Panel359.Name = "Panel359"
        Me.Panel359.Size = New System.Drawing.Size(15, 15)
        Me.Panel359.TabIndex = 353
        '
        'Panel360
        '
        Me.Panel360.BackColor = System.Drawing.Color.White
        Me.Panel360.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel360.Location = New System.Drawing.Point(0, 238)
        Me.Panel360.Name = "Panel360"
        Me.Panel360.Size = New System.Drawing.Size(15, 15)
        Me.Panel360.TabIndex = 352
        '
        'Panel361
        '
        Me.Panel361.BackColor = System.Drawing.Color.White
        Me.Panel361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel361.Location = New System.Drawing.Point(266, 252)
        Me.Panel361.Name = "Panel361"
        Me.Panel361.Size = New System.Drawing.Size(15, 15)
        Me.Panel361.TabIndex = 391
        '
        'Panel362
        '
        Me.Panel362.BackColor = System.Drawing.Color.White
        Me.Panel362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel362.Location = New System.Drawing.Point(252, 252)
        Me.Panel362.Name = "Panel362"
        Me.Panel362.Size = New System.Drawing.Size(15, 15)
        Me.Panel362.TabIndex = 390
        '
        'Panel363
        '
        Me.Panel363.BackColor = System.Drawing.Color.White
        Me.Panel363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel363.Location = New System.Drawing.Point(238, 252)
        Me.Panel363.Name = "Panel363"
        Me.Panel363.Size = New System.Drawing.Size(15, 15)
        Me.Panel363.TabIndex = 389
        '
        'Panel364
        '
        Me.Panel364.BackColor = System.Drawing.Color.White
        Me.Panel364.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel364.Location = New System.Drawing.Point(224, 252)
        Me.Panel364.Name = "Panel364"
        Me.Panel364.Size = New System.Drawing.Size(15, 15)
        Me.Panel364.TabIndex = 388
        '
        'Panel365
        '
        Me.Panel365.BackColor = System.Drawing.Color.White
        Me.Panel365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel365.Location = New System.Drawing.Point(210, 252)
        Me.Panel365.Name = "Panel365"
        Me.Panel365.Size = New System.Drawing.Size(15, 15)
        Me.Panel365.TabIndex = 387
        '
        'Panel366
        '
        Me.Panel366.BackColor = System.Drawing.Color.White
        Me.Panel366.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel366.Location = New System.Drawing.Point(196, 252)
        Me.Panel366.Name = "Panel366"
        Me.Panel366.Size = New System.Drawing.Size(15, 15)
        Me.Panel366.TabIndex = 386
        '
        'Panel367
        '
        Me.Panel367.BackColor = System.Drawing.Color.White
        Me.Panel367.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel367.Location = New System.Drawing.Point(182, 252)
        Me.Panel367.Name = "Panel367"
        Me.Panel367.Size = New System.Drawing.Size(15, 15)
        Me.Panel367.TabIndex = 385
        '
        'Panel368
        '
        Me.Panel368.BackColor = System.Drawing.Color.White
        Me.Panel368.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel368.Location = New System.Drawing.Point(168, 252)
        Me.Panel368.Name = "Panel368"
        Me.Panel368.Size = New System.Drawing.Size(15, 15)
        Me.Panel368.TabIndex = 384
        '
        'Panel369
        '
        Me.Panel369.BackColor = System.Drawing.Color.White
        Me.Panel369.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel369.Location = New System.Drawing.Point(154, 252)
        Me.Panel369.Name = "Panel369"
        Me.Panel369.Size = New System.Drawing.Size(15, 15)
        Me.Panel369.TabIndex = 383
        '
        'Panel370
        '
        Me.Panel370.BackColor = System.Drawing.Color.White
        Me.Panel370.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel370.Location = New System.Drawing.Point(140, 252)
        Me.Panel370.Name = "Panel370"
        Me.Panel370.Size = New System.Drawing.Size(15, 15)
        Me.Panel370.TabIndex = 382
        '
        'Panel371
        '
        Me.Panel371.BackColor = System.Drawing.Color.White
        Me.Panel371.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel371.Location = New System.Drawing.Point(126, 252)
        Me.Panel371.Name = "Panel371"
        Me.Panel371.Size = New System.Drawing.Size(15, 15)
        Me.Panel371.TabIndex = 381
        '
        'Panel372
        '
        Me.Panel372.BackColor = System.Drawing.Color.White
        Me.Panel372.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel372.Location = New System.Drawing.Point(112, 252)
        Me.Panel372.Name = "Panel372"
        Me.Panel372.Size = New System.Drawing.Size(15, 15)
        Me.Panel372.TabIndex = 380
        '
        'Panel373
        '
        Me.Panel373.BackColor = System.Drawing.Color.White
        Me.Panel373.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel373.Location = New System.Drawing.Point(98, 252)
        Me.Panel373.Name = "Panel373"
        Me.Panel373.Size = New System.Drawing.Size(15, 15)
        Me.Panel373.TabIndex = 379
        '
        'Panel374
        '
        Me.Panel374.BackColor = System.Drawing.Color.White
        Me.Panel374.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel374.Location = New System.Drawing.Point(84, 252)
        Me.Panel374.Name = "Panel374"
        Me.Panel374.Size = New System.Drawing.Size(15, 15)
        Me.Panel374.TabIndex = 378
        '
        'Panel375
        '
        Me.Panel375.BackColor = System.Drawing.Color.White
        Me.Panel375.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel375.Location = New System.Drawing.Point(70, 252)
        Me.Panel375.Name = "Panel375"
        Me.Panel375.Size = New System.Drawing.Size(15, 15)
        Me.Panel375.TabIndex = 377
        '
        'Panel376
        '
        Me.Panel376.BackColor = System.Drawing.Color.White
        Me.Panel376.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel376.Location = New System.Drawing.Point(56, 252)
        Me.Panel376.Name = "Panel376"
        Me.Panel376.Size = New System.Drawing.Size(15, 15)
        Me.Panel376.TabIndex = 376
        '
        'Panel377
        '
        Me.Panel377.BackColor = System.Drawing.Color.White
        Me.Panel377.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel377.Location = New System.Drawing.Point(42, 252)
        Me.Panel377.Name = "Panel377"
        Me.Panel377.Size = New System.Drawing.Size(15, 15)
        Me.Panel377.TabIndex = 375
        '
        'Panel378
        '
        Me.Panel378.BackColor = System.Drawing.Color.White
        Me.Panel378.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel378.Location = New System.Drawing.Point(28, 252)
        Me.Panel378.Name = "Panel378"
        Me.Panel378.Size = New System.Drawing.Size(15, 15)
        Me.Panel378.TabIndex = 374
        '
        'Panel379
        '
        Me.Panel379.BackColor = System.Drawing.Color.White
        Me.Panel379.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel379.Location = New System.Drawing.Point(14, 252)
        Me.Panel379.Name = "Panel379"
        Me.Panel379.Size = New System.Drawing.Size(15, 15)
        Me.Panel379.TabIndex = 373
        '
        'Panel380
        '
        Me.Panel380.BackColor = System.Drawing.Color.White
        Me.Panel380.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel380.Location = New System.Drawing.Point(0, 252)
        Me.Panel380.Name = "Panel380"
        Me.Panel380.Size = New System.Drawing.Size(15, 15)
        Me.Panel380.TabIndex = 372
        '
        'Panel381
        '
        Me.Panel381.BackColor = System.Drawing.Color.White
        Me.Panel381.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel381.Location = New System.Drawing.Point(266, 266)
        Me.Panel381.Name = "Panel381"
        Me.Panel381.Size = New System.Drawing.Size(15, 15)
        Me.Panel381.TabIndex = 411
        '
        'Panel382
        '
        Me.Panel382.BackColor = System.Drawing.Color.White
        Me.Panel382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel382.Location = New System.Drawing.Point(252, 266)
        Me.Panel382.Name = "Panel382"
        Me.Panel382.Size = New System.Drawing.Size(15, 15)
        Me.Panel382.TabIndex = 410
        '
        'Panel383
        '
        Me.Panel383.BackColor = System.Drawing.Color.White
        Me.Panel383.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel383.Location = New System.Drawing.Point(238, 266)
        Me.Panel383.Name = "Panel383"
        Me.Panel383.Size = New System.Drawing.Size(15, 15)
        Me.Panel383.TabIndex = 409
        '
        'Panel384
        '
        Me.Panel384.BackColor = System.Drawing.Color.White
        Me.Panel384.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel384.Location = New System.Drawing.Point(224, 266)
        Me.Panel384.Name = "Panel384"
        Me.Panel384.Size = New System.Drawing.Size(15, 15)
        Me.Panel384.TabIndex = 408
        '
        'Panel385
        '
        Me.Panel385.BackColor = System.Drawing.Color.White
        Me.Panel385.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel385.Location = New System.Drawing.Point(210, 266)
        Me.Panel385.Name = "Panel385"
        Me.Panel385.Size = New System.Drawing.Size(15, 15)
        Me.Panel385.TabIndex = 407
        '
        'Panel386
        '
        Me.Panel386.BackColor = System.Drawing.Color.White
        Me.Panel386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel386.Location = New System.Drawing.Point(196, 266)
        Me.Panel386.Name = "Panel386"
        Me.Panel386.Size = New System.Drawing.Size(15, 15)
        Me.Panel386.TabIndex = 406
        '
        'Panel387
        '
        Me.Panel387.BackColor = System.Drawing.Color.White
        Me.Panel387.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel387.Location = New System.Drawing.Point(182, 266)
        Me.Panel387.Name = "Panel387"
        Me.Panel387.Size = New System.Drawing.Size(15, 15)
        Me.Panel387.TabIndex = 405
        '
        'Panel388
        '
        Me.Panel388.BackColor = System.Drawing.Color.White
        Me.Panel388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel388.Location = New System.Drawing.Point(168, 266)
        Me.Panel388.Name = "Panel388"
        Me.Panel388.Size = New System.Drawing.Size(15, 15)
        Me.Panel388.TabIndex = 404
        '
        'Panel389
        '
        Me.Panel389.BackColor = System.Drawing.Color.White
        Me.Panel389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel389.Location = New System.Drawing.Point(154, 266)
        Me.Panel389.Name = "Panel389"
        Me.Panel389.Size = New System.Drawing.Size(15, 15)
        Me.Panel389.TabIndex = 403
        '
        'Panel390
        '
        Me.Panel390.BackColor = System.Drawing.Color.White
        Me.Panel390.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel390.Location = New System.Drawing.Point(140, 266)
        Me.Panel390.Name = "Panel390"
        Me.Panel390.Size = New System.Drawing.Size(15, 15)
        Me.Panel390.TabIndex = 402
        '
        'Panel391
        '
        Me.Panel391.BackColor = System.Drawing.Color.White
        Me.Panel391.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel391.Location = New System.Drawing.Point(126, 266)
        Me.Panel391.Name = "Panel391"
        Me.Panel391.Size = New System.Drawing.Size(15, 15)
        Me.Panel391.TabIndex = 401
        '
        'Panel392
        '
        Me.Panel392.BackColor = System.Drawing.Color.White
        Me.Panel392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel392.Location = New System.Drawing.Point(112, 266)
        Me.Panel392.Name = "Panel392"
        Me.Panel392.Size = New System.Drawing.Size(15, 15)
        Me.Panel392.TabIndex = 400
        '
        'Panel393
        '
        Me.Panel393.BackColor = System.Drawing.Color.White
        Me.Panel393.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel393.Location = New System.Drawing.Point(98, 266)
        Me.Panel393.Name = "Panel393"
        Me.Panel393.Size = New System.Drawing.Size(15, 15)
        Me.Panel393.TabIndex = 399
        '
        'Panel394
        '
        Me.Panel394.BackColor = System.Drawing.Color.White
        Me.Panel394.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel394.Location = New System.Drawing.Point(84, 266)
        Me.Panel394.Name = "Panel394"
        Me.Panel394.Size = New System.Drawing.Size(15, 15)
        Me.Panel394.TabIndex = 398
        '
        'Panel395
        '
        Me.Panel395.BackColor = System.Drawing.Color.White
        Me.Panel395.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel395.Location = New System.Drawing.Point(70, 266)
        Me.Panel395.Name = "Panel395"
        Me.Panel395.Size = New System.Drawing.Size(15, 15)
        Me.Panel395.TabIndex = 397
        '
        'Panel396
        '
        Me.Panel396.BackColor = System.Drawing.Color.White
        Me.Panel396.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel396.Location = New System.Drawing.Point(56, 266)
        Me.Panel396.Name = "Panel396"
        Me.Panel396.Size = New System.Drawing.Size(15, 15)
        Me.Panel396.TabIndex = 396
        '
        'Panel397
        '
        Me.Panel397.BackColor = System.Drawing.Color.White
        Me.Panel397.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel397.Location = New System.Drawing.Point(42, 266)
        Me.Panel397.Name = "Panel397"
        Me.Panel397.Size = New System.Drawing.Size(15, 15)
        Me.Panel397.TabIndex = 395
        '
        'Panel398
        '
        Me.Panel398.BackColor = System.Drawing.Color.White
        Me.Panel398.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel398.Location = New System.Drawing.Point(28, 266)
        Me.Panel398.Name = "Panel398"
        Me.Panel398.Size = New System.Drawing.Size(15, 15)
        Me.Panel398.TabIndex = 394
        '
        'Panel399
        '
        Me.Panel399.BackColor = System.Drawing.Color.White
        Me.Panel399.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel399.Location = New System.Drawing.Point(14, 266)
        Me.Panel399.Name = "Panel399"
        Me.Panel399.Size = New System.Drawing.Size(15, 15)
        Me.Panel399.TabIndex = 393
        '
        'Panel400
        '
        Me.Panel400.BackColor = System.Drawing.Color.White
        Me.Panel400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel400.Location = New System.Drawing.Point(0, 266)
        Me.Panel400.Name = "Panel400"
        Me.Panel400.Size = New System.Drawing.Size(15, 15)
        Me.Panel400.TabIndex = 392
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 281)
        Me.Controls.Add(Me.GridPanel400)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Save Image As"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel400.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GridPanel400 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Panel112 As System.Windows.Forms.Panel
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents Panel115 As System.Windows.Forms.Panel
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    Friend WithEvents Panel120 As System.Windows.Forms.Panel
    Friend WithEvents Panel121 As System.Windows.Forms.Panel
    Friend WithEvents Panel122 As System.Windows.Forms.Panel
    Friend WithEvents Panel123 As System.Windows.Forms.Panel
    Friend WithEvents Panel124 As System.Windows.Forms.Panel
    Friend WithEvents Panel125 As System.Windows.Forms.Panel
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents Panel127 As System.Windows.Forms.Panel
    Friend WithEvents Panel128 As System.Windows.Forms.Panel
    Friend WithEvents Panel129 As System.Windows.Forms.Panel
    Friend WithEvents Panel130 As System.Windows.Forms.Panel
    Friend WithEvents Panel131 As System.Windows.Forms.Panel
    Friend WithEvents Panel132 As System.Windows.Forms.Panel
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Panel135 As System.Windows.Forms.Panel
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Panel137 As System.Windows.Forms.Panel
    Friend WithEvents Panel138 As System.Windows.Forms.Panel
    Friend WithEvents Panel139 As System.Windows.Forms.Panel
    Friend WithEvents Panel140 As System.Windows.Forms.Panel
    Friend WithEvents Panel141 As System.Windows.Forms.Panel
    Friend WithEvents Panel142 As System.Windows.Forms.Panel
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents Panel144 As System.Windows.Forms.Panel
    Friend WithEvents Panel145 As System.Windows.Forms.Panel
    Friend WithEvents Panel146 As System.Windows.Forms.Panel
    Friend WithEvents Panel147 As System.Windows.Forms.Panel
    Friend WithEvents Panel148 As System.Windows.Forms.Panel
    Friend WithEvents Panel149 As System.Windows.Forms.Panel
    Friend WithEvents Panel150 As System.Windows.Forms.Panel
    Friend WithEvents Panel151 As System.Windows.Forms.Panel
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents Panel155 As System.Windows.Forms.Panel
    Friend WithEvents Panel156 As System.Windows.Forms.Panel
    Friend WithEvents Panel157 As System.Windows.Forms.Panel
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Panel159 As System.Windows.Forms.Panel
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents Panel161 As System.Windows.Forms.Panel
    Friend WithEvents Panel162 As System.Windows.Forms.Panel
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Panel167 As System.Windows.Forms.Panel
    Friend WithEvents Panel168 As System.Windows.Forms.Panel
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents Panel172 As System.Windows.Forms.Panel
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    Friend WithEvents Panel174 As System.Windows.Forms.Panel
    Friend WithEvents Panel175 As System.Windows.Forms.Panel
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents Panel177 As System.Windows.Forms.Panel
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents Panel180 As System.Windows.Forms.Panel
    Friend WithEvents Panel181 As System.Windows.Forms.Panel
    Friend WithEvents Panel182 As System.Windows.Forms.Panel
    Friend WithEvents Panel183 As System.Windows.Forms.Panel
    Friend WithEvents Panel184 As System.Windows.Forms.Panel
    Friend WithEvents Panel185 As System.Windows.Forms.Panel
    Friend WithEvents Panel186 As System.Windows.Forms.Panel
    Friend WithEvents Panel187 As System.Windows.Forms.Panel
    Friend WithEvents Panel188 As System.Windows.Forms.Panel
    Friend WithEvents Panel189 As System.Windows.Forms.Panel
    Friend WithEvents Panel190 As System.Windows.Forms.Panel
    Friend WithEvents Panel191 As System.Windows.Forms.Panel
    Friend WithEvents Panel192 As System.Windows.Forms.Panel
    Friend WithEvents Panel193 As System.Windows.Forms.Panel
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents Panel195 As System.Windows.Forms.Panel
    Friend WithEvents Panel196 As System.Windows.Forms.Panel
    Friend WithEvents Panel197 As System.Windows.Forms.Panel
    Friend WithEvents Panel198 As System.Windows.Forms.Panel
    Friend WithEvents Panel199 As System.Windows.Forms.Panel
    Friend WithEvents Panel200 As System.Windows.Forms.Panel
    Friend WithEvents Panel201 As System.Windows.Forms.Panel
    Friend WithEvents Panel202 As System.Windows.Forms.Panel
    Friend WithEvents Panel203 As System.Windows.Forms.Panel
    Friend WithEvents Panel204 As System.Windows.Forms.Panel
    Friend WithEvents Panel205 As System.Windows.Forms.Panel
    Friend WithEvents Panel206 As System.Windows.Forms.Panel
    Friend WithEvents Panel207 As System.Windows.Forms.Panel
    Friend WithEvents Panel208 As System.Windows.Forms.Panel
    Friend WithEvents Panel209 As System.Windows.Forms.Panel
    Friend WithEvents Panel210 As System.Windows.Forms.Panel
    Friend WithEvents Panel211 As System.Windows.Forms.Panel
    Friend WithEvents Panel212 As System.Windows.Forms.Panel
    Friend WithEvents Panel213 As System.Windows.Forms.Panel
    Friend WithEvents Panel214 As System.Windows.Forms.Panel
    Friend WithEvents Panel215 As System.Windows.Forms.Panel
    Friend WithEvents Panel216 As System.Windows.Forms.Panel
    Friend WithEvents Panel217 As System.Windows.Forms.Panel
    Friend WithEvents Panel218 As System.Windows.Forms.Panel
    Friend WithEvents Panel219 As System.Windows.Forms.Panel
    Friend WithEvents Panel220 As System.Windows.Forms.Panel
    Friend WithEvents Panel221 As System.Windows.Forms.Panel
    Friend WithEvents Panel222 As System.Windows.Forms.Panel
    Friend WithEvents Panel223 As System.Windows.Forms.Panel
    Friend WithEvents Panel224 As System.Windows.Forms.Panel
    Friend WithEvents Panel225 As System.Windows.Forms.Panel
    Friend WithEvents Panel226 As System.Windows.Forms.Panel
    Friend WithEvents Panel227 As System.Windows.Forms.Panel
    Friend WithEvents Panel228 As System.Windows.Forms.Panel
    Friend WithEvents Panel229 As System.Windows.Forms.Panel
    Friend WithEvents Panel230 As System.Windows.Forms.Panel
    Friend WithEvents Panel231 As System.Windows.Forms.Panel
    Friend WithEvents Panel232 As System.Windows.Forms.Panel
    Friend WithEvents Panel233 As System.Windows.Forms.Panel
    Friend WithEvents Panel234 As System.Windows.Forms.Panel
    Friend WithEvents Panel235 As System.Windows.Forms.Panel
    Friend WithEvents Panel236 As System.Windows.Forms.Panel
    Friend WithEvents Panel237 As System.Windows.Forms.Panel
    Friend WithEvents Panel238 As System.Windows.Forms.Panel
    Friend WithEvents Panel239 As System.Windows.Forms.Panel
    Friend WithEvents Panel240 As System.Windows.Forms.Panel
    Friend WithEvents Panel241 As System.Windows.Forms.Panel
    Friend WithEvents Panel242 As System.Windows.Forms.Panel
    Friend WithEvents Panel243 As System.Windows.Forms.Panel
    Friend WithEvents Panel244 As System.Windows.Forms.Panel
    Friend WithEvents Panel245 As System.Windows.Forms.Panel
    Friend WithEvents Panel246 As System.Windows.Forms.Panel
    Friend WithEvents Panel247 As System.Windows.Forms.Panel
    Friend WithEvents Panel248 As System.Windows.Forms.Panel
    Friend WithEvents Panel249 As System.Windows.Forms.Panel
    Friend WithEvents Panel250 As System.Windows.Forms.Panel
    Friend WithEvents Panel251 As System.Windows.Forms.Panel
    Friend WithEvents Panel252 As System.Windows.Forms.Panel
    Friend WithEvents Panel253 As System.Windows.Forms.Panel
    Friend WithEvents Panel254 As System.Windows.Forms.Panel
    Friend WithEvents Panel255 As System.Windows.Forms.Panel
    Friend WithEvents Panel256 As System.Windows.Forms.Panel
    Friend WithEvents Panel257 As System.Windows.Forms.Panel
    Friend WithEvents Panel258 As System.Windows.Forms.Panel
    Friend WithEvents Panel259 As System.Windows.Forms.Panel
    Friend WithEvents Panel260 As System.Windows.Forms.Panel
    Friend WithEvents Panel261 As System.Windows.Forms.Panel
    Friend WithEvents Panel262 As System.Windows.Forms.Panel
    Friend WithEvents Panel263 As System.Windows.Forms.Panel
    Friend WithEvents Panel264 As System.Windows.Forms.Panel
    Friend WithEvents Panel265 As System.Windows.Forms.Panel
    Friend WithEvents Panel266 As System.Windows.Forms.Panel
    Friend WithEvents Panel267 As System.Windows.Forms.Panel
    Friend WithEvents Panel268 As System.Windows.Forms.Panel
    Friend WithEvents Panel269 As System.Windows.Forms.Panel
    Friend WithEvents Panel270 As System.Windows.Forms.Panel
    Friend WithEvents Panel271 As System.Windows.Forms.Panel
    Friend WithEvents Panel272 As System.Windows.Forms.Panel
    Friend WithEvents Panel273 As System.Windows.Forms.Panel
    Friend WithEvents Panel274 As System.Windows.Forms.Panel
    Friend WithEvents Panel275 As System.Windows.Forms.Panel
    Friend WithEvents Panel276 As System.Windows.Forms.Panel
    Friend WithEvents Panel277 As System.Windows.Forms.Panel
    Friend WithEvents Panel278 As System.Windows.Forms.Panel
    Friend WithEvents Panel279 As System.Windows.Forms.Panel
    Friend WithEvents Panel280 As System.Windows.Forms.Panel
    Friend WithEvents Panel281 As System.Windows.Forms.Panel
    Friend WithEvents Panel282 As System.Windows.Forms.Panel
    Friend WithEvents Panel283 As System.Windows.Forms.Panel
    Friend WithEvents Panel284 As System.Windows.Forms.Panel
    Friend WithEvents Panel285 As System.Windows.Forms.Panel
    Friend WithEvents Panel286 As System.Windows.Forms.Panel
    Friend WithEvents Panel287 As System.Windows.Forms.Panel
    Friend WithEvents Panel288 As System.Windows.Forms.Panel
    Friend WithEvents Panel289 As System.Windows.Forms.Panel
    Friend WithEvents Panel290 As System.Windows.Forms.Panel
    Friend WithEvents Panel291 As System.Windows.Forms.Panel
    Friend WithEvents Panel292 As System.Windows.Forms.Panel
    Friend WithEvents Panel293 As System.Windows.Forms.Panel
    Friend WithEvents Panel294 As System.Windows.Forms.Panel
    Friend WithEvents Panel295 As System.Windows.Forms.Panel
    Friend WithEvents Panel296 As System.Windows.Forms.Panel
    Friend WithEvents Panel297 As System.Windows.Forms.Panel
    Friend WithEvents Panel298 As System.Windows.Forms.Panel
    Friend WithEvents Panel299 As System.Windows.Forms.Panel
    Friend WithEvents Panel300 As System.Windows.Forms.Panel
    Friend WithEvents Panel301 As System.Windows.Forms.Panel
    Friend WithEvents Panel302 As System.Windows.Forms.Panel
    Friend WithEvents Panel303 As System.Windows.Forms.Panel
    Friend WithEvents Panel304 As System.Windows.Forms.Panel
    Friend WithEvents Panel305 As System.Windows.Forms.Panel
    Friend WithEvents Panel306 As System.Windows.Forms.Panel
    Friend WithEvents Panel307 As System.Windows.Forms.Panel
    Friend WithEvents Panel308 As System.Windows.Forms.Panel
    Friend WithEvents Panel309 As System.Windows.Forms.Panel
    Friend WithEvents Panel310 As System.Windows.Forms.Panel
    Friend WithEvents Panel311 As System.Windows.Forms.Panel
    Friend WithEvents Panel312 As System.Windows.Forms.Panel
    Friend WithEvents Panel313 As System.Windows.Forms.Panel
    Friend WithEvents Panel314 As System.Windows.Forms.Panel
    Friend WithEvents Panel315 As System.Windows.Forms.Panel
    Friend WithEvents Panel316 As System.Windows.Forms.Panel
    Friend WithEvents Panel317 As System.Windows.Forms.Panel
    Friend WithEvents Panel318 As System.Windows.Forms.Panel
    Friend WithEvents Panel319 As System.Windows.Forms.Panel
    Friend WithEvents Panel320 As System.Windows.Forms.Panel
    Friend WithEvents Panel321 As System.Windows.Forms.Panel
    Friend WithEvents Panel322 As System.Windows.Forms.Panel
    Friend WithEvents Panel323 As System.Windows.Forms.Panel
    Friend WithEvents Panel324 As System.Windows.Forms.Panel
    Friend WithEvents Panel325 As System.Windows.Forms.Panel
    Friend WithEvents Panel326 As System.Windows.Forms.Panel
    Friend WithEvents Panel327 As System.Windows.Forms.Panel
    Friend WithEvents Panel328 As System.Windows.Forms.Panel
    Friend WithEvents Panel329 As System.Windows.Forms.Panel
    Friend WithEvents Panel330 As System.Windows.Forms.Panel
    Friend WithEvents Panel331 As System.Windows.Forms.Panel
    Friend WithEvents Panel332 As System.Windows.Forms.Panel
    Friend WithEvents Panel333 As System.Windows.Forms.Panel
    Friend WithEvents Panel334 As System.Windows.Forms.Panel
    Friend WithEvents Panel335 As System.Windows.Forms.Panel
    Friend WithEvents Panel336 As System.Windows.Forms.Panel
    Friend WithEvents Panel337 As System.Windows.Forms.Panel
    Friend WithEvents Panel338 As System.Windows.Forms.Panel
    Friend WithEvents Panel339 As System.Windows.Forms.Panel
    Friend WithEvents Panel340 As System.Windows.Forms.Panel
    Friend WithEvents Panel341 As System.Windows.Forms.Panel
    Friend WithEvents Panel342 As System.Windows.Forms.Panel
    Friend WithEvents Panel343 As System.Windows.Forms.Panel
    Friend WithEvents Panel344 As System.Windows.Forms.Panel
    Friend WithEvents Panel345 As System.Windows.Forms.Panel
    Friend WithEvents Panel346 As System.Windows.Forms.Panel
    Friend WithEvents Panel347 As System.Windows.Forms.Panel
    Friend WithEvents Panel348 As System.Windows.Forms.Panel
    Friend WithEvents Panel349 As System.Windows.Forms.Panel
    Friend WithEvents Panel350 As System.Windows.Forms.Panel
    Friend WithEvents Panel351 As System.Windows.Forms.Panel
    Friend WithEvents Panel352 As System.Windows.Forms.Panel
    Friend WithEvents Panel353 As System.Windows.Forms.Panel
    Friend WithEvents Panel354 As System.Windows.Forms.Panel
    Friend WithEvents Panel355 As System.Windows.Forms.Panel
    Friend WithEvents Panel356 As System.Windows.Forms.Panel
    Friend WithEvents Panel357 As System.Windows.Forms.Panel
    Friend WithEvents Panel358 As System.Windows.Forms.Panel
    Friend WithEvents Panel359 As System.Windows.Forms.Panel
    Friend WithEvents Panel360 As System.Windows.Forms.Panel
    Friend WithEvents Panel361 As System.Windows.Forms.Panel
    Friend WithEvents Panel362 As System.Windows.Forms.Panel
    Friend WithEvents Panel363 As System.Windows.Forms.Panel
    Friend WithEvents Panel364 As System.Windows.Forms.Panel
    Friend WithEvents Panel365 As System.Windows.Forms.Panel
    Friend WithEvents Panel366 As System.Windows.Forms.Panel
    Friend WithEvents Panel367 As System.Windows.Forms.Panel
    Friend WithEvents Panel368 As System.Windows.Forms.Panel
    Friend WithEvents Panel369 As System.Windows.Forms.Panel
    Friend WithEvents Panel370 As System.Windows.Forms.Panel
    Friend WithEvents Panel371 As System.Windows.Forms.Panel
    Friend WithEvents Panel372 As System.Windows.Forms.Panel
    Friend WithEvents Panel373 As System.Windows.Forms.Panel
    Friend WithEvents Panel374 As System.Windows.Forms.Panel
    Friend WithEvents Panel375 As System.Windows.Forms.Panel
    Friend WithEvents Panel376 As System.Windows.Forms.Panel
    Friend WithEvents Panel377 As System.Windows.Forms.Panel
    Friend WithEvents Panel378 As System.Windows.Forms.Panel
    Friend WithEvents Panel379 As System.Windows.Forms.Panel
    Friend WithEvents Panel380 As System.Windows.Forms.Panel
    Friend WithEvents Panel381 As System.Windows.Forms.Panel
    Friend WithEvents Panel382 As System.Windows.Forms.Panel
    Friend WithEvents Panel383 As System.Windows.Forms.Panel
    Friend WithEvents Panel384 As System.Windows.Forms.Panel
    Friend WithEvents Panel385 As System.Windows.Forms.Panel
    Friend WithEvents Panel386 As System.Windows.Forms.Panel
    Friend WithEvents Panel387 As System.Windows.Forms.Panel
    Friend WithEvents Panel388 As System.Windows.Forms.Panel
    Friend WithEvents Panel389 As System.Windows.Forms.Panel
    Friend WithEvents Panel390 As System.Windows.Forms.Panel
    Friend WithEvents Panel391 As System.Windows.Forms.Panel
    Friend WithEvents Panel392 As System.Windows.Forms.Panel
    Friend WithEvents Panel393 As System.Windows.Forms.Panel
    Friend WithEvents Panel394 As System.Windows.Forms.Panel
    Friend WithEvents Panel395 As System.Windows.Forms.Panel
    Friend WithEvents Panel396 As System.Windows.Forms.Panel
    Friend WithEvents Panel397 As System.Windows.Forms.Panel
    Friend WithEvents Panel398 As System.Windows.Forms.Panel
    Friend WithEvents Panel399 As System.Windows.Forms.Panel
    Friend WithEvents Panel400 As System.Windows.Forms.Panel
End Class
