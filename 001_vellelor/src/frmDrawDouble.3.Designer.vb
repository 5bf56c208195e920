Partial Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Panel_Draws.Controls.Add(Me.flag_5b)
        Me.Panel_Draws.Controls.Add(Me.ln67)
        Me.Panel_Draws.Controls.Add(Me.h3)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name5a)
        Me.Panel_Draws.Controls.Add(Me.flag_5a)
        Me.Panel_Draws.Controls.Add(Me.lbl_No5)
        Me.Panel_Draws.Controls.Add(Me.ln5)
        Me.Panel_Draws.Controls.Add(Me.sc66)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name66b)
        Me.Panel_Draws.Controls.Add(Me.flag_66b)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name66a)
        Me.Panel_Draws.Controls.Add(Me.flag_66a)
        Me.Panel_Draws.Controls.Add(Me.sc65)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name65b)
        Me.Panel_Draws.Controls.Add(Me.flag_65b)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name65a)
        Me.Panel_Draws.Controls.Add(Me.flag_65a)
        Me.Panel_Draws.Controls.Add(Me.h33)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name4b)
        Me.Panel_Draws.Controls.Add(Me.flag_4b)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name4a)
        Me.Panel_Draws.Controls.Add(Me.flag_4a)
        Me.Panel_Draws.Controls.Add(Me.lbl_No4)
        Me.Panel_Draws.Controls.Add(Me.ln4)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name3b)
        Me.Panel_Draws.Controls.Add(Me.flag_3b)
        Me.Panel_Draws.Controls.Add(Me.ln66)
        Me.Panel_Draws.Controls.Add(Me.h2)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name3a)
        Me.Panel_Draws.Controls.Add(Me.flag_3a)
        Me.Panel_Draws.Controls.Add(Me.lbl_No3)
        Me.Panel_Draws.Controls.Add(Me.ln3)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name2b)
        Me.Panel_Draws.Controls.Add(Me.flag_2b)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name2a)
        Me.Panel_Draws.Controls.Add(Me.flag_2a)
        Me.Panel_Draws.Controls.Add(Me.lbl_No2)
        Me.Panel_Draws.Controls.Add(Me.ln2)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name1b)
        Me.Panel_Draws.Controls.Add(Me.flag_1b)
        Me.Panel_Draws.Controls.Add(Me.ln65)
        Me.Panel_Draws.Controls.Add(Me.h1)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name1a)
        Me.Panel_Draws.Controls.Add(Me.flag_1a)
        Me.Panel_Draws.Controls.Add(Me.lbl_No1)
        Me.Panel_Draws.Controls.Add(Me.ln1)
        Me.Panel_Draws.Controls.Add(Me.lbl_Winners)
        Me.Panel_Draws.Controls.Add(Me.lbl_Finals)
        Me.Panel_Draws.Controls.Add(Me.lbl_Semi)
        Me.Panel_Draws.Controls.Add(Me.lbl_Quarter)
        Me.Panel_Draws.Controls.Add(Me.lbl_Round3)
        Me.Panel_Draws.Controls.Add(Me.lbl_Round2)
        Me.Panel_Draws.Controls.Add(Me.lbl_Round1)
        Me.Panel_Draws.Controls.Add(Me.ln0)
        Me.Panel_Draws.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Draws.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Draws.Name = "Panel_Draws"
        Me.Panel_Draws.Size = New System.Drawing.Size(792, 521)
        Me.Panel_Draws.TabIndex = 0
        '
        'sc127
        '
        Me.sc127.AutoSize = True
        Me.sc127.Location = New System.Drawing.Point(1525, 2085)
        Me.sc127.Name = "sc127"
        Me.sc127.Size = New System.Drawing.Size(94, 13)
        Me.sc127.TabIndex = 2005
        Me.sc127.Text = "21-11 11-21 21-19"
        '
        'lbl_Name127b
        '
        Me.lbl_Name127b.AutoSize = True
        Me.lbl_Name127b.Location = New System.Drawing.Point(1566, 2058)
        Me.lbl_Name127b.Name = "lbl_Name127b"
        Me.lbl_Name127b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name127b.TabIndex = 2004
        Me.lbl_Name127b.Text = "Name 127b"
        '
        'flag_127b
        '
        Me.flag_127b.Location = New System.Drawing.Point(1528, 2051)
        Me.flag_127b.Name = "flag_127b"
        Me.flag_127b.Size = New System.Drawing.Size(32, 20)
        Me.flag_127b.TabIndex = 2003
        Me.flag_127b.TabStop = False
        '
        'lbl_Name127a
        '
        Me.lbl_Name127a.AutoSize = True
        Me.lbl_Name127a.Location = New System.Drawing.Point(1566, 2035)
        Me.lbl_Name127a.Name = "lbl_Name127a"
        Me.lbl_Name127a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name127a.TabIndex = 2002
        Me.lbl_Name127a.Text = "Name 127a"
        '
        'flag_127a
        '
        Me.flag_127a.Location = New System.Drawing.Point(1528, 2028)
        Me.flag_127a.Name = "flag_127a"
        Me.flag_127a.Size = New System.Drawing.Size(32, 20)
        Me.flag_127a.TabIndex = 2001
        Me.flag_127a.TabStop = False
        '
        'ln127
        '
        Me.ln127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln127.Location = New System.Drawing.Point(1512, 2078)
        Me.ln127.Name = "ln127"
        Me.ln127.Size = New System.Drawing.Size(250, 1)
        Me.ln127.TabIndex = 2000
        '
        'sc126
        '
        Me.sc126.AutoSize = True
        Me.sc126.Location = New System.Drawing.Point(1276, 3104)
        Me.sc126.Name = "sc126"
        Me.sc126.Size = New System.Drawing.Size(94, 13)
        Me.sc126.TabIndex = 1999
        Me.sc126.Text = "21-11 11-21 21-19"
        '
        'lbl_Name126b
        '
        Me.lbl_Name126b.AutoSize = True
        Me.lbl_Name126b.Location = New System.Drawing.Point(1314, 3077)
        Me.lbl_Name126b.Name = "lbl_Name126b"
        Me.lbl_Name126b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name126b.TabIndex = 1998
        Me.lbl_Name126b.Text = "Name 126b"
        '
        'flag_126b
        '
        Me.flag_126b.Location = New System.Drawing.Point(1276, 3070)
        Me.flag_126b.Name = "flag_126b"
        Me.flag_126b.Size = New System.Drawing.Size(32, 20)
        Me.flag_126b.TabIndex = 1997
        Me.flag_126b.TabStop = False
        '
        'lbl_Name126a
        '
        Me.lbl_Name126a.AutoSize = True
        Me.lbl_Name126a.Location = New System.Drawing.Point(1314, 3054)
        Me.lbl_Name126a.Name = "lbl_Name126a"
        Me.lbl_Name126a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name126a.TabIndex = 1996
        Me.lbl_Name126a.Text = "Name 126a"
        '
        'flag_126a
        '
        Me.flag_126a.Location = New System.Drawing.Point(1276, 3047)
        Me.flag_126a.Name = "flag_126a"
        Me.flag_126a.Size = New System.Drawing.Size(32, 20)
        Me.flag_126a.TabIndex = 1995
        Me.flag_126a.TabStop = False
        '
        'sc125
        '
        Me.sc125.AutoSize = True
        Me.sc125.Location = New System.Drawing.Point(1275, 1083)
        Me.sc125.Name = "sc125"
        Me.sc125.Size = New System.Drawing.Size(94, 13)
        Me.sc125.TabIndex = 1994
        Me.sc125.Text = "21-11 11-21 21-19"
        '
        'lbl_Name125b
        '
        Me.lbl_Name125b.AutoSize = True
        Me.lbl_Name125b.Location = New System.Drawing.Point(1316, 1056)
        Me.lbl_Name125b.Name = "lbl_Name125b"
        Me.lbl_Name125b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name125b.TabIndex = 1993
        Me.lbl_Name125b.Text = "Name 125b"
        '
        'flag_125b
        '
        Me.flag_125b.Location = New System.Drawing.Point(1278, 1049)
        Me.flag_125b.Name = "flag_125b"
        Me.flag_125b.Size = New System.Drawing.Size(32, 20)
        Me.flag_125b.TabIndex = 1992
        Me.flag_125b.TabStop = False
        '
        'lbl_Name125a
        '
        Me.lbl_Name125a.AutoSize = True
        Me.lbl_Name125a.Location = New System.Drawing.Point(1316, 1033)
        Me.lbl_Name125a.Name = "lbl_Name125a"
        Me.lbl_Name125a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name125a.TabIndex = 1991
        Me.lbl_Name125a.Text = "Name 125a"
        '
        'flag_125a
        '
        Me.flag_125a.Location = New System.Drawing.Point(1278, 1026)
        Me.flag_125a.Name = "flag_125a"
        Me.flag_125a.Size = New System.Drawing.Size(32, 20)
        Me.flag_125a.TabIndex = 1990
        Me.flag_125a.TabStop = False
        '
        'h63
        '
        Me.h63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h63.Location = New System.Drawing.Point(1511, 1077)
        Me.h63.Name = "h63"
        Me.h63.Size = New System.Drawing.Size(1, 2021)
        Me.h63.TabIndex = 1989
        '
        'ln126
        '
        Me.ln126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln126.Location = New System.Drawing.Point(1260, 3097)
        Me.ln126.Name = "ln126"
        Me.ln126.Size = New System.Drawing.Size(250, 1)
        Me.ln126.TabIndex = 1988
        '
        'ln125
        '
        Me.ln125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln125.Location = New System.Drawing.Point(1262, 1076)
        Me.ln125.Name = "ln125"
        Me.ln125.Size = New System.Drawing.Size(250, 1)
        Me.ln125.TabIndex = 1987
        '
        'sc124
        '
        Me.sc124.AutoSize = True
        Me.sc124.Location = New System.Drawing.Point(1027, 3611)
        Me.sc124.Name = "sc124"
        Me.sc124.Size = New System.Drawing.Size(94, 13)
        Me.sc124.TabIndex = 1986
        Me.sc124.Text = "21-11 11-21 21-19"
        '
        'lbl_Name124b
        '
        Me.lbl_Name124b.AutoSize = True
        Me.lbl_Name124b.Location = New System.Drawing.Point(1065, 3584)
        Me.lbl_Name124b.Name = "lbl_Name124b"
        Me.lbl_Name124b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name124b.TabIndex = 1985
        Me.lbl_Name124b.Text = "Name 124b"
        '
        'flag_124b
        '
        Me.flag_124b.Location = New System.Drawing.Point(1027, 3577)
        Me.flag_124b.Name = "flag_124b"
        Me.flag_124b.Size = New System.Drawing.Size(32, 20)
        Me.flag_124b.TabIndex = 1984
        Me.flag_124b.TabStop = False
        '
        'lbl_Name124a
        '
        Me.lbl_Name124a.AutoSize = True
        Me.lbl_Name124a.Location = New System.Drawing.Point(1065, 3561)
        Me.lbl_Name124a.Name = "lbl_Name124a"
        Me.lbl_Name124a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name124a.TabIndex = 1983
        Me.lbl_Name124a.Text = "Name 124a"
        '
        'flag_124a
        '
        Me.flag_124a.Location = New System.Drawing.Point(1027, 3554)
        Me.flag_124a.Name = "flag_124a"
        Me.flag_124a.Size = New System.Drawing.Size(32, 20)
        Me.flag_124a.TabIndex = 1982
        Me.flag_124a.TabStop = False
        '
        'sc123
        '
        Me.sc123.AutoSize = True
        Me.sc123.Location = New System.Drawing.Point(1024, 2598)
        Me.sc123.Name = "sc123"
        Me.sc123.Size = New System.Drawing.Size(94, 13)
        Me.sc123.TabIndex = 1981
        Me.sc123.Text = "21-11 11-21 21-19"
        '
        'lbl_Name123b
        '
        Me.lbl_Name123b.AutoSize = True
        Me.lbl_Name123b.Location = New System.Drawing.Point(1065, 2571)
        Me.lbl_Name123b.Name = "lbl_Name123b"
        Me.lbl_Name123b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name123b.TabIndex = 1980
        Me.lbl_Name123b.Text = "Name 123b"
        '
        'flag_123b
        '
        Me.flag_123b.Location = New System.Drawing.Point(1027, 2564)
        Me.flag_123b.Name = "flag_123b"
        Me.flag_123b.Size = New System.Drawing.Size(32, 20)
        Me.flag_123b.TabIndex = 1979
        Me.flag_123b.TabStop = False
        '
        'lbl_Name123a
        '
        Me.lbl_Name123a.AutoSize = True
        Me.lbl_Name123a.Location = New System.Drawing.Point(1065, 2548)
        Me.lbl_Name123a.Name = "lbl_Name123a"
        Me.lbl_Name123a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name123a.TabIndex = 1978
        Me.lbl_Name123a.Text = "Name 123a"
        '
        'flag_123a
        '
        Me.flag_123a.Location = New System.Drawing.Point(1027, 2541)
        Me.flag_123a.Name = "flag_123a"
        Me.flag_123a.Size = New System.Drawing.Size(32, 20)
        Me.flag_123a.TabIndex = 1977
        Me.flag_123a.TabStop = False
        '
        'h62
        '
        Me.h62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h62.Location = New System.Drawing.Point(1260, 2592)
        Me.h62.Name = "h62"
        Me.h62.Size = New System.Drawing.Size(1, 1012)
        Me.h62.TabIndex = 1976
        '
        'ln124
        '
        Me.ln124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln124.Location = New System.Drawing.Point(1011, 3604)
        Me.ln124.Name = "ln124"
        Me.ln124.Size = New System.Drawing.Size(250, 1)
        Me.ln124.TabIndex = 1975
        '
        'ln123
        '
        Me.ln123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln123.Location = New System.Drawing.Point(1011, 2591)
        Me.ln123.Name = "ln123"
        Me.ln123.Size = New System.Drawing.Size(250, 1)
        Me.ln123.TabIndex = 1974
        '
        'sc122
        '
        Me.sc122.AutoSize = True
        Me.sc122.Location = New System.Drawing.Point(1028, 1585)
        Me.sc122.Name = "sc122"
        Me.sc122.Size = New System.Drawing.Size(94, 13)
        Me.sc122.TabIndex = 1973
        Me.sc122.Text = "21-11 11-21 21-19"
        '
        'lbl_Name122b
        '
        Me.lbl_Name122b.AutoSize = True
        Me.lbl_Name122b.Location = New System.Drawing.Point(1066, 1558)
        Me.lbl_Name122b.Name = "lbl_Name122b"
        Me.lbl_Name122b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name122b.TabIndex = 1972
        Me.lbl_Name122b.Text = "Name 122b"
        '
        'flag_122b
        '
        Me.flag_122b.Location = New System.Drawing.Point(1028, 1551)
        Me.flag_122b.Name = "flag_122b"
        Me.flag_122b.Size = New System.Drawing.Size(32, 20)
        Me.flag_122b.TabIndex = 1971
        Me.flag_122b.TabStop = False
        '
        'lbl_Name122a
        '
        Me.lbl_Name122a.AutoSize = True
        Me.lbl_Name122a.Location = New System.Drawing.Point(1066, 1535)
        Me.lbl_Name122a.Name = "lbl_Name122a"
        Me.lbl_Name122a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name122a.TabIndex = 1970
        Me.lbl_Name122a.Text = "Name 122a"
        '
        'flag_122a
        '
        Me.flag_122a.Location = New System.Drawing.Point(1028, 1528)
        Me.flag_122a.Name = "flag_122a"
        Me.flag_122a.Size = New System.Drawing.Size(32, 20)
        Me.flag_122a.TabIndex = 1969
        Me.flag_122a.TabStop = False
        '
        'sc121
        '
        Me.sc121.AutoSize = True
        Me.sc121.Location = New System.Drawing.Point(1025, 572)
        Me.sc121.Name = "sc121"
        Me.sc121.Size = New System.Drawing.Size(94, 13)
        Me.sc121.TabIndex = 1968
        Me.sc121.Text = "21-11 11-21 21-19"
        '
        'lbl_Name121b
        '
        Me.lbl_Name121b.AutoSize = True
        Me.lbl_Name121b.Location = New System.Drawing.Point(1066, 545)
        Me.lbl_Name121b.Name = "lbl_Name121b"
        Me.lbl_Name121b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name121b.TabIndex = 1967
        Me.lbl_Name121b.Text = "Name 121b"
        '
        'flag_121b
        '
        Me.flag_121b.Location = New System.Drawing.Point(1028, 538)
        Me.flag_121b.Name = "flag_121b"
        Me.flag_121b.Size = New System.Drawing.Size(32, 20)
        Me.flag_121b.TabIndex = 1966
        Me.flag_121b.TabStop = False
        '
        'lbl_Name121a
        '
        Me.lbl_Name121a.AutoSize = True
        Me.lbl_Name121a.Location = New System.Drawing.Point(1066, 522)
        Me.lbl_Name121a.Name = "lbl_Name121a"
        Me.lbl_Name121a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name121a.TabIndex = 1965
        Me.lbl_Name121a.Text = "Name 121a"
        '
        'flag_121a
        '
        Me.flag_121a.Location = New System.Drawing.Point(1028, 515)
        Me.flag_121a.Name = "flag_121a"
        Me.flag_121a.Size = New System.Drawing.Size(32, 20)
        Me.flag_121a.TabIndex = 1964
        Me.flag_121a.TabStop = False
        '
        'h61
        '
        Me.h61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h61.Location = New System.Drawing.Point(1261, 566)
        Me.h61.Name = "h61"
        Me.h61.Size = New System.Drawing.Size(1, 1012)
        Me.h61.TabIndex = 1963
        '
        'ln122
        '
        Me.ln122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln122.Location = New System.Drawing.Point(1012, 1578)
        Me.ln122.Name = "ln122"
        Me.ln122.Size = New System.Drawing.Size(250, 1)
        Me.ln122.TabIndex = 1962
        '
        'ln121
        '
        Me.ln121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln121.Location = New System.Drawing.Point(1012, 565)
        Me.ln121.Name = "ln121"
        Me.ln121.Size = New System.Drawing.Size(250, 1)
        Me.ln121.TabIndex = 1961
        '
        'sc120
        '
        Me.sc120.AutoSize = True
        Me.sc120.Location = New System.Drawing.Point(777, 3863)
        Me.sc120.Name = "sc120"
        Me.sc120.Size = New System.Drawing.Size(94, 13)
        Me.sc120.TabIndex = 1960
        Me.sc120.Text = "21-11 11-21 21-19"
        '
        'lbl_Name120b
        '
        Me.lbl_Name120b.AutoSize = True
        Me.lbl_Name120b.Location = New System.Drawing.Point(815, 3836)
        Me.lbl_Name120b.Name = "lbl_Name120b"
        Me.lbl_Name120b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name120b.TabIndex = 1959
        Me.lbl_Name120b.Text = "Name 120b"
        '
        'flag_120b
        '
        Me.flag_120b.Location = New System.Drawing.Point(777, 3829)
        Me.flag_120b.Name = "flag_120b"
        Me.flag_120b.Size = New System.Drawing.Size(32, 20)
        Me.flag_120b.TabIndex = 1958
        Me.flag_120b.TabStop = False
        '
        'lbl_Name120a
        '
        Me.lbl_Name120a.AutoSize = True
        Me.lbl_Name120a.Location = New System.Drawing.Point(815, 3813)
        Me.lbl_Name120a.Name = "lbl_Name120a"
        Me.lbl_Name120a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name120a.TabIndex = 1957
        Me.lbl_Name120a.Text = "Name 120a"
        '
        'flag_120a
        '
        Me.flag_120a.Location = New System.Drawing.Point(777, 3806)
        Me.flag_120a.Name = "flag_120a"
        Me.flag_120a.Size = New System.Drawing.Size(32, 20)
        Me.flag_120a.TabIndex = 1956
        Me.flag_120a.TabStop = False
        '
        'sc119
        '
        Me.sc119.AutoSize = True
        Me.sc119.Location = New System.Drawing.Point(775, 3355)
        Me.sc119.Name = "sc119"
        Me.sc119.Size = New System.Drawing.Size(94, 13)
        Me.sc119.TabIndex = 1955
        Me.sc119.Text = "21-11 11-21 21-19"
        '
        'lbl_Name119b
        '
        Me.lbl_Name119b.AutoSize = True
        Me.lbl_Name119b.Location = New System.Drawing.Point(816, 3328)
        Me.lbl_Name119b.Name = "lbl_Name119b"
        Me.lbl_Name119b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name119b.TabIndex = 1954
        Me.lbl_Name119b.Text = "Name 119b"
        '
        'flag_119b
        '
        Me.flag_119b.Location = New System.Drawing.Point(778, 3321)
        Me.flag_119b.Name = "flag_119b"
        Me.flag_119b.Size = New System.Drawing.Size(32, 20)
        Me.flag_119b.TabIndex = 1953
        Me.flag_119b.TabStop = False
        '
        'lbl_Name119a
        '
        Me.lbl_Name119a.AutoSize = True
        Me.lbl_Name119a.Location = New System.Drawing.Point(816, 3305)
        Me.lbl_Name119a.Name = "lbl_Name119a"
        Me.lbl_Name119a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name119a.TabIndex = 1952
        Me.lbl_Name119a.Text = "Name 119a"
        '
        'flag_119a
        '
        Me.flag_119a.Location = New System.Drawing.Point(778, 3298)
        Me.flag_119a.Name = "flag_119a"
        Me.flag_119a.Size = New System.Drawing.Size(32, 20)
        Me.flag_119a.TabIndex = 1951
        Me.flag_119a.TabStop = False
        '
        'h60
        '
        Me.h60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h60.Location = New System.Drawing.Point(1011, 3349)
        Me.h60.Name = "h60"
        Me.h60.Size = New System.Drawing.Size(1, 508)
        Me.h60.TabIndex = 1950
        '
        'ln120
        '
        Me.ln120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln120.Location = New System.Drawing.Point(761, 3856)
        Me.ln120.Name = "ln120"
        Me.ln120.Size = New System.Drawing.Size(250, 1)
        Me.ln120.TabIndex = 1949
        '
        'ln119
        '
        Me.ln119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln119.Location = New System.Drawing.Point(762, 3348)
        Me.ln119.Name = "ln119"
        Me.ln119.Size = New System.Drawing.Size(250, 1)
        Me.ln119.TabIndex = 1948
        '
        'sc118
        '
        Me.sc118.AutoSize = True
        Me.sc118.Location = New System.Drawing.Point(777, 2851)
        Me.sc118.Name = "sc118"
        Me.sc118.Size = New System.Drawing.Size(94, 13)
        Me.sc118.TabIndex = 1947
        Me.sc118.Text = "21-11 11-21 21-19"
        '
        'lbl_Name118b
        '
        Me.lbl_Name118b.AutoSize = True
        Me.lbl_Name118b.Location = New System.Drawing.Point(815, 2824)
        Me.lbl_Name118b.Name = "lbl_Name118b"
        Me.lbl_Name118b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name118b.TabIndex = 1946
        Me.lbl_Name118b.Text = "Name 118b"
        '
        'flag_118b
        '
        Me.flag_118b.Location = New System.Drawing.Point(777, 2817)
        Me.flag_118b.Name = "flag_118b"
        Me.flag_118b.Size = New System.Drawing.Size(32, 20)
        Me.flag_118b.TabIndex = 1945
        Me.flag_118b.TabStop = False
        '
        'lbl_Name118a
        '
        Me.lbl_Name118a.AutoSize = True
        Me.lbl_Name118a.Location = New System.Drawing.Point(815, 2801)
        Me.lbl_Name118a.Name = "lbl_Name118a"
        Me.lbl_Name118a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name118a.TabIndex = 1944
        Me.lbl_Name118a.Text = "Name 118a"
        '
        'flag_118a
        '
        Me.flag_118a.Location = New System.Drawing.Point(777, 2794)
        Me.flag_118a.Name = "flag_118a"
        Me.flag_118a.Size = New System.Drawing.Size(32, 20)
        Me.flag_118a.TabIndex = 1943
        Me.flag_118a.TabStop = False
        '
        'sc117
        '
        Me.sc117.AutoSize = True
        Me.sc117.Location = New System.Drawing.Point(775, 2343)
        Me.sc117.Name = "sc117"
        Me.sc117.Size = New System.Drawing.Size(94, 13)
        Me.sc117.TabIndex = 1942
        Me.sc117.Text = "21-11 11-21 21-19"
        '
        'lbl_Name117b
        '
        Me.lbl_Name117b.AutoSize = True
        Me.lbl_Name117b.Location = New System.Drawing.Point(816, 2316)
        Me.lbl_Name117b.Name = "lbl_Name117b"
        Me.lbl_Name117b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name117b.TabIndex = 1941
        Me.lbl_Name117b.Text = "Name 117b"
        '
        'flag_117b
        '
        Me.flag_117b.Location = New System.Drawing.Point(778, 2309)
        Me.flag_117b.Name = "flag_117b"
        Me.flag_117b.Size = New System.Drawing.Size(32, 20)
        Me.flag_117b.TabIndex = 1940
        Me.flag_117b.TabStop = False
        '
        'lbl_Name117a
        '
        Me.lbl_Name117a.AutoSize = True
        Me.lbl_Name117a.Location = New System.Drawing.Point(816, 2293)
        Me.lbl_Name117a.Name = "lbl_Name117a"
        Me.lbl_Name117a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name117a.TabIndex = 1939
        Me.lbl_Name117a.Text = "Name 117a"
        '
        'flag_117a
        '
        Me.flag_117a.Location = New System.Drawing.Point(778, 2286)
        Me.flag_117a.Name = "flag_117a"
        Me.flag_117a.Size = New System.Drawing.Size(32, 20)
        Me.flag_117a.TabIndex = 1938
        Me.flag_117a.TabStop = False
        '
        'h59
        '
        Me.h59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h59.Location = New System.Drawing.Point(1011, 2337)
        Me.h59.Name = "h59"
        Me.h59.Size = New System.Drawing.Size(1, 508)
        Me.h59.TabIndex = 1937
        '
        'ln118
        '
        Me.ln118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln118.Location = New System.Drawing.Point(761, 2844)
        Me.ln118.Name = "ln118"
        Me.ln118.Size = New System.Drawing.Size(250, 1)
        Me.ln118.TabIndex = 1936
        '
        'ln117
        '
        Me.ln117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln117.Location = New System.Drawing.Point(762, 2336)
        Me.ln117.Name = "ln117"
        Me.ln117.Size = New System.Drawing.Size(250, 1)
        Me.ln117.TabIndex = 1935
        '
        'sc116
        '
        Me.sc116.AutoSize = True
        Me.sc116.Location = New System.Drawing.Point(778, 1838)
        Me.sc116.Name = "sc116"
        Me.sc116.Size = New System.Drawing.Size(94, 13)
        Me.sc116.TabIndex = 1934
        Me.sc116.Text = "21-11 11-21 21-19"
        '
        'lbl_Name116b
        '
        Me.lbl_Name116b.AutoSize = True
        Me.lbl_Name116b.Location = New System.Drawing.Point(816, 1811)
        Me.lbl_Name116b.Name = "lbl_Name116b"
        Me.lbl_Name116b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name116b.TabIndex = 1933
        Me.lbl_Name116b.Text = "Name 116b"
        '
        'flag_116b
        '
        Me.flag_116b.Location = New System.Drawing.Point(778, 1804)
        Me.flag_116b.Name = "flag_116b"
        Me.flag_116b.Size = New System.Drawing.Size(32, 20)
        Me.flag_116b.TabIndex = 1932
        Me.flag_116b.TabStop = False
        '
        'lbl_Name116a
        '
        Me.lbl_Name116a.AutoSize = True
        Me.lbl_Name116a.Location = New System.Drawing.Point(816, 1788)
        Me.lbl_Name116a.Name = "lbl_Name116a"
        Me.lbl_Name116a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name116a.TabIndex = 1931
        Me.lbl_Name116a.Text = "Name 116a"
        '
        'flag_116a
        '
        Me.flag_116a.Location = New System.Drawing.Point(778, 1781)
        Me.flag_116a.Name = "flag_116a"
        Me.flag_116a.Size = New System.Drawing.Size(32, 20)
        Me.flag_116a.TabIndex = 1930
        Me.flag_116a.TabStop = False
        '
        'sc115
        '
        Me.sc115.AutoSize = True
        Me.sc115.Location = New System.Drawing.Point(776, 1330)
        Me.sc115.Name = "sc115"
        Me.sc115.Size = New System.Drawing.Size(94, 13)
        Me.sc115.TabIndex = 1929
        Me.sc115.Text = "21-11 11-21 21-19"
        '
        'lbl_Name115b
        '
        Me.lbl_Name115b.AutoSize = True
        Me.lbl_Name115b.Location = New System.Drawing.Point(817, 1303)
        Me.lbl_Name115b.Name = "lbl_Name115b"
        Me.lbl_Name115b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name115b.TabIndex = 1928
        Me.lbl_Name115b.Text = "Name 115b"
        '
        'flag_115b
        '
        Me.flag_115b.Location = New System.Drawing.Point(779, 1296)
        Me.flag_115b.Name = "flag_115b"
        Me.flag_115b.Size = New System.Drawing.Size(32, 20)
        Me.flag_115b.TabIndex = 1927
        Me.flag_115b.TabStop = False
        '
        'lbl_Name115a
        '
        Me.lbl_Name115a.AutoSize = True
        Me.lbl_Name115a.Location = New System.Drawing.Point(817, 1280)
        Me.lbl_Name115a.Name = "lbl_Name115a"
        Me.lbl_Name115a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name115a.TabIndex = 1926
        Me.lbl_Name115a.Text = "Name 115a"
        '
        'flag_115a
        '
        Me.flag_115a.Location = New System.Drawing.Point(779, 1273)
        Me.flag_115a.Name = "flag_115a"
        Me.flag_115a.Size = New System.Drawing.Size(32, 20)
        Me.flag_115a.TabIndex = 1925
        Me.flag_115a.TabStop = False
        '
        'h58
        '
        Me.h58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h58.Location = New System.Drawing.Point(1012, 1324)
        Me.h58.Name = "h58"
        Me.h58.Size = New System.Drawing.Size(1, 508)
        Me.h58.TabIndex = 1924
        '
        'ln116
        '
        Me.ln116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln116.Location = New System.Drawing.Point(762, 1831)
        Me.ln116.Name = "ln116"
        Me.ln116.Size = New System.Drawing.Size(250, 1)
        Me.ln116.TabIndex = 1923
        '
        'ln115
        '
        Me.ln115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln115.Location = New System.Drawing.Point(763, 1323)
        Me.ln115.Name = "ln115"
        Me.ln115.Size = New System.Drawing.Size(250, 1)
        Me.ln115.TabIndex = 1922
        '
        'sc114
        '
        Me.sc114.AutoSize = True
        Me.sc114.Location = New System.Drawing.Point(778, 824)
        Me.sc114.Name = "sc114"
        Me.sc114.Size = New System.Drawing.Size(94, 13)
        Me.sc114.TabIndex = 1908
        Me.sc114.Text = "21-11 11-21 21-19"
        '
        'lbl_Name114b
        '
        Me.lbl_Name114b.AutoSize = True
        Me.lbl_Name114b.Location = New System.Drawing.Point(816, 797)
        Me.lbl_Name114b.Name = "lbl_Name114b"
        Me.lbl_Name114b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name114b.TabIndex = 1907
        Me.lbl_Name114b.Text = "Name 114b"
        '
        'flag_114b
        '
        Me.flag_114b.Location = New System.Drawing.Point(778, 790)
        Me.flag_114b.Name = "flag_114b"
        Me.flag_114b.Size = New System.Drawing.Size(32, 20)
        Me.flag_114b.TabIndex = 1906
        Me.flag_114b.TabStop = False
        '
        'lbl_Name114a
        '
        Me.lbl_Name114a.AutoSize = True
        Me.lbl_Name114a.Location = New System.Drawing.Point(816, 774)
        Me.lbl_Name114a.Name = "lbl_Name114a"
        Me.lbl_Name114a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name114a.TabIndex = 1905
        Me.lbl_Name114a.Text = "Name 114a"
        '
        'flag_114a
        '
        Me.flag_114a.Location = New System.Drawing.Point(778, 767)
        Me.flag_114a.Name = "flag_114a"
        Me.flag_114a.Size = New System.Drawing.Size(32, 20)
        Me.flag_114a.TabIndex = 1904
        Me.flag_114a.TabStop = False
        '
        'sc113
        '
        Me.sc113.AutoSize = True
        Me.sc113.Location = New System.Drawing.Point(776, 316)
        Me.sc113.Name = "sc113"
        Me.sc113.Size = New System.Drawing.Size(94, 13)
        Me.sc113.TabIndex = 1903
        Me.sc113.Text = "21-11 11-21 21-19"
        '
        'lbl_Name113b
        '
        Me.lbl_Name113b.AutoSize = True
        Me.lbl_Name113b.Location = New System.Drawing.Point(817, 289)
        Me.lbl_Name113b.Name = "lbl_Name113b"
        Me.lbl_Name113b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name113b.TabIndex = 1902
        Me.lbl_Name113b.Text = "Name 113b"
        '
        'flag_113b
        '
        Me.flag_113b.Location = New System.Drawing.Point(779, 282)
        Me.flag_113b.Name = "flag_113b"
        Me.flag_113b.Size = New System.Drawing.Size(32, 20)
        Me.flag_113b.TabIndex = 1901
        Me.flag_113b.TabStop = False
        '
        'lbl_Name113a
        '
        Me.lbl_Name113a.AutoSize = True
        Me.lbl_Name113a.Location = New System.Drawing.Point(817, 266)
        Me.lbl_Name113a.Name = "lbl_Name113a"
        Me.lbl_Name113a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name113a.TabIndex = 1900
        Me.lbl_Name113a.Text = "Name 113a"
        '
        'flag_113a
        '
        Me.flag_113a.Location = New System.Drawing.Point(779, 259)
        Me.flag_113a.Name = "flag_113a"
        Me.flag_113a.Size = New System.Drawing.Size(32, 20)
        Me.flag_113a.TabIndex = 1899
        Me.flag_113a.TabStop = False
        '
        'h57
        '
        Me.h57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h57.Location = New System.Drawing.Point(1012, 310)
        Me.h57.Name = "h57"
        Me.h57.Size = New System.Drawing.Size(1, 508)
        Me.h57.TabIndex = 1898
        '
        'ln114
        '
        Me.ln114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln114.Location = New System.Drawing.Point(762, 817)
        Me.ln114.Name = "ln114"
        Me.ln114.Size = New System.Drawing.Size(250, 1)
        Me.ln114.TabIndex = 1897
        '
        'ln113
        '
        Me.ln113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln113.Location = New System.Drawing.Point(763, 309)
        Me.ln113.Name = "ln113"
        Me.ln113.Size = New System.Drawing.Size(250, 1)
        Me.ln113.TabIndex = 1896
        '
        'sc112
        '
        Me.sc112.AutoSize = True
        Me.sc112.Location = New System.Drawing.Point(528, 3990)
        Me.sc112.Name = "sc112"
        Me.sc112.Size = New System.Drawing.Size(94, 13)
        Me.sc112.TabIndex = 1895
        Me.sc112.Text = "21-11 11-21 21-19"
        '
        'lbl_Name112b
        '
        Me.lbl_Name112b.AutoSize = True
        Me.lbl_Name112b.Location = New System.Drawing.Point(566, 3963)
        Me.lbl_Name112b.Name = "lbl_Name112b"
        Me.lbl_Name112b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name112b.TabIndex = 1894
        Me.lbl_Name112b.Text = "Name 112b"
        '
        'flag_112b
        '
        Me.flag_112b.Location = New System.Drawing.Point(528, 3956)
        Me.flag_112b.Name = "flag_112b"
        Me.flag_112b.Size = New System.Drawing.Size(32, 20)
        Me.flag_112b.TabIndex = 1893
        Me.flag_112b.TabStop = False
        '
        'lbl_Name112A
        '
        Me.lbl_Name112A.AutoSize = True
        Me.lbl_Name112A.Location = New System.Drawing.Point(566, 3940)
        Me.lbl_Name112A.Name = "lbl_Name112A"
        Me.lbl_Name112A.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name112A.TabIndex = 1892
        Me.lbl_Name112A.Text = "Name 112a"
        '
        'flag_112a
        '
        Me.flag_112a.Location = New System.Drawing.Point(528, 3933)
        Me.flag_112a.Name = "flag_112a"
        Me.flag_112a.Size = New System.Drawing.Size(32, 20)
        Me.flag_112a.TabIndex = 1891
        Me.flag_112a.TabStop = False
        '
        'sc111
        '
        Me.sc111.AutoSize = True
        Me.sc111.Location = New System.Drawing.Point(525, 3734)
        Me.sc111.Name = "sc111"
        Me.sc111.Size = New System.Drawing.Size(94, 13)
        Me.sc111.TabIndex = 1890
        Me.sc111.Text = "21-11 11-21 21-19"
        '
        'lbl_Name111b
        '
        Me.lbl_Name111b.AutoSize = True
        Me.lbl_Name111b.Location = New System.Drawing.Point(566, 3707)
        Me.lbl_Name111b.Name = "lbl_Name111b"
        Me.lbl_Name111b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name111b.TabIndex = 1889
        Me.lbl_Name111b.Text = "Name 111b"
        '
        'flag_111b
        '
        Me.flag_111b.Location = New System.Drawing.Point(528, 3700)
        Me.flag_111b.Name = "flag_111b"
        Me.flag_111b.Size = New System.Drawing.Size(32, 20)
        Me.flag_111b.TabIndex = 1888
        Me.flag_111b.TabStop = False
        '
        'lbl_Name111a
        '
        Me.lbl_Name111a.AutoSize = True
        Me.lbl_Name111a.Location = New System.Drawing.Point(566, 3684)
        Me.lbl_Name111a.Name = "lbl_Name111a"
        Me.lbl_Name111a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name111a.TabIndex = 1887
        Me.lbl_Name111a.Text = "Name 111a"
        '
        'flag_111a
        '
        Me.flag_111a.Location = New System.Drawing.Point(528, 3677)
        Me.flag_111a.Name = "flag_111a"
        Me.flag_111a.Size = New System.Drawing.Size(32, 20)
        Me.flag_111a.TabIndex = 1886
        Me.flag_111a.TabStop = False
        '
        'h56
        '
        Me.h56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h56.Location = New System.Drawing.Point(761, 3728)
        Me.h56.Name = "h56"
        Me.h56.Size = New System.Drawing.Size(1, 256)
        Me.h56.TabIndex = 1885
        '
        'ln112
        '
        Me.ln112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln112.Location = New System.Drawing.Point(512, 3983)
        Me.ln112.Name = "ln112"
        Me.ln112.Size = New System.Drawing.Size(250, 1)
        Me.ln112.TabIndex = 1884
        '
        'ln111
        '
        Me.ln111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln111.Location = New System.Drawing.Point(512, 3727)
        Me.ln111.Name = "ln111"
        Me.ln111.Size = New System.Drawing.Size(250, 1)
        Me.ln111.TabIndex = 1883
        '
        'sc110
        '
        Me.sc110.AutoSize = True
        Me.sc110.Location = New System.Drawing.Point(529, 3480)
        Me.sc110.Name = "sc110"
        Me.sc110.Size = New System.Drawing.Size(94, 13)
        Me.sc110.TabIndex = 1882
        Me.sc110.Text = "21-11 11-21 21-19"
        '
        'lbl_Name110b
        '
        Me.lbl_Name110b.AutoSize = True
        Me.lbl_Name110b.Location = New System.Drawing.Point(567, 3453)
        Me.lbl_Name110b.Name = "lbl_Name110b"
        Me.lbl_Name110b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name110b.TabIndex = 1881
        Me.lbl_Name110b.Text = "Name 110b"
        '
        'flag_110b
        '
        Me.flag_110b.Location = New System.Drawing.Point(529, 3446)
        Me.flag_110b.Name = "flag_110b"
        Me.flag_110b.Size = New System.Drawing.Size(32, 20)
        Me.flag_110b.TabIndex = 1880
        Me.flag_110b.TabStop = False
        '
        'lbl_Name110a
        '
        Me.lbl_Name110a.AutoSize = True
        Me.lbl_Name110a.Location = New System.Drawing.Point(567, 3430)
        Me.lbl_Name110a.Name = "lbl_Name110a"
        Me.lbl_Name110a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name110a.TabIndex = 1879
        Me.lbl_Name110a.Text = "Name 110a"
        '
        'flag_110a
        '
        Me.flag_110a.Location = New System.Drawing.Point(529, 3423)
        Me.flag_110a.Name = "flag_110a"
        Me.flag_110a.Size = New System.Drawing.Size(32, 20)
        Me.flag_110a.TabIndex = 1878
        Me.flag_110a.TabStop = False
        '
        'sc109
        '
        Me.sc109.AutoSize = True
        Me.sc109.Location = New System.Drawing.Point(526, 3224)
        Me.sc109.Name = "sc109"
        Me.sc109.Size = New System.Drawing.Size(94, 13)
        Me.sc109.TabIndex = 1877
        Me.sc109.Text = "21-11 11-21 21-19"
        '
        'lbl_Name109b
        '
        Me.lbl_Name109b.AutoSize = True
        Me.lbl_Name109b.Location = New System.Drawing.Point(567, 3197)
        Me.lbl_Name109b.Name = "lbl_Name109b"
        Me.lbl_Name109b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name109b.TabIndex = 1876
        Me.lbl_Name109b.Text = "Name 109b"
        '
        'flag_109b
        '
        Me.flag_109b.Location = New System.Drawing.Point(529, 3190)
        Me.flag_109b.Name = "flag_109b"
        Me.flag_109b.Size = New System.Drawing.Size(32, 20)
        Me.flag_109b.TabIndex = 1875
        Me.flag_109b.TabStop = False
        '
        'lbl_Name109a
        '
        Me.lbl_Name109a.AutoSize = True
        Me.lbl_Name109a.Location = New System.Drawing.Point(567, 3174)
        Me.lbl_Name109a.Name = "lbl_Name109a"
        Me.lbl_Name109a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name109a.TabIndex = 1874
        Me.lbl_Name109a.Text = "Name 109a"
        '
        'flag_109a
        '
        Me.flag_109a.Location = New System.Drawing.Point(529, 3167)
        Me.flag_109a.Name = "flag_109a"
        Me.flag_109a.Size = New System.Drawing.Size(32, 20)
        Me.flag_109a.TabIndex = 1873
        Me.flag_109a.TabStop = False
        '
        'h55
        '
        Me.h55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h55.Location = New System.Drawing.Point(762, 3218)
        Me.h55.Name = "h55"
        Me.h55.Size = New System.Drawing.Size(1, 256)
        Me.h55.TabIndex = 1872
        '
        'ln110
        '
        Me.ln110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln110.Location = New System.Drawing.Point(513, 3473)
        Me.ln110.Name = "ln110"
        Me.ln110.Size = New System.Drawing.Size(250, 1)
        Me.ln110.TabIndex = 1871
        '
        'ln109
        '
        Me.ln109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln109.Location = New System.Drawing.Point(513, 3217)
        Me.ln109.Name = "ln109"
        Me.ln109.Size = New System.Drawing.Size(250, 1)
        Me.ln109.TabIndex = 1870
        '
        'sc108
        '
        Me.sc108.AutoSize = True
        Me.sc108.Location = New System.Drawing.Point(529, 2974)
        Me.sc108.Name = "sc108"
        Me.sc108.Size = New System.Drawing.Size(94, 13)
        Me.sc108.TabIndex = 1869
        Me.sc108.Text = "21-11 11-21 21-19"
        '
        'lbl_Name108b
        '
        Me.lbl_Name108b.AutoSize = True
        Me.lbl_Name108b.Location = New System.Drawing.Point(567, 2947)
        Me.lbl_Name108b.Name = "lbl_Name108b"
        Me.lbl_Name108b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name108b.TabIndex = 1868
        Me.lbl_Name108b.Text = "Name 108b"
        '
        'flag_108b
        '
        Me.flag_108b.Location = New System.Drawing.Point(529, 2940)
        Me.flag_108b.Name = "flag_108b"
        Me.flag_108b.Size = New System.Drawing.Size(32, 20)
        Me.flag_108b.TabIndex = 1867
        Me.flag_108b.TabStop = False
        '
        'lbl_Name108a
        '
        Me.lbl_Name108a.AutoSize = True
        Me.lbl_Name108a.Location = New System.Drawing.Point(567, 2924)
        Me.lbl_Name108a.Name = "lbl_Name108a"
        Me.lbl_Name108a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name108a.TabIndex = 1866
        Me.lbl_Name108a.Text = "Name 108a"
        '
        'flag_108a
        '
        Me.flag_108a.Location = New System.Drawing.Point(529, 2917)
        Me.flag_108a.Name = "flag_108a"
        Me.flag_108a.Size = New System.Drawing.Size(32, 20)
        Me.flag_108a.TabIndex = 1865
        Me.flag_108a.TabStop = False
        '
        'sc107
        '
        Me.sc107.AutoSize = True
        Me.sc107.Location = New System.Drawing.Point(526, 2718)
        Me.sc107.Name = "sc107"
        Me.sc107.Size = New System.Drawing.Size(94, 13)
        Me.sc107.TabIndex = 1864
        Me.sc107.Text = "21-11 11-21 21-19"
        '
        'lbl_Name107b
        '
        Me.lbl_Name107b.AutoSize = True
        Me.lbl_Name107b.Location = New System.Drawing.Point(567, 2691)
        Me.lbl_Name107b.Name = "lbl_Name107b"
        Me.lbl_Name107b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name107b.TabIndex = 1863
        Me.lbl_Name107b.Text = "Name 107b"
        '
        'flag_107b
        '
        Me.flag_107b.Location = New System.Drawing.Point(529, 2684)
        Me.flag_107b.Name = "flag_107b"
        Me.flag_107b.Size = New System.Drawing.Size(32, 20)
        Me.flag_107b.TabIndex = 1862
        Me.flag_107b.TabStop = False
        '
        'lbl_Name107a
        '
        Me.lbl_Name107a.AutoSize = True
        Me.lbl_Name107a.Location = New System.Drawing.Point(567, 2668)
        Me.lbl_Name107a.Name = "lbl_Name107a"
        Me.lbl_Name107a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name107a.TabIndex = 1861
        Me.lbl_Name107a.Text = "Name 107a"
        '
        'flag_107a
        '
        Me.flag_107a.Location = New System.Drawing.Point(529, 2661)
        Me.flag_107a.Name = "flag_107a"
        Me.flag_107a.Size = New System.Drawing.Size(32, 20)
        Me.flag_107a.TabIndex = 1860
        Me.flag_107a.TabStop = False
        '
        'h54
        '
        Me.h54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h54.Location = New System.Drawing.Point(762, 2712)
        Me.h54.Name = "h54"
        Me.h54.Size = New System.Drawing.Size(1, 256)
        Me.h54.TabIndex = 1859
        '
        'ln108
        '
        Me.ln108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln108.Location = New System.Drawing.Point(513, 2967)
        Me.ln108.Name = "ln108"
        Me.ln108.Size = New System.Drawing.Size(250, 1)
        Me.ln108.TabIndex = 1858
        '
        'ln107
        '
        Me.ln107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln107.Location = New System.Drawing.Point(513, 2711)
        Me.ln107.Name = "ln107"
        Me.ln107.Size = New System.Drawing.Size(250, 1)
        Me.ln107.TabIndex = 1857
        '
        'sc106
        '
        Me.sc106.AutoSize = True
        Me.sc106.Location = New System.Drawing.Point(529, 2468)
        Me.sc106.Name = "sc106"
        Me.sc106.Size = New System.Drawing.Size(94, 13)
        Me.sc106.TabIndex = 1856
        Me.sc106.Text = "21-11 11-21 21-19"
        '
        'lbl_Name106b
        '
        Me.lbl_Name106b.AutoSize = True
        Me.lbl_Name106b.Location = New System.Drawing.Point(567, 2441)
        Me.lbl_Name106b.Name = "lbl_Name106b"
        Me.lbl_Name106b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name106b.TabIndex = 1855
        Me.lbl_Name106b.Text = "Name 106b"
        '
        'flag_106b
        '
        Me.flag_106b.Location = New System.Drawing.Point(529, 2434)
        Me.flag_106b.Name = "flag_106b"
        Me.flag_106b.Size = New System.Drawing.Size(32, 20)
        Me.flag_106b.TabIndex = 1854
        Me.flag_106b.TabStop = False
        '
        'lbl_Name106a
        '
        Me.lbl_Name106a.AutoSize = True
        Me.lbl_Name106a.Location = New System.Drawing.Point(567, 2418)
        Me.lbl_Name106a.Name = "lbl_Name106a"
        Me.lbl_Name106a.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name106a.TabIndex = 1853
        Me.lbl_Name106a.Text = "Name 106a"
        '
        'flag_106a
        '
        Me.flag_106a.Location = New System.Drawing.Point(529, 2411)
        Me.flag_106a.Name = "flag_106a"
        Me.flag_106a.Size = New System.Drawing.Size(32, 20)
        Me.flag_106a.TabIndex = 1852
        Me.flag_106a.TabStop = False
        '
        'sc105
        '
        Me.sc105.AutoSize = True
        Me.sc105.Location = New System.Drawing.Point(526, 2212)
        Me.sc105.Name = "sc105"
        Me.sc105.Size = New System.Drawing.Size(94, 13)
        Me.sc105.TabIndex = 1851
        Me.sc105.Text = "21-11 11-21 21-19"
        '
        'lbl_Name105b
        '
        Me.lbl_Name105b.AutoSize = True
        Me.lbl_Name105b.Location = New System.Drawing.Point(567, 2185)
        Me.lbl_Name105b.Name = "lbl_Name105b"
        Me.lbl_Name105b.Size = New System.Drawing.Size(62, 13)
        Me.lbl_Name105b.TabIndex = 1850
        Me.lbl_Name105b.Text = "Name 105b"
        '
        'flag_105b
        '
        Me.flag_105b.Location = New System.Drawing.Point(529, 2178)
        Me.flag_105b.Name = "flag_105b"
        Me.flag_105b.Size = New System.Drawing.Size(32, 20)
        Me.flag_105b.TabIndex = 1849
        Me.flag_105b.TabStop = False
        '
        'lbl_Name105a
        '
        Me.lbl_Name105a.AutoSize = True
        Me.lbl_Name105a.Location = New System.Drawing.Point(567, 2162)
        Me.lbl_Name105a.Name = "lbl_Name105a"
    End Sub

End Class
