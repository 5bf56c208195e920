Partial Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.flag_55a.Location = New System.Drawing.Point(31, 3455)
        Me.flag_55a.Name = "flag_55a"
        Me.flag_55a.Size = New System.Drawing.Size(32, 20)
        Me.flag_55a.TabIndex = 1508
        Me.flag_55a.TabStop = False
        '
        'lbl_No55
        '
        Me.lbl_No55.AutoSize = True
        Me.lbl_No55.Location = New System.Drawing.Point(12, 3469)
        Me.lbl_No55.Name = "lbl_No55"
        Me.lbl_No55.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No55.TabIndex = 1507
        Me.lbl_No55.Text = "55"
        '
        'ln55
        '
        Me.ln55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln55.Location = New System.Drawing.Point(12, 3502)
        Me.ln55.Name = "ln55"
        Me.ln55.Size = New System.Drawing.Size(250, 1)
        Me.ln55.TabIndex = 1506
        '
        'lbl_Name54b
        '
        Me.lbl_Name54b.AutoSize = True
        Me.lbl_Name54b.Location = New System.Drawing.Point(69, 3422)
        Me.lbl_Name54b.Name = "lbl_Name54b"
        Me.lbl_Name54b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name54b.TabIndex = 1505
        Me.lbl_Name54b.Text = "Name 54b"
        '
        'flag_54b
        '
        Me.flag_54b.Location = New System.Drawing.Point(31, 3415)
        Me.flag_54b.Name = "flag_54b"
        Me.flag_54b.Size = New System.Drawing.Size(32, 20)
        Me.flag_54b.TabIndex = 1504
        Me.flag_54b.TabStop = False
        '
        'lbl_Name54a
        '
        Me.lbl_Name54a.AutoSize = True
        Me.lbl_Name54a.Location = New System.Drawing.Point(69, 3399)
        Me.lbl_Name54a.Name = "lbl_Name54a"
        Me.lbl_Name54a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name54a.TabIndex = 1503
        Me.lbl_Name54a.Text = "Name 54a"
        '
        'flag_54a
        '
        Me.flag_54a.Location = New System.Drawing.Point(31, 3392)
        Me.flag_54a.Name = "flag_54a"
        Me.flag_54a.Size = New System.Drawing.Size(32, 20)
        Me.flag_54a.TabIndex = 1502
        Me.flag_54a.TabStop = False
        '
        'lbl_No54
        '
        Me.lbl_No54.AutoSize = True
        Me.lbl_No54.Location = New System.Drawing.Point(12, 3406)
        Me.lbl_No54.Name = "lbl_No54"
        Me.lbl_No54.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No54.TabIndex = 1501
        Me.lbl_No54.Text = "54"
        '
        'ln54
        '
        Me.ln54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln54.Location = New System.Drawing.Point(12, 3439)
        Me.ln54.Name = "ln54"
        Me.ln54.Size = New System.Drawing.Size(250, 1)
        Me.ln54.TabIndex = 1500
        '
        'lbl_Name53b
        '
        Me.lbl_Name53b.AutoSize = True
        Me.lbl_Name53b.Location = New System.Drawing.Point(69, 3358)
        Me.lbl_Name53b.Name = "lbl_Name53b"
        Me.lbl_Name53b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name53b.TabIndex = 1499
        Me.lbl_Name53b.Text = "Name 53b"
        '
        'flag_53b
        '
        Me.flag_53b.Location = New System.Drawing.Point(31, 3351)
        Me.flag_53b.Name = "flag_53b"
        Me.flag_53b.Size = New System.Drawing.Size(32, 20)
        Me.flag_53b.TabIndex = 1498
        Me.flag_53b.TabStop = False
        '
        'ln91
        '
        Me.ln91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln91.Location = New System.Drawing.Point(263, 3408)
        Me.ln91.Name = "ln91"
        Me.ln91.Size = New System.Drawing.Size(250, 1)
        Me.ln91.TabIndex = 1497
        '
        'h27
        '
        Me.h27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h27.Location = New System.Drawing.Point(262, 3375)
        Me.h27.Name = "h27"
        Me.h27.Size = New System.Drawing.Size(1, 65)
        Me.h27.TabIndex = 1496
        '
        'lbl_Name53a
        '
        Me.lbl_Name53a.AutoSize = True
        Me.lbl_Name53a.Location = New System.Drawing.Point(69, 3335)
        Me.lbl_Name53a.Name = "lbl_Name53a"
        Me.lbl_Name53a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name53a.TabIndex = 1495
        Me.lbl_Name53a.Text = "Name 53a"
        '
        'flag_53a
        '
        Me.flag_53a.Location = New System.Drawing.Point(31, 3328)
        Me.flag_53a.Name = "flag_53a"
        Me.flag_53a.Size = New System.Drawing.Size(32, 20)
        Me.flag_53a.TabIndex = 1494
        Me.flag_53a.TabStop = False
        '
        'lbl_No53
        '
        Me.lbl_No53.AutoSize = True
        Me.lbl_No53.Location = New System.Drawing.Point(12, 3342)
        Me.lbl_No53.Name = "lbl_No53"
        Me.lbl_No53.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No53.TabIndex = 1493
        Me.lbl_No53.Text = "53"
        '
        'ln53
        '
        Me.ln53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln53.Location = New System.Drawing.Point(12, 3375)
        Me.ln53.Name = "ln53"
        Me.ln53.Size = New System.Drawing.Size(250, 1)
        Me.ln53.TabIndex = 1492
        '
        'h45
        '
        Me.h45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h45.Location = New System.Drawing.Point(512, 3154)
        Me.h45.Name = "h45"
        Me.h45.Size = New System.Drawing.Size(1, 127)
        Me.h45.TabIndex = 1452
        '
        'sc90
        '
        Me.sc90.AutoSize = True
        Me.sc90.Location = New System.Drawing.Point(279, 3288)
        Me.sc90.Name = "sc90"
        Me.sc90.Size = New System.Drawing.Size(94, 13)
        Me.sc90.TabIndex = 1451
        Me.sc90.Text = "21-11 11-21 21-19"
        '
        'lbl_Name90b
        '
        Me.lbl_Name90b.AutoSize = True
        Me.lbl_Name90b.Location = New System.Drawing.Point(317, 3261)
        Me.lbl_Name90b.Name = "lbl_Name90b"
        Me.lbl_Name90b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name90b.TabIndex = 1450
        Me.lbl_Name90b.Text = "Name 90b"
        '
        'flag_90b
        '
        Me.flag_90b.Location = New System.Drawing.Point(279, 3254)
        Me.flag_90b.Name = "flag_90b"
        Me.flag_90b.Size = New System.Drawing.Size(32, 20)
        Me.flag_90b.TabIndex = 1449
        Me.flag_90b.TabStop = False
        '
        'lbl_Name90a
        '
        Me.lbl_Name90a.AutoSize = True
        Me.lbl_Name90a.Location = New System.Drawing.Point(317, 3238)
        Me.lbl_Name90a.Name = "lbl_Name90a"
        Me.lbl_Name90a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name90a.TabIndex = 1448
        Me.lbl_Name90a.Text = "Name 90a"
        '
        'flag_90a
        '
        Me.flag_90a.Location = New System.Drawing.Point(279, 3231)
        Me.flag_90a.Name = "flag_90a"
        Me.flag_90a.Size = New System.Drawing.Size(32, 20)
        Me.flag_90a.TabIndex = 1447
        Me.flag_90a.TabStop = False
        '
        'sc89
        '
        Me.sc89.AutoSize = True
        Me.sc89.Location = New System.Drawing.Point(276, 3161)
        Me.sc89.Name = "sc89"
        Me.sc89.Size = New System.Drawing.Size(94, 13)
        Me.sc89.TabIndex = 1446
        Me.sc89.Text = "21-11 11-21 21-19"
        '
        'lbl_Name89b
        '
        Me.lbl_Name89b.AutoSize = True
        Me.lbl_Name89b.Location = New System.Drawing.Point(317, 3134)
        Me.lbl_Name89b.Name = "lbl_Name89b"
        Me.lbl_Name89b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name89b.TabIndex = 1445
        Me.lbl_Name89b.Text = "Name 89b"
        '
        'flag_89b
        '
        Me.flag_89b.Location = New System.Drawing.Point(279, 3127)
        Me.flag_89b.Name = "flag_89b"
        Me.flag_89b.Size = New System.Drawing.Size(32, 20)
        Me.flag_89b.TabIndex = 1444
        Me.flag_89b.TabStop = False
        '
        'lbl_Name89a
        '
        Me.lbl_Name89a.AutoSize = True
        Me.lbl_Name89a.Location = New System.Drawing.Point(317, 3111)
        Me.lbl_Name89a.Name = "lbl_Name89a"
        Me.lbl_Name89a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name89a.TabIndex = 1443
        Me.lbl_Name89a.Text = "Name 89a"
        '
        'flag_89a
        '
        Me.flag_89a.Location = New System.Drawing.Point(279, 3104)
        Me.flag_89a.Name = "flag_89a"
        Me.flag_89a.Size = New System.Drawing.Size(32, 20)
        Me.flag_89a.TabIndex = 1442
        Me.flag_89a.TabStop = False
        '
        'lbl_Name52b
        '
        Me.lbl_Name52b.AutoSize = True
        Me.lbl_Name52b.Location = New System.Drawing.Point(69, 3295)
        Me.lbl_Name52b.Name = "lbl_Name52b"
        Me.lbl_Name52b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name52b.TabIndex = 1441
        Me.lbl_Name52b.Text = "Name 52b"
        '
        'flag_52b
        '
        Me.flag_52b.Location = New System.Drawing.Point(31, 3288)
        Me.flag_52b.Name = "flag_52b"
        Me.flag_52b.Size = New System.Drawing.Size(32, 20)
        Me.flag_52b.TabIndex = 1440
        Me.flag_52b.TabStop = False
        '
        'lbl_Name52a
        '
        Me.lbl_Name52a.AutoSize = True
        Me.lbl_Name52a.Location = New System.Drawing.Point(69, 3272)
        Me.lbl_Name52a.Name = "lbl_Name52a"
        Me.lbl_Name52a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name52a.TabIndex = 1439
        Me.lbl_Name52a.Text = "Name 52a"
        '
        'flag_52a
        '
        Me.flag_52a.Location = New System.Drawing.Point(31, 3265)
        Me.flag_52a.Name = "flag_52a"
        Me.flag_52a.Size = New System.Drawing.Size(32, 20)
        Me.flag_52a.TabIndex = 1438
        Me.flag_52a.TabStop = False
        '
        'lbl_No52
        '
        Me.lbl_No52.AutoSize = True
        Me.lbl_No52.Location = New System.Drawing.Point(12, 3279)
        Me.lbl_No52.Name = "lbl_No52"
        Me.lbl_No52.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No52.TabIndex = 1437
        Me.lbl_No52.Text = "52"
        '
        'ln52
        '
        Me.ln52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln52.Location = New System.Drawing.Point(12, 3312)
        Me.ln52.Name = "ln52"
        Me.ln52.Size = New System.Drawing.Size(250, 1)
        Me.ln52.TabIndex = 1436
        '
        'lbl_Name51b
        '
        Me.lbl_Name51b.AutoSize = True
        Me.lbl_Name51b.Location = New System.Drawing.Point(69, 3231)
        Me.lbl_Name51b.Name = "lbl_Name51b"
        Me.lbl_Name51b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name51b.TabIndex = 1435
        Me.lbl_Name51b.Text = "Name 51b"
        '
        'flag_51b
        '
        Me.flag_51b.Location = New System.Drawing.Point(31, 3224)
        Me.flag_51b.Name = "flag_51b"
        Me.flag_51b.Size = New System.Drawing.Size(32, 20)
        Me.flag_51b.TabIndex = 1434
        Me.flag_51b.TabStop = False
        '
        'ln90
        '
        Me.ln90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln90.Location = New System.Drawing.Point(263, 3281)
        Me.ln90.Name = "ln90"
        Me.ln90.Size = New System.Drawing.Size(250, 1)
        Me.ln90.TabIndex = 1433
        '
        'h26
        '
        Me.h26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h26.Location = New System.Drawing.Point(262, 3248)
        Me.h26.Name = "h26"
        Me.h26.Size = New System.Drawing.Size(1, 65)
        Me.h26.TabIndex = 1432
        '
        'lbl_Name51a
        '
        Me.lbl_Name51a.AutoSize = True
        Me.lbl_Name51a.Location = New System.Drawing.Point(69, 3208)
        Me.lbl_Name51a.Name = "lbl_Name51a"
        Me.lbl_Name51a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name51a.TabIndex = 1431
        Me.lbl_Name51a.Text = "Name 51a"
        '
        'flag_51a
        '
        Me.flag_51a.Location = New System.Drawing.Point(31, 3201)
        Me.flag_51a.Name = "flag_51a"
        Me.flag_51a.Size = New System.Drawing.Size(32, 20)
        Me.flag_51a.TabIndex = 1430
        Me.flag_51a.TabStop = False
        '
        'lbl_No51
        '
        Me.lbl_No51.AutoSize = True
        Me.lbl_No51.Location = New System.Drawing.Point(12, 3215)
        Me.lbl_No51.Name = "lbl_No51"
        Me.lbl_No51.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No51.TabIndex = 1429
        Me.lbl_No51.Text = "51"
        '
        'ln51
        '
        Me.ln51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln51.Location = New System.Drawing.Point(12, 3248)
        Me.ln51.Name = "ln51"
        Me.ln51.Size = New System.Drawing.Size(250, 1)
        Me.ln51.TabIndex = 1428
        '
        'lbl_Name50b
        '
        Me.lbl_Name50b.AutoSize = True
        Me.lbl_Name50b.Location = New System.Drawing.Point(69, 3168)
        Me.lbl_Name50b.Name = "lbl_Name50b"
        Me.lbl_Name50b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name50b.TabIndex = 1427
        Me.lbl_Name50b.Text = "Name 50b"
        '
        'flag_50b
        '
        Me.flag_50b.Location = New System.Drawing.Point(31, 3161)
        Me.flag_50b.Name = "flag_50b"
        Me.flag_50b.Size = New System.Drawing.Size(32, 20)
        Me.flag_50b.TabIndex = 1426
        Me.flag_50b.TabStop = False
        '
        'lbl_Name50a
        '
        Me.lbl_Name50a.AutoSize = True
        Me.lbl_Name50a.Location = New System.Drawing.Point(69, 3145)
        Me.lbl_Name50a.Name = "lbl_Name50a"
        Me.lbl_Name50a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name50a.TabIndex = 1425
        Me.lbl_Name50a.Text = "Name 50a"
        '
        'flag_50a
        '
        Me.flag_50a.Location = New System.Drawing.Point(31, 3138)
        Me.flag_50a.Name = "flag_50a"
        Me.flag_50a.Size = New System.Drawing.Size(32, 20)
        Me.flag_50a.TabIndex = 1424
        Me.flag_50a.TabStop = False
        '
        'lbl_No50
        '
        Me.lbl_No50.AutoSize = True
        Me.lbl_No50.Location = New System.Drawing.Point(12, 3152)
        Me.lbl_No50.Name = "lbl_No50"
        Me.lbl_No50.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No50.TabIndex = 1423
        Me.lbl_No50.Text = "50"
        '
        'ln50
        '
        Me.ln50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln50.Location = New System.Drawing.Point(12, 3185)
        Me.ln50.Name = "ln50"
        Me.ln50.Size = New System.Drawing.Size(250, 1)
        Me.ln50.TabIndex = 1422
        '
        'lbl_Name49b
        '
        Me.lbl_Name49b.AutoSize = True
        Me.lbl_Name49b.Location = New System.Drawing.Point(69, 3104)
        Me.lbl_Name49b.Name = "lbl_Name49b"
        Me.lbl_Name49b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name49b.TabIndex = 1421
        Me.lbl_Name49b.Text = "Name 49b"
        '
        'flag_49b
        '
        Me.flag_49b.Location = New System.Drawing.Point(31, 3097)
        Me.flag_49b.Name = "flag_49b"
        Me.flag_49b.Size = New System.Drawing.Size(32, 20)
        Me.flag_49b.TabIndex = 1420
        Me.flag_49b.TabStop = False
        '
        'ln89
        '
        Me.ln89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln89.Location = New System.Drawing.Point(263, 3154)
        Me.ln89.Name = "ln89"
        Me.ln89.Size = New System.Drawing.Size(250, 1)
        Me.ln89.TabIndex = 1419
        '
        'h25
        '
        Me.h25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h25.Location = New System.Drawing.Point(262, 3121)
        Me.h25.Name = "h25"
        Me.h25.Size = New System.Drawing.Size(1, 65)
        Me.h25.TabIndex = 1418
        '
        'lbl_Name49a
        '
        Me.lbl_Name49a.AutoSize = True
        Me.lbl_Name49a.Location = New System.Drawing.Point(69, 3081)
        Me.lbl_Name49a.Name = "lbl_Name49a"
        Me.lbl_Name49a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name49a.TabIndex = 1417
        Me.lbl_Name49a.Text = "Name 49a"
        '
        'flag_49a
        '
        Me.flag_49a.Location = New System.Drawing.Point(31, 3074)
        Me.flag_49a.Name = "flag_49a"
        Me.flag_49a.Size = New System.Drawing.Size(32, 20)
        Me.flag_49a.TabIndex = 1416
        Me.flag_49a.TabStop = False
        '
        'lbl_No49
        '
        Me.lbl_No49.AutoSize = True
        Me.lbl_No49.Location = New System.Drawing.Point(12, 3088)
        Me.lbl_No49.Name = "lbl_No49"
        Me.lbl_No49.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No49.TabIndex = 1415
        Me.lbl_No49.Text = "49"
        '
        'ln49
        '
        Me.ln49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln49.Location = New System.Drawing.Point(12, 3121)
        Me.ln49.Name = "ln49"
        Me.ln49.Size = New System.Drawing.Size(250, 1)
        Me.ln49.TabIndex = 1414
        '
        'h44
        '
        Me.h44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h44.Location = New System.Drawing.Point(512, 2901)
        Me.h44.Name = "h44"
        Me.h44.Size = New System.Drawing.Size(1, 127)
        Me.h44.TabIndex = 1374
        '
        'sc88
        '
        Me.sc88.AutoSize = True
        Me.sc88.Location = New System.Drawing.Point(279, 3035)
        Me.sc88.Name = "sc88"
        Me.sc88.Size = New System.Drawing.Size(94, 13)
        Me.sc88.TabIndex = 1373
        Me.sc88.Text = "21-11 11-21 21-19"
        '
        'lbl_Name88b
        '
        Me.lbl_Name88b.AutoSize = True
        Me.lbl_Name88b.Location = New System.Drawing.Point(317, 3008)
        Me.lbl_Name88b.Name = "lbl_Name88b"
        Me.lbl_Name88b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name88b.TabIndex = 1372
        Me.lbl_Name88b.Text = "Name 88b"
        '
        'flag_88b
        '
        Me.flag_88b.Location = New System.Drawing.Point(279, 3001)
        Me.flag_88b.Name = "flag_88b"
        Me.flag_88b.Size = New System.Drawing.Size(32, 20)
        Me.flag_88b.TabIndex = 1371
        Me.flag_88b.TabStop = False
        '
        'lbl_Name88a
        '
        Me.lbl_Name88a.AutoSize = True
        Me.lbl_Name88a.Location = New System.Drawing.Point(317, 2985)
        Me.lbl_Name88a.Name = "lbl_Name88a"
        Me.lbl_Name88a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name88a.TabIndex = 1370
        Me.lbl_Name88a.Text = "Name 88a"
        '
        'flag_88a
        '
        Me.flag_88a.Location = New System.Drawing.Point(279, 2978)
        Me.flag_88a.Name = "flag_88a"
        Me.flag_88a.Size = New System.Drawing.Size(32, 20)
        Me.flag_88a.TabIndex = 1369
        Me.flag_88a.TabStop = False
        '
        'sc87
        '
        Me.sc87.AutoSize = True
        Me.sc87.Location = New System.Drawing.Point(276, 2908)
        Me.sc87.Name = "sc87"
        Me.sc87.Size = New System.Drawing.Size(94, 13)
        Me.sc87.TabIndex = 1368
        Me.sc87.Text = "21-11 11-21 21-19"
        '
        'lbl_Name87b
        '
        Me.lbl_Name87b.AutoSize = True
        Me.lbl_Name87b.Location = New System.Drawing.Point(317, 2881)
        Me.lbl_Name87b.Name = "lbl_Name87b"
        Me.lbl_Name87b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name87b.TabIndex = 1367
        Me.lbl_Name87b.Text = "Name 87b"
        '
        'flag_87b
        '
        Me.flag_87b.Location = New System.Drawing.Point(279, 2874)
        Me.flag_87b.Name = "flag_87b"
        Me.flag_87b.Size = New System.Drawing.Size(32, 20)
        Me.flag_87b.TabIndex = 1366
        Me.flag_87b.TabStop = False
        '
        'lbl_Name87a
        '
        Me.lbl_Name87a.AutoSize = True
        Me.lbl_Name87a.Location = New System.Drawing.Point(317, 2858)
        Me.lbl_Name87a.Name = "lbl_Name87a"
        Me.lbl_Name87a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name87a.TabIndex = 1365
        Me.lbl_Name87a.Text = "Name 87a"
        '
        'flag_87a
        '
        Me.flag_87a.Location = New System.Drawing.Point(279, 2851)
        Me.flag_87a.Name = "flag_87a"
        Me.flag_87a.Size = New System.Drawing.Size(32, 20)
        Me.flag_87a.TabIndex = 1364
        Me.flag_87a.TabStop = False
        '
        'lbl_Name48b
        '
        Me.lbl_Name48b.AutoSize = True
        Me.lbl_Name48b.Location = New System.Drawing.Point(69, 3042)
        Me.lbl_Name48b.Name = "lbl_Name48b"
        Me.lbl_Name48b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name48b.TabIndex = 1363
        Me.lbl_Name48b.Text = "Name 48b"
        '
        'flag_48b
        '
        Me.flag_48b.Location = New System.Drawing.Point(31, 3035)
        Me.flag_48b.Name = "flag_48b"
        Me.flag_48b.Size = New System.Drawing.Size(32, 20)
        Me.flag_48b.TabIndex = 1362
        Me.flag_48b.TabStop = False
        '
        'lbl_Name48a
        '
        Me.lbl_Name48a.AutoSize = True
        Me.lbl_Name48a.Location = New System.Drawing.Point(69, 3019)
        Me.lbl_Name48a.Name = "lbl_Name48a"
        Me.lbl_Name48a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name48a.TabIndex = 1361
        Me.lbl_Name48a.Text = "Name 48a"
        '
        'flag_48a
        '
        Me.flag_48a.Location = New System.Drawing.Point(31, 3012)
        Me.flag_48a.Name = "flag_48a"
        Me.flag_48a.Size = New System.Drawing.Size(32, 20)
        Me.flag_48a.TabIndex = 1360
        Me.flag_48a.TabStop = False
        '
        'lbl_No48
        '
        Me.lbl_No48.AutoSize = True
        Me.lbl_No48.Location = New System.Drawing.Point(12, 3026)
        Me.lbl_No48.Name = "lbl_No48"
        Me.lbl_No48.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No48.TabIndex = 1359
        Me.lbl_No48.Text = "48"
        '
        'ln48
        '
        Me.ln48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln48.Location = New System.Drawing.Point(12, 3059)
        Me.ln48.Name = "ln48"
        Me.ln48.Size = New System.Drawing.Size(250, 1)
        Me.ln48.TabIndex = 1358
        '
        'lbl_Name47b
        '
        Me.lbl_Name47b.AutoSize = True
        Me.lbl_Name47b.Location = New System.Drawing.Point(69, 2978)
        Me.lbl_Name47b.Name = "lbl_Name47b"
        Me.lbl_Name47b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name47b.TabIndex = 1357
        Me.lbl_Name47b.Text = "Name 47b"
        '
        'flag_47b
        '
        Me.flag_47b.Location = New System.Drawing.Point(31, 2971)
        Me.flag_47b.Name = "flag_47b"
        Me.flag_47b.Size = New System.Drawing.Size(32, 20)
        Me.flag_47b.TabIndex = 1356
        Me.flag_47b.TabStop = False
        '
        'ln88
        '
        Me.ln88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln88.Location = New System.Drawing.Point(263, 3028)
        Me.ln88.Name = "ln88"
        Me.ln88.Size = New System.Drawing.Size(250, 1)
        Me.ln88.TabIndex = 1355
        '
        'h24
        '
        Me.h24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h24.Location = New System.Drawing.Point(262, 2995)
        Me.h24.Name = "h24"
        Me.h24.Size = New System.Drawing.Size(1, 65)
        Me.h24.TabIndex = 1354
        '
        'lbl_Name47a
        '
        Me.lbl_Name47a.AutoSize = True
        Me.lbl_Name47a.Location = New System.Drawing.Point(69, 2955)
        Me.lbl_Name47a.Name = "lbl_Name47a"
        Me.lbl_Name47a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name47a.TabIndex = 1353
        Me.lbl_Name47a.Text = "Name 47a"
        '
        'flag_47a
        '
        Me.flag_47a.Location = New System.Drawing.Point(31, 2948)
        Me.flag_47a.Name = "flag_47a"
        Me.flag_47a.Size = New System.Drawing.Size(32, 20)
        Me.flag_47a.TabIndex = 1352
        Me.flag_47a.TabStop = False
        '
        'lbl_No47
        '
        Me.lbl_No47.AutoSize = True
        Me.lbl_No47.Location = New System.Drawing.Point(12, 2962)
        Me.lbl_No47.Name = "lbl_No47"
        Me.lbl_No47.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No47.TabIndex = 1351
        Me.lbl_No47.Text = "47"
        '
        'ln47
        '
        Me.ln47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln47.Location = New System.Drawing.Point(12, 2995)
        Me.ln47.Name = "ln47"
        Me.ln47.Size = New System.Drawing.Size(250, 1)
        Me.ln47.TabIndex = 1350
        '
        'lbl_Name46b
        '
        Me.lbl_Name46b.AutoSize = True
        Me.lbl_Name46b.Location = New System.Drawing.Point(69, 2915)
        Me.lbl_Name46b.Name = "lbl_Name46b"
        Me.lbl_Name46b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name46b.TabIndex = 1349
        Me.lbl_Name46b.Text = "Name 46b"
        '
        'flag_46b
        '
        Me.flag_46b.Location = New System.Drawing.Point(31, 2908)
        Me.flag_46b.Name = "flag_46b"
        Me.flag_46b.Size = New System.Drawing.Size(32, 20)
        Me.flag_46b.TabIndex = 1348
        Me.flag_46b.TabStop = False
        '
        'lbl_Name46a
        '
        Me.lbl_Name46a.AutoSize = True
        Me.lbl_Name46a.Location = New System.Drawing.Point(69, 2892)
        Me.lbl_Name46a.Name = "lbl_Name46a"
        Me.lbl_Name46a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name46a.TabIndex = 1347
        Me.lbl_Name46a.Text = "Name 46a"
        '
        'flag_46a
        '
        Me.flag_46a.Location = New System.Drawing.Point(31, 2885)
        Me.flag_46a.Name = "flag_46a"
        Me.flag_46a.Size = New System.Drawing.Size(32, 20)
        Me.flag_46a.TabIndex = 1346
        Me.flag_46a.TabStop = False
        '
        'lbl_No46
        '
        Me.lbl_No46.AutoSize = True
        Me.lbl_No46.Location = New System.Drawing.Point(12, 2899)
        Me.lbl_No46.Name = "lbl_No46"
        Me.lbl_No46.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No46.TabIndex = 1345
        Me.lbl_No46.Text = "46"
        '
        'ln46
        '
        Me.ln46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln46.Location = New System.Drawing.Point(12, 2932)
        Me.ln46.Name = "ln46"
        Me.ln46.Size = New System.Drawing.Size(250, 1)
        Me.ln46.TabIndex = 1344
        '
        'lbl_Name45b
        '
        Me.lbl_Name45b.AutoSize = True
        Me.lbl_Name45b.Location = New System.Drawing.Point(69, 2851)
        Me.lbl_Name45b.Name = "lbl_Name45b"
        Me.lbl_Name45b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name45b.TabIndex = 1343
        Me.lbl_Name45b.Text = "Name 45b"
        '
        'flag_45b
        '
        Me.flag_45b.Location = New System.Drawing.Point(31, 2844)
        Me.flag_45b.Name = "flag_45b"
        Me.flag_45b.Size = New System.Drawing.Size(32, 20)
        Me.flag_45b.TabIndex = 1342
        Me.flag_45b.TabStop = False
        '
        'ln87
        '
        Me.ln87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln87.Location = New System.Drawing.Point(263, 2901)
        Me.ln87.Name = "ln87"
        Me.ln87.Size = New System.Drawing.Size(250, 1)
        Me.ln87.TabIndex = 1341
        '
        'h23
        '
        Me.h23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h23.Location = New System.Drawing.Point(262, 2868)
        Me.h23.Name = "h23"
        Me.h23.Size = New System.Drawing.Size(1, 65)
        Me.h23.TabIndex = 1340
        '
        'lbl_Name45a
        '
        Me.lbl_Name45a.AutoSize = True
        Me.lbl_Name45a.Location = New System.Drawing.Point(69, 2828)
        Me.lbl_Name45a.Name = "lbl_Name45a"
        Me.lbl_Name45a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name45a.TabIndex = 1339
        Me.lbl_Name45a.Text = "Name 45a"
        '
        'flag_45a
        '
        Me.flag_45a.Location = New System.Drawing.Point(31, 2821)
        Me.flag_45a.Name = "flag_45a"
        Me.flag_45a.Size = New System.Drawing.Size(32, 20)
        Me.flag_45a.TabIndex = 1338
        Me.flag_45a.TabStop = False
        '
        'lbl_No45
        '
        Me.lbl_No45.AutoSize = True
        Me.lbl_No45.Location = New System.Drawing.Point(12, 2835)
        Me.lbl_No45.Name = "lbl_No45"
        Me.lbl_No45.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No45.TabIndex = 1337
        Me.lbl_No45.Text = "45"
        '
        'ln45
        '
        Me.ln45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln45.Location = New System.Drawing.Point(12, 2868)
        Me.ln45.Name = "ln45"
        Me.ln45.Size = New System.Drawing.Size(250, 1)
        Me.ln45.TabIndex = 1336
        '
        'h43
        '
        Me.h43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h43.Location = New System.Drawing.Point(512, 2648)
        Me.h43.Name = "h43"
        Me.h43.Size = New System.Drawing.Size(1, 127)
        Me.h43.TabIndex = 1335
        '
        'sc86
        '
        Me.sc86.AutoSize = True
        Me.sc86.Location = New System.Drawing.Point(279, 2782)
        Me.sc86.Name = "sc86"
        Me.sc86.Size = New System.Drawing.Size(94, 13)
        Me.sc86.TabIndex = 1334
        Me.sc86.Text = "21-11 11-21 21-19"
        '
        'lbl_Name86b
        '
        Me.lbl_Name86b.AutoSize = True
        Me.lbl_Name86b.Location = New System.Drawing.Point(317, 2755)
        Me.lbl_Name86b.Name = "lbl_Name86b"
        Me.lbl_Name86b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name86b.TabIndex = 1333
        Me.lbl_Name86b.Text = "Name 86b"
        '
        'flag_86b
        '
        Me.flag_86b.Location = New System.Drawing.Point(279, 2748)
        Me.flag_86b.Name = "flag_86b"
        Me.flag_86b.Size = New System.Drawing.Size(32, 20)
        Me.flag_86b.TabIndex = 1332
        Me.flag_86b.TabStop = False
        '
        'lbl_Name86a
        '
        Me.lbl_Name86a.AutoSize = True
        Me.lbl_Name86a.Location = New System.Drawing.Point(317, 2732)
        Me.lbl_Name86a.Name = "lbl_Name86a"
        Me.lbl_Name86a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name86a.TabIndex = 1331
        Me.lbl_Name86a.Text = "Name 86a"
        '
        'flag_86a
        '
        Me.flag_86a.Location = New System.Drawing.Point(279, 2725)
        Me.flag_86a.Name = "flag_86a"
        Me.flag_86a.Size = New System.Drawing.Size(32, 20)
        Me.flag_86a.TabIndex = 1330
        Me.flag_86a.TabStop = False
        '
        'sc85
        '
        Me.sc85.AutoSize = True
        Me.sc85.Location = New System.Drawing.Point(276, 2655)
        Me.sc85.Name = "sc85"
        Me.sc85.Size = New System.Drawing.Size(94, 13)
        Me.sc85.TabIndex = 1329
        Me.sc85.Text = "21-11 11-21 21-19"
        '
        'lbl_Name85b
        '
        Me.lbl_Name85b.AutoSize = True
        Me.lbl_Name85b.Location = New System.Drawing.Point(317, 2628)
        Me.lbl_Name85b.Name = "lbl_Name85b"
        Me.lbl_Name85b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name85b.TabIndex = 1328
        Me.lbl_Name85b.Text = "Name 85b"
        '
        'flag_85b
        '
        Me.flag_85b.Location = New System.Drawing.Point(279, 2621)
        Me.flag_85b.Name = "flag_85b"
        Me.flag_85b.Size = New System.Drawing.Size(32, 20)
        Me.flag_85b.TabIndex = 1327
        Me.flag_85b.TabStop = False
        '
        'lbl_Name85a
        '
        Me.lbl_Name85a.AutoSize = True
        Me.lbl_Name85a.Location = New System.Drawing.Point(317, 2605)
        Me.lbl_Name85a.Name = "lbl_Name85a"
        Me.lbl_Name85a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name85a.TabIndex = 1326
        Me.lbl_Name85a.Text = "Name 85a"
        '
        'flag_85a
        '
        Me.flag_85a.Location = New System.Drawing.Point(279, 2598)
        Me.flag_85a.Name = "flag_85a"
        Me.flag_85a.Size = New System.Drawing.Size(32, 20)
        Me.flag_85a.TabIndex = 1325
        Me.flag_85a.TabStop = False
        '
        'lbl_Name44b
        '
        Me.lbl_Name44b.AutoSize = True
        Me.lbl_Name44b.Location = New System.Drawing.Point(69, 2789)
        Me.lbl_Name44b.Name = "lbl_Name44b"
        Me.lbl_Name44b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name44b.TabIndex = 1324
        Me.lbl_Name44b.Text = "Name 44b"
        '
        'flag_44b
        '
        Me.flag_44b.Location = New System.Drawing.Point(31, 2782)
        Me.flag_44b.Name = "flag_44b"
        Me.flag_44b.Size = New System.Drawing.Size(32, 20)
        Me.flag_44b.TabIndex = 1323
        Me.flag_44b.TabStop = False
        '
        'lbl_Name44a
        '
        Me.lbl_Name44a.AutoSize = True
        Me.lbl_Name44a.Location = New System.Drawing.Point(69, 2766)
        Me.lbl_Name44a.Name = "lbl_Name44a"
        Me.lbl_Name44a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name44a.TabIndex = 1322
        Me.lbl_Name44a.Text = "Name 44a"
        '
        'flag_44a
        '
        Me.flag_44a.Location = New System.Drawing.Point(31, 2759)
        Me.flag_44a.Name = "flag_44a"
        Me.flag_44a.Size = New System.Drawing.Size(32, 20)
        Me.flag_44a.TabIndex = 1321
        Me.flag_44a.TabStop = False
        '
        'lbl_No44
        '
        Me.lbl_No44.AutoSize = True
        Me.lbl_No44.Location = New System.Drawing.Point(12, 2773)
        Me.lbl_No44.Name = "lbl_No44"
        Me.lbl_No44.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No44.TabIndex = 1320
        Me.lbl_No44.Text = "44"
        '
        'ln44
        '
        Me.ln44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln44.Location = New System.Drawing.Point(12, 2806)
        Me.ln44.Name = "ln44"
        Me.ln44.Size = New System.Drawing.Size(250, 1)
        Me.ln44.TabIndex = 1319
        '
        'lbl_Name43b
        '
        Me.lbl_Name43b.AutoSize = True
        Me.lbl_Name43b.Location = New System.Drawing.Point(69, 2725)
        Me.lbl_Name43b.Name = "lbl_Name43b"
        Me.lbl_Name43b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name43b.TabIndex = 1318
        Me.lbl_Name43b.Text = "Name 43b"
        '
        'flag_43b
        '
        Me.flag_43b.Location = New System.Drawing.Point(31, 2718)
        Me.flag_43b.Name = "flag_43b"
        Me.flag_43b.Size = New System.Drawing.Size(32, 20)
        Me.flag_43b.TabIndex = 1317
        Me.flag_43b.TabStop = False
        '
        'ln86
        '
        Me.ln86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln86.Location = New System.Drawing.Point(263, 2775)
        Me.ln86.Name = "ln86"
        Me.ln86.Size = New System.Drawing.Size(250, 1)
        Me.ln86.TabIndex = 1316
        '
        'h22
        '
        Me.h22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h22.Location = New System.Drawing.Point(262, 2742)
        Me.h22.Name = "h22"
        Me.h22.Size = New System.Drawing.Size(1, 65)
        Me.h22.TabIndex = 1315
        '
        'lbl_Name43a
        '
        Me.lbl_Name43a.AutoSize = True
        Me.lbl_Name43a.Location = New System.Drawing.Point(69, 2702)
        Me.lbl_Name43a.Name = "lbl_Name43a"
        Me.lbl_Name43a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name43a.TabIndex = 1314
        Me.lbl_Name43a.Text = "Name 43a"
        '
        'flag_43a
        '
        Me.flag_43a.Location = New System.Drawing.Point(31, 2695)
        Me.flag_43a.Name = "flag_43a"
        Me.flag_43a.Size = New System.Drawing.Size(32, 20)
        Me.flag_43a.TabIndex = 1313
        Me.flag_43a.TabStop = False
        '
        'lbl_No43
        '
        Me.lbl_No43.AutoSize = True
        Me.lbl_No43.Location = New System.Drawing.Point(12, 2709)
        Me.lbl_No43.Name = "lbl_No43"
        Me.lbl_No43.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No43.TabIndex = 1312
        Me.lbl_No43.Text = "43"
        '
        'ln43
        '
        Me.ln43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln43.Location = New System.Drawing.Point(12, 2742)
        Me.ln43.Name = "ln43"
        Me.ln43.Size = New System.Drawing.Size(250, 1)
        Me.ln43.TabIndex = 1311
        '
        'lbl_Name42b
        '
        Me.lbl_Name42b.AutoSize = True
        Me.lbl_Name42b.Location = New System.Drawing.Point(69, 2662)
        Me.lbl_Name42b.Name = "lbl_Name42b"
        Me.lbl_Name42b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name42b.TabIndex = 1310
        Me.lbl_Name42b.Text = "Name 42b"
        '
        'flag_42b
        '
        Me.flag_42b.Location = New System.Drawing.Point(31, 2655)
        Me.flag_42b.Name = "flag_42b"
        Me.flag_42b.Size = New System.Drawing.Size(32, 20)
        Me.flag_42b.TabIndex = 1309
        Me.flag_42b.TabStop = False
        '
        'lbl_Name42a
        '
        Me.lbl_Name42a.AutoSize = True
        Me.lbl_Name42a.Location = New System.Drawing.Point(69, 2639)
        Me.lbl_Name42a.Name = "lbl_Name42a"
        Me.lbl_Name42a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name42a.TabIndex = 1308
        Me.lbl_Name42a.Text = "Name 42a"
        '
        'flag_42a
        '
        Me.flag_42a.Location = New System.Drawing.Point(31, 2632)
        Me.flag_42a.Name = "flag_42a"
        Me.flag_42a.Size = New System.Drawing.Size(32, 20)
        Me.flag_42a.TabIndex = 1307
        Me.flag_42a.TabStop = False
        '
        'lbl_No42
        '
        Me.lbl_No42.AutoSize = True
        Me.lbl_No42.Location = New System.Drawing.Point(12, 2646)
        Me.lbl_No42.Name = "lbl_No42"
        Me.lbl_No42.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No42.TabIndex = 1306
        Me.lbl_No42.Text = "42"
        '
        'ln42
        '
        Me.ln42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln42.Location = New System.Drawing.Point(12, 2679)
        Me.ln42.Name = "ln42"
        Me.ln42.Size = New System.Drawing.Size(250, 1)
        Me.ln42.TabIndex = 1305
        '
        'lbl_Name41b
        '
        Me.lbl_Name41b.AutoSize = True
        Me.lbl_Name41b.Location = New System.Drawing.Point(69, 2598)
        Me.lbl_Name41b.Name = "lbl_Name41b"
        Me.lbl_Name41b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name41b.TabIndex = 1304
        Me.lbl_Name41b.Text = "Name 41b"
        '
        'flag_41b
        '
        Me.flag_41b.Location = New System.Drawing.Point(31, 2591)
        Me.flag_41b.Name = "flag_41b"
        Me.flag_41b.Size = New System.Drawing.Size(32, 20)
        Me.flag_41b.TabIndex = 1303
        Me.flag_41b.TabStop = False
        '
        'ln85
        '
        Me.ln85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln85.Location = New System.Drawing.Point(263, 2648)
        Me.ln85.Name = "ln85"
        Me.ln85.Size = New System.Drawing.Size(250, 1)
        Me.ln85.TabIndex = 1302
        '
        'h21
        '
        Me.h21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h21.Location = New System.Drawing.Point(262, 2615)
        Me.h21.Name = "h21"
        Me.h21.Size = New System.Drawing.Size(1, 65)
        Me.h21.TabIndex = 1301
        '
        'lbl_Name41a
        '
        Me.lbl_Name41a.AutoSize = True
        Me.lbl_Name41a.Location = New System.Drawing.Point(69, 2575)
        Me.lbl_Name41a.Name = "lbl_Name41a"
        Me.lbl_Name41a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name41a.TabIndex = 1300
        Me.lbl_Name41a.Text = "Name 41a"
        '
        'flag_41a
        '
        Me.flag_41a.Location = New System.Drawing.Point(31, 2568)
        Me.flag_41a.Name = "flag_41a"
        Me.flag_41a.Size = New System.Drawing.Size(32, 20)
        Me.flag_41a.TabIndex = 1299
        Me.flag_41a.TabStop = False
        '
        'lbl_No41
        '
        Me.lbl_No41.AutoSize = True
        Me.lbl_No41.Location = New System.Drawing.Point(12, 2582)
        Me.lbl_No41.Name = "lbl_No41"
        Me.lbl_No41.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No41.TabIndex = 1298
        Me.lbl_No41.Text = "41"
        '
        'ln41
        '
        Me.ln41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln41.Location = New System.Drawing.Point(12, 2615)
        Me.ln41.Name = "ln41"
        Me.ln41.Size = New System.Drawing.Size(250, 1)
        Me.ln41.TabIndex = 1297
        '
        'h42
        '
        Me.h42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h42.Location = New System.Drawing.Point(512, 2395)
        Me.h42.Name = "h42"
        Me.h42.Size = New System.Drawing.Size(1, 127)
        Me.h42.TabIndex = 1257
        '
        'sc84
        '
        Me.sc84.AutoSize = True
        Me.sc84.Location = New System.Drawing.Point(279, 2529)
        Me.sc84.Name = "sc84"
        Me.sc84.Size = New System.Drawing.Size(94, 13)
        Me.sc84.TabIndex = 1256
        Me.sc84.Text = "21-11 11-21 21-19"
        '
        'lbl_Name84b
        '
        Me.lbl_Name84b.AutoSize = True
        Me.lbl_Name84b.Location = New System.Drawing.Point(317, 2502)
        Me.lbl_Name84b.Name = "lbl_Name84b"
        Me.lbl_Name84b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name84b.TabIndex = 1255
        Me.lbl_Name84b.Text = "Name 84b"
        '
        'flag_84b
        '
        Me.flag_84b.Location = New System.Drawing.Point(279, 2495)
        Me.flag_84b.Name = "flag_84b"
        Me.flag_84b.Size = New System.Drawing.Size(32, 20)
        Me.flag_84b.TabIndex = 1254
        Me.flag_84b.TabStop = False
        '
        'lbl_Name84a
        '
        Me.lbl_Name84a.AutoSize = True
        Me.lbl_Name84a.Location = New System.Drawing.Point(317, 2479)
        Me.lbl_Name84a.Name = "lbl_Name84a"
        Me.lbl_Name84a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name84a.TabIndex = 1253
        Me.lbl_Name84a.Text = "Name 84a"
        '
        'flag_84a
        '
        Me.flag_84a.Location = New System.Drawing.Point(279, 2472)
        Me.flag_84a.Name = "flag_84a"
        Me.flag_84a.Size = New System.Drawing.Size(32, 20)
        Me.flag_84a.TabIndex = 1252
        Me.flag_84a.TabStop = False
        '
        'sc83
        '
        Me.sc83.AutoSize = True
        Me.sc83.Location = New System.Drawing.Point(276, 2402)
        Me.sc83.Name = "sc83"
        Me.sc83.Size = New System.Drawing.Size(94, 13)
        Me.sc83.TabIndex = 1251
        Me.sc83.Text = "21-11 11-21 21-19"
        '
        'lbl_Name83b
        '
        Me.lbl_Name83b.AutoSize = True
        Me.lbl_Name83b.Location = New System.Drawing.Point(317, 2375)
        Me.lbl_Name83b.Name = "lbl_Name83b"
        Me.lbl_Name83b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name83b.TabIndex = 1250
        Me.lbl_Name83b.Text = "Name 83b"
        '
        'flag_83b
        '
        Me.flag_83b.Location = New System.Drawing.Point(279, 2368)
        Me.flag_83b.Name = "flag_83b"
        Me.flag_83b.Size = New System.Drawing.Size(32, 20)
        Me.flag_83b.TabIndex = 1249
        Me.flag_83b.TabStop = False
        '
        'lbl_Name83a
        '
        Me.lbl_Name83a.AutoSize = True
        Me.lbl_Name83a.Location = New System.Drawing.Point(317, 2352)
        Me.lbl_Name83a.Name = "lbl_Name83a"
        Me.lbl_Name83a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name83a.TabIndex = 1248
        Me.lbl_Name83a.Text = "Name 83a"
        '
        'flag_83a
        '
        Me.flag_83a.Location = New System.Drawing.Point(279, 2345)
        Me.flag_83a.Name = "flag_83a"
        Me.flag_83a.Size = New System.Drawing.Size(32, 20)
        Me.flag_83a.TabIndex = 1247
        Me.flag_83a.TabStop = False
        '
        'lbl_Name40b
        '
        Me.lbl_Name40b.AutoSize = True
        Me.lbl_Name40b.Location = New System.Drawing.Point(69, 2536)
        Me.lbl_Name40b.Name = "lbl_Name40b"
        Me.lbl_Name40b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name40b.TabIndex = 1246
        Me.lbl_Name40b.Text = "Name 40b"
        '
        'flag_40b
        '
        Me.flag_40b.Location = New System.Drawing.Point(31, 2529)
        Me.flag_40b.Name = "flag_40b"
        Me.flag_40b.Size = New System.Drawing.Size(32, 20)
        Me.flag_40b.TabIndex = 1245
        Me.flag_40b.TabStop = False
        '
        'lbl_Name40a
        '
        Me.lbl_Name40a.AutoSize = True
        Me.lbl_Name40a.Location = New System.Drawing.Point(69, 2513)
        Me.lbl_Name40a.Name = "lbl_Name40a"
        Me.lbl_Name40a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name40a.TabIndex = 1244
        Me.lbl_Name40a.Text = "Name 40a"
        '
        'flag_40a
        '
        Me.flag_40a.Location = New System.Drawing.Point(31, 2506)
        Me.flag_40a.Name = "flag_40a"
        Me.flag_40a.Size = New System.Drawing.Size(32, 20)
        Me.flag_40a.TabIndex = 1243
        Me.flag_40a.TabStop = False
        '
        'lbl_No40
        '
        Me.lbl_No40.AutoSize = True
        Me.lbl_No40.Location = New System.Drawing.Point(12, 2520)
        Me.lbl_No40.Name = "lbl_No40"
        Me.lbl_No40.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No40.TabIndex = 1242
        Me.lbl_No40.Text = "40"
        '
        'ln40
        '
        Me.ln40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln40.Location = New System.Drawing.Point(12, 2553)
        Me.ln40.Name = "ln40"
        Me.ln40.Size = New System.Drawing.Size(250, 1)
        Me.ln40.TabIndex = 1241
        '
        'lbl_Name39b
        '
        Me.lbl_Name39b.AutoSize = True
        Me.lbl_Name39b.Location = New System.Drawing.Point(69, 2472)
        Me.lbl_Name39b.Name = "lbl_Name39b"
        Me.lbl_Name39b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name39b.TabIndex = 1240
        Me.lbl_Name39b.Text = "Name 39b"
        '
        'flag_39b
        '
        Me.flag_39b.Location = New System.Drawing.Point(31, 2465)
        Me.flag_39b.Name = "flag_39b"
        Me.flag_39b.Size = New System.Drawing.Size(32, 20)
        Me.flag_39b.TabIndex = 1239
        Me.flag_39b.TabStop = False
        '
        'ln84
        '
        Me.ln84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln84.Location = New System.Drawing.Point(263, 2522)
        Me.ln84.Name = "ln84"
        Me.ln84.Size = New System.Drawing.Size(250, 1)
        Me.ln84.TabIndex = 1238
        '
        'h20
        '
        Me.h20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h20.Location = New System.Drawing.Point(262, 2489)
        Me.h20.Name = "h20"
        Me.h20.Size = New System.Drawing.Size(1, 65)
        Me.h20.TabIndex = 1237
        '
        'lbl_Name39a
        '
        Me.lbl_Name39a.AutoSize = True
        Me.lbl_Name39a.Location = New System.Drawing.Point(69, 2449)
        Me.lbl_Name39a.Name = "lbl_Name39a"
        Me.lbl_Name39a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name39a.TabIndex = 1236
        Me.lbl_Name39a.Text = "Name 39a"
        '
        'flag_39a
        '
        Me.flag_39a.Location = New System.Drawing.Point(31, 2442)
        Me.flag_39a.Name = "flag_39a"
        Me.flag_39a.Size = New System.Drawing.Size(32, 20)
        Me.flag_39a.TabIndex = 1235
    End Sub

End Class
