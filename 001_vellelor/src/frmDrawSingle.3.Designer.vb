Partial Class frmDrawSingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'lbl_Name42
        '
        Me.lbl_Name42.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name42.TabIndex = 314
        Me.lbl_Name42.Text = "Name 42"
        '
        'flag_42
        '
        Me.flag_42.Location = New System.Drawing.Point(31, 1556)
        Me.flag_42.Name = "flag_42"
        Me.flag_42.Size = New System.Drawing.Size(32, 20)
        Me.flag_42.TabIndex = 313
        Me.flag_42.TabStop = False
        '
        'lbl_No42
        '
        Me.lbl_No42.AutoSize = True
        Me.lbl_No42.Location = New System.Drawing.Point(12, 1563)
        Me.lbl_No42.Name = "lbl_No42"
        Me.lbl_No42.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No42.TabIndex = 312
        Me.lbl_No42.Text = "42"
        '
        'ln42
        '
        Me.ln42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln42.Location = New System.Drawing.Point(12, 1579)
        Me.ln42.Name = "ln42"
        Me.ln42.Size = New System.Drawing.Size(250, 1)
        Me.ln42.TabIndex = 311
        '
        'lbl_Name41
        '
        Me.lbl_Name41.AutoSize = True
        Me.lbl_Name41.Location = New System.Drawing.Point(69, 1526)
        Me.lbl_Name41.Name = "lbl_Name41"
        Me.lbl_Name41.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name41.TabIndex = 310
        Me.lbl_Name41.Text = "Name 41"
        '
        'flag_41
        '
        Me.flag_41.Location = New System.Drawing.Point(31, 1519)
        Me.flag_41.Name = "flag_41"
        Me.flag_41.Size = New System.Drawing.Size(32, 20)
        Me.flag_41.TabIndex = 309
        Me.flag_41.TabStop = False
        '
        'lbl_No41
        '
        Me.lbl_No41.AutoSize = True
        Me.lbl_No41.Location = New System.Drawing.Point(12, 1526)
        Me.lbl_No41.Name = "lbl_No41"
        Me.lbl_No41.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No41.TabIndex = 308
        Me.lbl_No41.Text = "41"
        '
        'ln41
        '
        Me.ln41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln41.Location = New System.Drawing.Point(12, 1542)
        Me.ln41.Name = "ln41"
        Me.ln41.Size = New System.Drawing.Size(250, 1)
        Me.ln41.TabIndex = 307
        '
        'h53
        '
        Me.h53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h53.Location = New System.Drawing.Point(764, 1300)
        Me.h53.Name = "h53"
        Me.h53.Size = New System.Drawing.Size(1, 149)
        Me.h53.TabIndex = 306
        '
        'lbl_Name106
        '
        Me.lbl_Name106.AutoSize = True
        Me.lbl_Name106.Location = New System.Drawing.Point(558, 1432)
        Me.lbl_Name106.Name = "lbl_Name106"
        Me.lbl_Name106.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name106.TabIndex = 305
        Me.lbl_Name106.Text = "Name 106"
        '
        'flag_106
        '
        Me.flag_106.Location = New System.Drawing.Point(520, 1425)
        Me.flag_106.Name = "flag_106"
        Me.flag_106.Size = New System.Drawing.Size(32, 20)
        Me.flag_106.TabIndex = 304
        Me.flag_106.TabStop = False
        '
        'ln106
        '
        Me.ln106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln106.Location = New System.Drawing.Point(514, 1448)
        Me.ln106.Name = "ln106"
        Me.ln106.Size = New System.Drawing.Size(250, 1)
        Me.ln106.TabIndex = 303
        '
        'lbl_Name105
        '
        Me.lbl_Name105.AutoSize = True
        Me.lbl_Name105.Location = New System.Drawing.Point(558, 1284)
        Me.lbl_Name105.Name = "lbl_Name105"
        Me.lbl_Name105.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name105.TabIndex = 302
        Me.lbl_Name105.Text = "Name 105"
        '
        'flag_105
        '
        Me.flag_105.Location = New System.Drawing.Point(520, 1277)
        Me.flag_105.Name = "flag_105"
        Me.flag_105.Size = New System.Drawing.Size(32, 20)
        Me.flag_105.TabIndex = 301
        Me.flag_105.TabStop = False
        '
        'ln105
        '
        Me.ln105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln105.Location = New System.Drawing.Point(514, 1300)
        Me.ln105.Name = "ln105"
        Me.ln105.Size = New System.Drawing.Size(250, 1)
        Me.ln105.TabIndex = 300
        '
        'h42
        '
        Me.h42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h42.Location = New System.Drawing.Point(513, 1411)
        Me.h42.Name = "h42"
        Me.h42.Size = New System.Drawing.Size(1, 75)
        Me.h42.TabIndex = 299
        '
        'lbl_Name84
        '
        Me.lbl_Name84.AutoSize = True
        Me.lbl_Name84.Location = New System.Drawing.Point(307, 1469)
        Me.lbl_Name84.Name = "lbl_Name84"
        Me.lbl_Name84.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name84.TabIndex = 298
        Me.lbl_Name84.Text = "Name 84"
        '
        'flag_84
        '
        Me.flag_84.Location = New System.Drawing.Point(269, 1462)
        Me.flag_84.Name = "flag_84"
        Me.flag_84.Size = New System.Drawing.Size(32, 20)
        Me.flag_84.TabIndex = 297
        Me.flag_84.TabStop = False
        '
        'ln84
        '
        Me.ln84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln84.Location = New System.Drawing.Point(263, 1485)
        Me.ln84.Name = "ln84"
        Me.ln84.Size = New System.Drawing.Size(250, 1)
        Me.ln84.TabIndex = 296
        '
        'lbl_Name83
        '
        Me.lbl_Name83.AutoSize = True
        Me.lbl_Name83.Location = New System.Drawing.Point(307, 1395)
        Me.lbl_Name83.Name = "lbl_Name83"
        Me.lbl_Name83.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name83.TabIndex = 295
        Me.lbl_Name83.Text = "Name 83"
        '
        'flag_83
        '
        Me.flag_83.Location = New System.Drawing.Point(269, 1388)
        Me.flag_83.Name = "flag_83"
        Me.flag_83.Size = New System.Drawing.Size(32, 20)
        Me.flag_83.TabIndex = 294
        Me.flag_83.TabStop = False
        '
        'ln83
        '
        Me.ln83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln83.Location = New System.Drawing.Point(263, 1411)
        Me.ln83.Name = "ln83"
        Me.ln83.Size = New System.Drawing.Size(250, 1)
        Me.ln83.TabIndex = 293
        '
        'h20
        '
        Me.h20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h20.Location = New System.Drawing.Point(262, 1468)
        Me.h20.Name = "h20"
        Me.h20.Size = New System.Drawing.Size(1, 38)
        Me.h20.TabIndex = 292
        '
        'lbl_Name40
        '
        Me.lbl_Name40.AutoSize = True
        Me.lbl_Name40.Location = New System.Drawing.Point(69, 1489)
        Me.lbl_Name40.Name = "lbl_Name40"
        Me.lbl_Name40.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name40.TabIndex = 291
        Me.lbl_Name40.Text = "Name 40"
        '
        'flag_40
        '
        Me.flag_40.Location = New System.Drawing.Point(31, 1482)
        Me.flag_40.Name = "flag_40"
        Me.flag_40.Size = New System.Drawing.Size(32, 20)
        Me.flag_40.TabIndex = 290
        Me.flag_40.TabStop = False
        '
        'lbl_No40
        '
        Me.lbl_No40.AutoSize = True
        Me.lbl_No40.Location = New System.Drawing.Point(12, 1489)
        Me.lbl_No40.Name = "lbl_No40"
        Me.lbl_No40.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No40.TabIndex = 289
        Me.lbl_No40.Text = "40"
        '
        'ln40
        '
        Me.ln40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln40.Location = New System.Drawing.Point(12, 1505)
        Me.ln40.Name = "ln40"
        Me.ln40.Size = New System.Drawing.Size(250, 1)
        Me.ln40.TabIndex = 288
        '
        'lbl_Name39
        '
        Me.lbl_Name39.AutoSize = True
        Me.lbl_Name39.Location = New System.Drawing.Point(69, 1452)
        Me.lbl_Name39.Name = "lbl_Name39"
        Me.lbl_Name39.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name39.TabIndex = 287
        Me.lbl_Name39.Text = "Name 39"
        '
        'flag_39
        '
        Me.flag_39.Location = New System.Drawing.Point(31, 1445)
        Me.flag_39.Name = "flag_39"
        Me.flag_39.Size = New System.Drawing.Size(32, 20)
        Me.flag_39.TabIndex = 286
        Me.flag_39.TabStop = False
        '
        'lbl_No39
        '
        Me.lbl_No39.AutoSize = True
        Me.lbl_No39.Location = New System.Drawing.Point(12, 1452)
        Me.lbl_No39.Name = "lbl_No39"
        Me.lbl_No39.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No39.TabIndex = 285
        Me.lbl_No39.Text = "39"
        '
        'ln39
        '
        Me.ln39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln39.Location = New System.Drawing.Point(12, 1468)
        Me.ln39.Name = "ln39"
        Me.ln39.Size = New System.Drawing.Size(250, 1)
        Me.ln39.TabIndex = 284
        '
        'h19
        '
        Me.h19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h19.Location = New System.Drawing.Point(262, 1394)
        Me.h19.Name = "h19"
        Me.h19.Size = New System.Drawing.Size(1, 38)
        Me.h19.TabIndex = 283
        '
        'lbl_Name38
        '
        Me.lbl_Name38.AutoSize = True
        Me.lbl_Name38.Location = New System.Drawing.Point(69, 1415)
        Me.lbl_Name38.Name = "lbl_Name38"
        Me.lbl_Name38.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name38.TabIndex = 282
        Me.lbl_Name38.Text = "Name 38"
        '
        'flag_38
        '
        Me.flag_38.Location = New System.Drawing.Point(31, 1408)
        Me.flag_38.Name = "flag_38"
        Me.flag_38.Size = New System.Drawing.Size(32, 20)
        Me.flag_38.TabIndex = 281
        Me.flag_38.TabStop = False
        '
        'lbl_No38
        '
        Me.lbl_No38.AutoSize = True
        Me.lbl_No38.Location = New System.Drawing.Point(12, 1415)
        Me.lbl_No38.Name = "lbl_No38"
        Me.lbl_No38.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No38.TabIndex = 280
        Me.lbl_No38.Text = "38"
        '
        'ln38
        '
        Me.ln38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln38.Location = New System.Drawing.Point(12, 1431)
        Me.ln38.Name = "ln38"
        Me.ln38.Size = New System.Drawing.Size(250, 1)
        Me.ln38.TabIndex = 279
        '
        'lbl_Name37
        '
        Me.lbl_Name37.AutoSize = True
        Me.lbl_Name37.Location = New System.Drawing.Point(69, 1378)
        Me.lbl_Name37.Name = "lbl_Name37"
        Me.lbl_Name37.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name37.TabIndex = 278
        Me.lbl_Name37.Text = "Name 37"
        '
        'flag_37
        '
        Me.flag_37.Location = New System.Drawing.Point(31, 1371)
        Me.flag_37.Name = "flag_37"
        Me.flag_37.Size = New System.Drawing.Size(32, 20)
        Me.flag_37.TabIndex = 277
        Me.flag_37.TabStop = False
        '
        'lbl_No37
        '
        Me.lbl_No37.AutoSize = True
        Me.lbl_No37.Location = New System.Drawing.Point(12, 1378)
        Me.lbl_No37.Name = "lbl_No37"
        Me.lbl_No37.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No37.TabIndex = 276
        Me.lbl_No37.Text = "37"
        '
        'ln37
        '
        Me.ln37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln37.Location = New System.Drawing.Point(12, 1394)
        Me.ln37.Name = "ln37"
        Me.ln37.Size = New System.Drawing.Size(250, 1)
        Me.ln37.TabIndex = 275
        '
        'h41
        '
        Me.h41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h41.Location = New System.Drawing.Point(513, 1263)
        Me.h41.Name = "h41"
        Me.h41.Size = New System.Drawing.Size(1, 75)
        Me.h41.TabIndex = 274
        '
        'lbl_Name82
        '
        Me.lbl_Name82.AutoSize = True
        Me.lbl_Name82.Location = New System.Drawing.Point(307, 1321)
        Me.lbl_Name82.Name = "lbl_Name82"
        Me.lbl_Name82.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name82.TabIndex = 273
        Me.lbl_Name82.Text = "Name 82"
        '
        'flag_82
        '
        Me.flag_82.Location = New System.Drawing.Point(269, 1314)
        Me.flag_82.Name = "flag_82"
        Me.flag_82.Size = New System.Drawing.Size(32, 20)
        Me.flag_82.TabIndex = 272
        Me.flag_82.TabStop = False
        '
        'ln82
        '
        Me.ln82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln82.Location = New System.Drawing.Point(263, 1337)
        Me.ln82.Name = "ln82"
        Me.ln82.Size = New System.Drawing.Size(250, 1)
        Me.ln82.TabIndex = 271
        '
        'lbl_Name81
        '
        Me.lbl_Name81.AutoSize = True
        Me.lbl_Name81.Location = New System.Drawing.Point(307, 1247)
        Me.lbl_Name81.Name = "lbl_Name81"
        Me.lbl_Name81.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name81.TabIndex = 270
        Me.lbl_Name81.Text = "Name 81"
        '
        'flag_81
        '
        Me.flag_81.Location = New System.Drawing.Point(269, 1240)
        Me.flag_81.Name = "flag_81"
        Me.flag_81.Size = New System.Drawing.Size(32, 20)
        Me.flag_81.TabIndex = 269
        Me.flag_81.TabStop = False
        '
        'ln81
        '
        Me.ln81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln81.Location = New System.Drawing.Point(263, 1263)
        Me.ln81.Name = "ln81"
        Me.ln81.Size = New System.Drawing.Size(250, 1)
        Me.ln81.TabIndex = 268
        '
        'h18
        '
        Me.h18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h18.Location = New System.Drawing.Point(262, 1320)
        Me.h18.Name = "h18"
        Me.h18.Size = New System.Drawing.Size(1, 38)
        Me.h18.TabIndex = 267
        '
        'lbl_Name36
        '
        Me.lbl_Name36.AutoSize = True
        Me.lbl_Name36.Location = New System.Drawing.Point(69, 1341)
        Me.lbl_Name36.Name = "lbl_Name36"
        Me.lbl_Name36.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name36.TabIndex = 266
        Me.lbl_Name36.Text = "Name 36"
        '
        'flag_36
        '
        Me.flag_36.Location = New System.Drawing.Point(31, 1334)
        Me.flag_36.Name = "flag_36"
        Me.flag_36.Size = New System.Drawing.Size(32, 20)
        Me.flag_36.TabIndex = 265
        Me.flag_36.TabStop = False
        '
        'lbl_No36
        '
        Me.lbl_No36.AutoSize = True
        Me.lbl_No36.Location = New System.Drawing.Point(12, 1341)
        Me.lbl_No36.Name = "lbl_No36"
        Me.lbl_No36.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No36.TabIndex = 264
        Me.lbl_No36.Text = "36"
        '
        'ln36
        '
        Me.ln36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln36.Location = New System.Drawing.Point(12, 1357)
        Me.ln36.Name = "ln36"
        Me.ln36.Size = New System.Drawing.Size(250, 1)
        Me.ln36.TabIndex = 263
        '
        'lbl_Name35
        '
        Me.lbl_Name35.AutoSize = True
        Me.lbl_Name35.Location = New System.Drawing.Point(69, 1304)
        Me.lbl_Name35.Name = "lbl_Name35"
        Me.lbl_Name35.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name35.TabIndex = 262
        Me.lbl_Name35.Text = "Name 35"
        '
        'flag_35
        '
        Me.flag_35.Location = New System.Drawing.Point(31, 1297)
        Me.flag_35.Name = "flag_35"
        Me.flag_35.Size = New System.Drawing.Size(32, 20)
        Me.flag_35.TabIndex = 261
        Me.flag_35.TabStop = False
        '
        'lbl_No35
        '
        Me.lbl_No35.AutoSize = True
        Me.lbl_No35.Location = New System.Drawing.Point(12, 1304)
        Me.lbl_No35.Name = "lbl_No35"
        Me.lbl_No35.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No35.TabIndex = 260
        Me.lbl_No35.Text = "35"
        '
        'ln35
        '
        Me.ln35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln35.Location = New System.Drawing.Point(12, 1320)
        Me.ln35.Name = "ln35"
        Me.ln35.Size = New System.Drawing.Size(250, 1)
        Me.ln35.TabIndex = 259
        '
        'h17
        '
        Me.h17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h17.Location = New System.Drawing.Point(262, 1246)
        Me.h17.Name = "h17"
        Me.h17.Size = New System.Drawing.Size(1, 38)
        Me.h17.TabIndex = 258
        '
        'lbl_Name34
        '
        Me.lbl_Name34.AutoSize = True
        Me.lbl_Name34.Location = New System.Drawing.Point(69, 1267)
        Me.lbl_Name34.Name = "lbl_Name34"
        Me.lbl_Name34.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name34.TabIndex = 257
        Me.lbl_Name34.Text = "Name 34"
        '
        'flag_34
        '
        Me.flag_34.Location = New System.Drawing.Point(31, 1260)
        Me.flag_34.Name = "flag_34"
        Me.flag_34.Size = New System.Drawing.Size(32, 20)
        Me.flag_34.TabIndex = 256
        Me.flag_34.TabStop = False
        '
        'lbl_No34
        '
        Me.lbl_No34.AutoSize = True
        Me.lbl_No34.Location = New System.Drawing.Point(12, 1267)
        Me.lbl_No34.Name = "lbl_No34"
        Me.lbl_No34.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No34.TabIndex = 255
        Me.lbl_No34.Text = "34"
        '
        'ln34
        '
        Me.ln34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln34.Location = New System.Drawing.Point(12, 1283)
        Me.ln34.Name = "ln34"
        Me.ln34.Size = New System.Drawing.Size(250, 1)
        Me.ln34.TabIndex = 254
        '
        'lbl_Name33
        '
        Me.lbl_Name33.AutoSize = True
        Me.lbl_Name33.Location = New System.Drawing.Point(69, 1230)
        Me.lbl_Name33.Name = "lbl_Name33"
        Me.lbl_Name33.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name33.TabIndex = 253
        Me.lbl_Name33.Text = "Name 33"
        '
        'flag_33
        '
        Me.flag_33.Location = New System.Drawing.Point(31, 1223)
        Me.flag_33.Name = "flag_33"
        Me.flag_33.Size = New System.Drawing.Size(32, 20)
        Me.flag_33.TabIndex = 252
        Me.flag_33.TabStop = False
        '
        'lbl_No33
        '
        Me.lbl_No33.AutoSize = True
        Me.lbl_No33.Location = New System.Drawing.Point(12, 1230)
        Me.lbl_No33.Name = "lbl_No33"
        Me.lbl_No33.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No33.TabIndex = 251
        Me.lbl_No33.Text = "33"
        '
        'ln33
        '
        Me.ln33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln33.Location = New System.Drawing.Point(12, 1246)
        Me.ln33.Name = "ln33"
        Me.ln33.Size = New System.Drawing.Size(250, 1)
        Me.ln33.TabIndex = 250
        '
        'h58
        '
        Me.h58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h58.Location = New System.Drawing.Point(1015, 779)
        Me.h58.Name = "h58"
        Me.h58.Size = New System.Drawing.Size(1, 298)
        Me.h58.TabIndex = 249
        '
        'lbl_Name116
        '
        Me.lbl_Name116.AutoSize = True
        Me.lbl_Name116.Location = New System.Drawing.Point(809, 1060)
        Me.lbl_Name116.Name = "lbl_Name116"
        Me.lbl_Name116.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name116.TabIndex = 248
        Me.lbl_Name116.Text = "Name 116"
        '
        'flag_116
        '
        Me.flag_116.Location = New System.Drawing.Point(771, 1053)
        Me.flag_116.Name = "flag_116"
        Me.flag_116.Size = New System.Drawing.Size(32, 20)
        Me.flag_116.TabIndex = 247
        Me.flag_116.TabStop = False
        '
        'ln116
        '
        Me.ln116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln116.Location = New System.Drawing.Point(765, 1076)
        Me.ln116.Name = "ln116"
        Me.ln116.Size = New System.Drawing.Size(250, 1)
        Me.ln116.TabIndex = 246
        '
        'lbl_Name115
        '
        Me.lbl_Name115.AutoSize = True
        Me.lbl_Name115.Location = New System.Drawing.Point(809, 763)
        Me.lbl_Name115.Name = "lbl_Name115"
        Me.lbl_Name115.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name115.TabIndex = 245
        Me.lbl_Name115.Text = "Name 115"
        '
        'flag_115
        '
        Me.flag_115.Location = New System.Drawing.Point(771, 756)
        Me.flag_115.Name = "flag_115"
        Me.flag_115.Size = New System.Drawing.Size(32, 20)
        Me.flag_115.TabIndex = 244
        Me.flag_115.TabStop = False
        '
        'ln115
        '
        Me.ln115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln115.Location = New System.Drawing.Point(765, 779)
        Me.ln115.Name = "ln115"
        Me.ln115.Size = New System.Drawing.Size(250, 1)
        Me.ln115.TabIndex = 243
        '
        'h52
        '
        Me.h52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h52.Location = New System.Drawing.Point(764, 1005)
        Me.h52.Name = "h52"
        Me.h52.Size = New System.Drawing.Size(1, 149)
        Me.h52.TabIndex = 242
        '
        'lbl_Name104
        '
        Me.lbl_Name104.AutoSize = True
        Me.lbl_Name104.Location = New System.Drawing.Point(558, 1137)
        Me.lbl_Name104.Name = "lbl_Name104"
        Me.lbl_Name104.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name104.TabIndex = 241
        Me.lbl_Name104.Text = "Name 104"
        '
        'flag_104
        '
        Me.flag_104.Location = New System.Drawing.Point(520, 1130)
        Me.flag_104.Name = "flag_104"
        Me.flag_104.Size = New System.Drawing.Size(32, 20)
        Me.flag_104.TabIndex = 240
        Me.flag_104.TabStop = False
        '
        'ln104
        '
        Me.ln104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln104.Location = New System.Drawing.Point(514, 1153)
        Me.ln104.Name = "ln104"
        Me.ln104.Size = New System.Drawing.Size(250, 1)
        Me.ln104.TabIndex = 239
        '
        'lbl_Name103
        '
        Me.lbl_Name103.AutoSize = True
        Me.lbl_Name103.Location = New System.Drawing.Point(558, 989)
        Me.lbl_Name103.Name = "lbl_Name103"
        Me.lbl_Name103.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name103.TabIndex = 238
        Me.lbl_Name103.Text = "Name 103"
        '
        'flag_103
        '
        Me.flag_103.Location = New System.Drawing.Point(520, 982)
        Me.flag_103.Name = "flag_103"
        Me.flag_103.Size = New System.Drawing.Size(32, 20)
        Me.flag_103.TabIndex = 237
        Me.flag_103.TabStop = False
        '
        'ln103
        '
        Me.ln103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln103.Location = New System.Drawing.Point(514, 1005)
        Me.ln103.Name = "ln103"
        Me.ln103.Size = New System.Drawing.Size(250, 1)
        Me.ln103.TabIndex = 236
        '
        'h40
        '
        Me.h40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h40.Location = New System.Drawing.Point(513, 1116)
        Me.h40.Name = "h40"
        Me.h40.Size = New System.Drawing.Size(1, 75)
        Me.h40.TabIndex = 235
        '
        'lbl_Name80
        '
        Me.lbl_Name80.AutoSize = True
        Me.lbl_Name80.Location = New System.Drawing.Point(307, 1174)
        Me.lbl_Name80.Name = "lbl_Name80"
        Me.lbl_Name80.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name80.TabIndex = 234
        Me.lbl_Name80.Text = "Name 80"
        '
        'flag_80
        '
        Me.flag_80.Location = New System.Drawing.Point(269, 1167)
        Me.flag_80.Name = "flag_80"
        Me.flag_80.Size = New System.Drawing.Size(32, 20)
        Me.flag_80.TabIndex = 233
        Me.flag_80.TabStop = False
        '
        'ln80
        '
        Me.ln80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln80.Location = New System.Drawing.Point(263, 1190)
        Me.ln80.Name = "ln80"
        Me.ln80.Size = New System.Drawing.Size(250, 1)
        Me.ln80.TabIndex = 232
        '
        'lbl_Name79
        '
        Me.lbl_Name79.AutoSize = True
        Me.lbl_Name79.Location = New System.Drawing.Point(307, 1100)
        Me.lbl_Name79.Name = "lbl_Name79"
        Me.lbl_Name79.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name79.TabIndex = 231
        Me.lbl_Name79.Text = "Name 79"
        '
        'flag_79
        '
        Me.flag_79.Location = New System.Drawing.Point(269, 1093)
        Me.flag_79.Name = "flag_79"
        Me.flag_79.Size = New System.Drawing.Size(32, 20)
        Me.flag_79.TabIndex = 230
        Me.flag_79.TabStop = False
        '
        'ln79
        '
        Me.ln79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln79.Location = New System.Drawing.Point(263, 1116)
        Me.ln79.Name = "ln79"
        Me.ln79.Size = New System.Drawing.Size(250, 1)
        Me.ln79.TabIndex = 229
        '
        'h16
        '
        Me.h16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h16.Location = New System.Drawing.Point(262, 1173)
        Me.h16.Name = "h16"
        Me.h16.Size = New System.Drawing.Size(1, 38)
        Me.h16.TabIndex = 228
        '
        'lbl_Name32
        '
        Me.lbl_Name32.AutoSize = True
        Me.lbl_Name32.Location = New System.Drawing.Point(69, 1194)
        Me.lbl_Name32.Name = "lbl_Name32"
        Me.lbl_Name32.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name32.TabIndex = 227
        Me.lbl_Name32.Text = "Name 32"
        '
        'flag_32
        '
        Me.flag_32.Location = New System.Drawing.Point(31, 1187)
        Me.flag_32.Name = "flag_32"
        Me.flag_32.Size = New System.Drawing.Size(32, 20)
        Me.flag_32.TabIndex = 226
        Me.flag_32.TabStop = False
        '
        'lbl_No32
        '
        Me.lbl_No32.AutoSize = True
        Me.lbl_No32.Location = New System.Drawing.Point(12, 1194)
        Me.lbl_No32.Name = "lbl_No32"
        Me.lbl_No32.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No32.TabIndex = 225
        Me.lbl_No32.Text = "32"
        '
        'ln32
        '
        Me.ln32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln32.Location = New System.Drawing.Point(12, 1210)
        Me.ln32.Name = "ln32"
        Me.ln32.Size = New System.Drawing.Size(250, 1)
        Me.ln32.TabIndex = 224
        '
        'lbl_Name31
        '
        Me.lbl_Name31.AutoSize = True
        Me.lbl_Name31.Location = New System.Drawing.Point(69, 1157)
        Me.lbl_Name31.Name = "lbl_Name31"
        Me.lbl_Name31.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name31.TabIndex = 223
        Me.lbl_Name31.Text = "Name 31"
        '
        'flag_31
        '
        Me.flag_31.Location = New System.Drawing.Point(31, 1150)
        Me.flag_31.Name = "flag_31"
        Me.flag_31.Size = New System.Drawing.Size(32, 20)
        Me.flag_31.TabIndex = 222
        Me.flag_31.TabStop = False
        '
        'lbl_No31
        '
        Me.lbl_No31.AutoSize = True
        Me.lbl_No31.Location = New System.Drawing.Point(12, 1157)
        Me.lbl_No31.Name = "lbl_No31"
        Me.lbl_No31.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No31.TabIndex = 221
        Me.lbl_No31.Text = "31"
        '
        'ln31
        '
        Me.ln31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln31.Location = New System.Drawing.Point(12, 1173)
        Me.ln31.Name = "ln31"
        Me.ln31.Size = New System.Drawing.Size(250, 1)
        Me.ln31.TabIndex = 220
        '
        'h15
        '
        Me.h15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h15.Location = New System.Drawing.Point(262, 1099)
        Me.h15.Name = "h15"
        Me.h15.Size = New System.Drawing.Size(1, 38)
        Me.h15.TabIndex = 219
        '
        'lbl_Name30
        '
        Me.lbl_Name30.AutoSize = True
        Me.lbl_Name30.Location = New System.Drawing.Point(69, 1120)
        Me.lbl_Name30.Name = "lbl_Name30"
        Me.lbl_Name30.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name30.TabIndex = 218
        Me.lbl_Name30.Text = "Name 30"
        '
        'flag_30
        '
        Me.flag_30.Location = New System.Drawing.Point(31, 1113)
        Me.flag_30.Name = "flag_30"
        Me.flag_30.Size = New System.Drawing.Size(32, 20)
        Me.flag_30.TabIndex = 217
        Me.flag_30.TabStop = False
        '
        'lbl_No30
        '
        Me.lbl_No30.AutoSize = True
        Me.lbl_No30.Location = New System.Drawing.Point(12, 1120)
        Me.lbl_No30.Name = "lbl_No30"
        Me.lbl_No30.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No30.TabIndex = 216
        Me.lbl_No30.Text = "30"
        '
        'ln30
        '
        Me.ln30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln30.Location = New System.Drawing.Point(12, 1136)
        Me.ln30.Name = "ln30"
        Me.ln30.Size = New System.Drawing.Size(250, 1)
        Me.ln30.TabIndex = 215
        '
        'lbl_Name29
        '
        Me.lbl_Name29.AutoSize = True
        Me.lbl_Name29.Location = New System.Drawing.Point(69, 1083)
        Me.lbl_Name29.Name = "lbl_Name29"
        Me.lbl_Name29.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name29.TabIndex = 214
        Me.lbl_Name29.Text = "Name 29"
        '
        'flag_29
        '
        Me.flag_29.Location = New System.Drawing.Point(31, 1076)
        Me.flag_29.Name = "flag_29"
        Me.flag_29.Size = New System.Drawing.Size(32, 20)
        Me.flag_29.TabIndex = 213
        Me.flag_29.TabStop = False
        '
        'lbl_No29
        '
        Me.lbl_No29.AutoSize = True
        Me.lbl_No29.Location = New System.Drawing.Point(12, 1083)
        Me.lbl_No29.Name = "lbl_No29"
        Me.lbl_No29.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No29.TabIndex = 212
        Me.lbl_No29.Text = "29"
        '
        'ln29
        '
        Me.ln29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln29.Location = New System.Drawing.Point(12, 1099)
        Me.ln29.Name = "ln29"
        Me.ln29.Size = New System.Drawing.Size(250, 1)
        Me.ln29.TabIndex = 211
        '
        'h39
        '
        Me.h39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h39.Location = New System.Drawing.Point(513, 968)
        Me.h39.Name = "h39"
        Me.h39.Size = New System.Drawing.Size(1, 75)
        Me.h39.TabIndex = 210
        '
        'lbl_Name78
        '
        Me.lbl_Name78.AutoSize = True
        Me.lbl_Name78.Location = New System.Drawing.Point(307, 1026)
        Me.lbl_Name78.Name = "lbl_Name78"
        Me.lbl_Name78.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name78.TabIndex = 209
        Me.lbl_Name78.Text = "Name 78"
        '
        'flag_78
        '
        Me.flag_78.Location = New System.Drawing.Point(269, 1019)
        Me.flag_78.Name = "flag_78"
        Me.flag_78.Size = New System.Drawing.Size(32, 20)
        Me.flag_78.TabIndex = 208
        Me.flag_78.TabStop = False
        '
        'ln78
        '
        Me.ln78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln78.Location = New System.Drawing.Point(263, 1042)
        Me.ln78.Name = "ln78"
        Me.ln78.Size = New System.Drawing.Size(250, 1)
        Me.ln78.TabIndex = 207
        '
        'lbl_Name77
        '
        Me.lbl_Name77.AutoSize = True
        Me.lbl_Name77.Location = New System.Drawing.Point(307, 952)
        Me.lbl_Name77.Name = "lbl_Name77"
        Me.lbl_Name77.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name77.TabIndex = 206
        Me.lbl_Name77.Text = "Name 77"
        '
        'flag_77
        '
        Me.flag_77.Location = New System.Drawing.Point(269, 945)
        Me.flag_77.Name = "flag_77"
        Me.flag_77.Size = New System.Drawing.Size(32, 20)
        Me.flag_77.TabIndex = 205
        Me.flag_77.TabStop = False
        '
        'ln77
        '
        Me.ln77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln77.Location = New System.Drawing.Point(263, 968)
        Me.ln77.Name = "ln77"
        Me.ln77.Size = New System.Drawing.Size(250, 1)
        Me.ln77.TabIndex = 204
        '
        'h14
        '
        Me.h14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h14.Location = New System.Drawing.Point(262, 1025)
        Me.h14.Name = "h14"
        Me.h14.Size = New System.Drawing.Size(1, 38)
        Me.h14.TabIndex = 203
        '
        'lbl_Name28
        '
        Me.lbl_Name28.AutoSize = True
        Me.lbl_Name28.Location = New System.Drawing.Point(69, 1046)
        Me.lbl_Name28.Name = "lbl_Name28"
        Me.lbl_Name28.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name28.TabIndex = 202
        Me.lbl_Name28.Text = "Name 28"
        '
        'flag_28
        '
        Me.flag_28.Location = New System.Drawing.Point(31, 1039)
        Me.flag_28.Name = "flag_28"
        Me.flag_28.Size = New System.Drawing.Size(32, 20)
        Me.flag_28.TabIndex = 201
        Me.flag_28.TabStop = False
        '
        'lbl_No28
        '
        Me.lbl_No28.AutoSize = True
        Me.lbl_No28.Location = New System.Drawing.Point(12, 1046)
        Me.lbl_No28.Name = "lbl_No28"
        Me.lbl_No28.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No28.TabIndex = 200
        Me.lbl_No28.Text = "28"
        '
        'ln28
        '
        Me.ln28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln28.Location = New System.Drawing.Point(12, 1062)
        Me.ln28.Name = "ln28"
        Me.ln28.Size = New System.Drawing.Size(250, 1)
        Me.ln28.TabIndex = 199
        '
        'lbl_Name27
        '
        Me.lbl_Name27.AutoSize = True
        Me.lbl_Name27.Location = New System.Drawing.Point(69, 1009)
        Me.lbl_Name27.Name = "lbl_Name27"
        Me.lbl_Name27.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name27.TabIndex = 198
        Me.lbl_Name27.Text = "Name 27"
        '
        'flag_27
        '
        Me.flag_27.Location = New System.Drawing.Point(31, 1002)
        Me.flag_27.Name = "flag_27"
        Me.flag_27.Size = New System.Drawing.Size(32, 20)
        Me.flag_27.TabIndex = 197
        Me.flag_27.TabStop = False
        '
        'lbl_No27
        '
        Me.lbl_No27.AutoSize = True
        Me.lbl_No27.Location = New System.Drawing.Point(12, 1009)
        Me.lbl_No27.Name = "lbl_No27"
        Me.lbl_No27.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No27.TabIndex = 196
        Me.lbl_No27.Text = "27"
        '
        'ln27
        '
        Me.ln27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln27.Location = New System.Drawing.Point(12, 1025)
        Me.ln27.Name = "ln27"
        Me.ln27.Size = New System.Drawing.Size(250, 1)
        Me.ln27.TabIndex = 195
        '
        'h13
        '
        Me.h13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h13.Location = New System.Drawing.Point(262, 951)
        Me.h13.Name = "h13"
        Me.h13.Size = New System.Drawing.Size(1, 38)
        Me.h13.TabIndex = 194
        '
        'lbl_Name26
        '
        Me.lbl_Name26.AutoSize = True
        Me.lbl_Name26.Location = New System.Drawing.Point(69, 972)
        Me.lbl_Name26.Name = "lbl_Name26"
        Me.lbl_Name26.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name26.TabIndex = 193
        Me.lbl_Name26.Text = "Name 26"
        '
        'flag_26
        '
        Me.flag_26.Location = New System.Drawing.Point(31, 965)
        Me.flag_26.Name = "flag_26"
        Me.flag_26.Size = New System.Drawing.Size(32, 20)
        Me.flag_26.TabIndex = 192
        Me.flag_26.TabStop = False
        '
        'lbl_No26
        '
        Me.lbl_No26.AutoSize = True
        Me.lbl_No26.Location = New System.Drawing.Point(12, 972)
        Me.lbl_No26.Name = "lbl_No26"
        Me.lbl_No26.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No26.TabIndex = 191
        Me.lbl_No26.Text = "26"
        '
        'ln26
        '
        Me.ln26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln26.Location = New System.Drawing.Point(12, 988)
        Me.ln26.Name = "ln26"
        Me.ln26.Size = New System.Drawing.Size(250, 1)
        Me.ln26.TabIndex = 190
        '
        'lbl_Name25
        '
        Me.lbl_Name25.AutoSize = True
        Me.lbl_Name25.Location = New System.Drawing.Point(69, 935)
        Me.lbl_Name25.Name = "lbl_Name25"
        Me.lbl_Name25.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name25.TabIndex = 189
        Me.lbl_Name25.Text = "Name 25"
        '
        'flag_25
        '
        Me.flag_25.Location = New System.Drawing.Point(31, 928)
        Me.flag_25.Name = "flag_25"
        Me.flag_25.Size = New System.Drawing.Size(32, 20)
        Me.flag_25.TabIndex = 188
        Me.flag_25.TabStop = False
        '
        'lbl_No25
        '
        Me.lbl_No25.AutoSize = True
        Me.lbl_No25.Location = New System.Drawing.Point(12, 935)
        Me.lbl_No25.Name = "lbl_No25"
        Me.lbl_No25.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No25.TabIndex = 187
        Me.lbl_No25.Text = "25"
        '
        'ln25
        '
        Me.ln25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln25.Location = New System.Drawing.Point(12, 951)
        Me.ln25.Name = "ln25"
        Me.ln25.Size = New System.Drawing.Size(250, 1)
        Me.ln25.TabIndex = 186
        '
        'h51
        '
        Me.h51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h51.Location = New System.Drawing.Point(764, 709)
        Me.h51.Name = "h51"
        Me.h51.Size = New System.Drawing.Size(1, 149)
        Me.h51.TabIndex = 185
        '
        'lbl_Name102
        '
        Me.lbl_Name102.AutoSize = True
        Me.lbl_Name102.Location = New System.Drawing.Point(558, 841)
        Me.lbl_Name102.Name = "lbl_Name102"
        Me.lbl_Name102.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name102.TabIndex = 184
        Me.lbl_Name102.Text = "Name 102"
        '
        'flag_102
        '
        Me.flag_102.Location = New System.Drawing.Point(520, 834)
        Me.flag_102.Name = "flag_102"
        Me.flag_102.Size = New System.Drawing.Size(32, 20)
        Me.flag_102.TabIndex = 183
        Me.flag_102.TabStop = False
        '
        'ln102
        '
        Me.ln102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln102.Location = New System.Drawing.Point(514, 857)
        Me.ln102.Name = "ln102"
        Me.ln102.Size = New System.Drawing.Size(250, 1)
        Me.ln102.TabIndex = 182
        '
        'lbl_Name101
        '
        Me.lbl_Name101.AutoSize = True
        Me.lbl_Name101.Location = New System.Drawing.Point(558, 693)
        Me.lbl_Name101.Name = "lbl_Name101"
        Me.lbl_Name101.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name101.TabIndex = 181
        Me.lbl_Name101.Text = "Name 101"
        '
        'flag_101
        '
        Me.flag_101.Location = New System.Drawing.Point(520, 686)
        Me.flag_101.Name = "flag_101"
        Me.flag_101.Size = New System.Drawing.Size(32, 20)
        Me.flag_101.TabIndex = 180
        Me.flag_101.TabStop = False
        '
        'ln101
        '
        Me.ln101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln101.Location = New System.Drawing.Point(514, 709)
        Me.ln101.Name = "ln101"
        Me.ln101.Size = New System.Drawing.Size(250, 1)
        Me.ln101.TabIndex = 179
        '
        'h38
        '
        Me.h38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h38.Location = New System.Drawing.Point(513, 820)
        Me.h38.Name = "h38"
        Me.h38.Size = New System.Drawing.Size(1, 75)
        Me.h38.TabIndex = 178
        '
        'lbl_Name76
        '
        Me.lbl_Name76.AutoSize = True
        Me.lbl_Name76.Location = New System.Drawing.Point(307, 878)
        Me.lbl_Name76.Name = "lbl_Name76"
        Me.lbl_Name76.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name76.TabIndex = 177
        Me.lbl_Name76.Text = "Name 76"
        '
        'flag_76
        '
        Me.flag_76.Location = New System.Drawing.Point(269, 871)
        Me.flag_76.Name = "flag_76"
        Me.flag_76.Size = New System.Drawing.Size(32, 20)
        Me.flag_76.TabIndex = 176
        Me.flag_76.TabStop = False
        '
        'ln76
        '
        Me.ln76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln76.Location = New System.Drawing.Point(263, 894)
        Me.ln76.Name = "ln76"
        Me.ln76.Size = New System.Drawing.Size(250, 1)
        Me.ln76.TabIndex = 175
        '
        'lbl_Name75
        '
        Me.lbl_Name75.AutoSize = True
        Me.lbl_Name75.Location = New System.Drawing.Point(307, 804)
        Me.lbl_Name75.Name = "lbl_Name75"
        Me.lbl_Name75.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name75.TabIndex = 174
        Me.lbl_Name75.Text = "Name 75"
        '
        'flag_75
        '
        Me.flag_75.Location = New System.Drawing.Point(269, 797)
        Me.flag_75.Name = "flag_75"
        Me.flag_75.Size = New System.Drawing.Size(32, 20)
        Me.flag_75.TabIndex = 173
        Me.flag_75.TabStop = False
        '
        'ln75
        '
        Me.ln75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln75.Location = New System.Drawing.Point(263, 820)
        Me.ln75.Name = "ln75"
        Me.ln75.Size = New System.Drawing.Size(250, 1)
        Me.ln75.TabIndex = 172
        '
        'h12
        '
        Me.h12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h12.Location = New System.Drawing.Point(262, 877)
        Me.h12.Name = "h12"
        Me.h12.Size = New System.Drawing.Size(1, 38)
        Me.h12.TabIndex = 171
        '
        'lbl_Name24
        '
        Me.lbl_Name24.AutoSize = True
        Me.lbl_Name24.Location = New System.Drawing.Point(69, 898)
        Me.lbl_Name24.Name = "lbl_Name24"
        Me.lbl_Name24.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name24.TabIndex = 170
        Me.lbl_Name24.Text = "Name 24"
        '
        'flag_24
        '
        Me.flag_24.Location = New System.Drawing.Point(31, 891)
        Me.flag_24.Name = "flag_24"
        Me.flag_24.Size = New System.Drawing.Size(32, 20)
        Me.flag_24.TabIndex = 169
        Me.flag_24.TabStop = False
        '
        'lbl_No24
        '
        Me.lbl_No24.AutoSize = True
        Me.lbl_No24.Location = New System.Drawing.Point(12, 898)
        Me.lbl_No24.Name = "lbl_No24"
        Me.lbl_No24.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No24.TabIndex = 168
        Me.lbl_No24.Text = "24"
        '
        'ln24
        '
        Me.ln24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln24.Location = New System.Drawing.Point(12, 914)
        Me.ln24.Name = "ln24"
        Me.ln24.Size = New System.Drawing.Size(250, 1)
        Me.ln24.TabIndex = 167
        '
        'lbl_Name23
        '
        Me.lbl_Name23.AutoSize = True
        Me.lbl_Name23.Location = New System.Drawing.Point(69, 861)
        Me.lbl_Name23.Name = "lbl_Name23"
        Me.lbl_Name23.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name23.TabIndex = 166
        Me.lbl_Name23.Text = "Name 23"
        '
        'flag_23
        '
        Me.flag_23.Location = New System.Drawing.Point(31, 854)
        Me.flag_23.Name = "flag_23"
        Me.flag_23.Size = New System.Drawing.Size(32, 20)
        Me.flag_23.TabIndex = 165
        Me.flag_23.TabStop = False
        '
        'lbl_No23
        '
        Me.lbl_No23.AutoSize = True
        Me.lbl_No23.Location = New System.Drawing.Point(12, 861)
        Me.lbl_No23.Name = "lbl_No23"
        Me.lbl_No23.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No23.TabIndex = 164
        Me.lbl_No23.Text = "23"
        '
        'ln23
        '
        Me.ln23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln23.Location = New System.Drawing.Point(12, 877)
        Me.ln23.Name = "ln23"
        Me.ln23.Size = New System.Drawing.Size(250, 1)
        Me.ln23.TabIndex = 163
        '
        'h11
        '
        Me.h11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h11.Location = New System.Drawing.Point(262, 803)
        Me.h11.Name = "h11"
        Me.h11.Size = New System.Drawing.Size(1, 38)
        Me.h11.TabIndex = 162
        '
        'lbl_Name22
        '
        Me.lbl_Name22.AutoSize = True
        Me.lbl_Name22.Location = New System.Drawing.Point(69, 824)
        Me.lbl_Name22.Name = "lbl_Name22"
        Me.lbl_Name22.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name22.TabIndex = 161
        Me.lbl_Name22.Text = "Name 22"
        '
        'flag_22
        '
        Me.flag_22.Location = New System.Drawing.Point(31, 817)
        Me.flag_22.Name = "flag_22"
        Me.flag_22.Size = New System.Drawing.Size(32, 20)
        Me.flag_22.TabIndex = 160
        Me.flag_22.TabStop = False
        '
        'lbl_No22
        '
        Me.lbl_No22.AutoSize = True
        Me.lbl_No22.Location = New System.Drawing.Point(12, 824)
        Me.lbl_No22.Name = "lbl_No22"
        Me.lbl_No22.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No22.TabIndex = 159
        Me.lbl_No22.Text = "22"
        '
        'ln22
        '
        Me.ln22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln22.Location = New System.Drawing.Point(12, 840)
        Me.ln22.Name = "ln22"
        Me.ln22.Size = New System.Drawing.Size(250, 1)
        Me.ln22.TabIndex = 158
        '
        'lbl_Name21
        '
        Me.lbl_Name21.AutoSize = True
        Me.lbl_Name21.Location = New System.Drawing.Point(69, 787)
        Me.lbl_Name21.Name = "lbl_Name21"
        Me.lbl_Name21.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name21.TabIndex = 157
        Me.lbl_Name21.Text = "Name 21"
        '
        'flag_21
        '
        Me.flag_21.Location = New System.Drawing.Point(31, 780)
        Me.flag_21.Name = "flag_21"
        Me.flag_21.Size = New System.Drawing.Size(32, 20)
        Me.flag_21.TabIndex = 156
        Me.flag_21.TabStop = False
        '
        'lbl_No21
        '
        Me.lbl_No21.AutoSize = True
        Me.lbl_No21.Location = New System.Drawing.Point(12, 787)
        Me.lbl_No21.Name = "lbl_No21"
        Me.lbl_No21.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No21.TabIndex = 155
        Me.lbl_No21.Text = "21"
        '
        'ln21
        '
        Me.ln21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln21.Location = New System.Drawing.Point(12, 803)
        Me.ln21.Name = "ln21"
        Me.ln21.Size = New System.Drawing.Size(250, 1)
        Me.ln21.TabIndex = 154
        '
        'h37
        '
        Me.h37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h37.Location = New System.Drawing.Point(513, 672)
        Me.h37.Name = "h37"
        Me.h37.Size = New System.Drawing.Size(1, 75)
        Me.h37.TabIndex = 153
        '
        'lbl_Name74
        '
        Me.lbl_Name74.AutoSize = True

    End Sub

End Class
