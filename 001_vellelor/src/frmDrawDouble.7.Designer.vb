Partial Public Class frmDrawDouble
  Inherits System.Windows.Forms.Form
  
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart7()
    'lbl_No23
    Me.lbl_No23.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No23.TabIndex = 883
    Me.lbl_No23.Text = "23"
    '
    'ln23
    '
    Me.ln23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln23.Location = New System.Drawing.Point(12, 1476)
    Me.ln23.Name = "ln23"
    Me.ln23.Size = New System.Drawing.Size(250, 1)
    Me.ln23.TabIndex = 882
    '
    'lbl_Name22b
    '
    Me.lbl_Name22b.AutoSize = True
    Me.lbl_Name22b.Location = New System.Drawing.Point(69, 1396)
    Me.lbl_Name22b.Name = "lbl_Name22b"
    Me.lbl_Name22b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name22b.TabIndex = 881
    Me.lbl_Name22b.Text = "Name 22b"
    '
    'flag_22b
    '
    Me.flag_22b.Location = New System.Drawing.Point(31, 1389)
    Me.flag_22b.Name = "flag_22b"
    Me.flag_22b.Size = New System.Drawing.Size(32, 20)
    Me.flag_22b.TabIndex = 880
    Me.flag_22b.TabStop = False
    '
    'lbl_Name22a
    '
    Me.lbl_Name22a.AutoSize = True
    Me.lbl_Name22a.Location = New System.Drawing.Point(69, 1373)
    Me.lbl_Name22a.Name = "lbl_Name22a"
    Me.lbl_Name22a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name22a.TabIndex = 879
    Me.lbl_Name22a.Text = "Name 22a"
    '
    'flag_22a
    '
    Me.flag_22a.Location = New System.Drawing.Point(31, 1366)
    Me.flag_22a.Name = "flag_22a"
    Me.flag_22a.Size = New System.Drawing.Size(32, 20)
    Me.flag_22a.TabIndex = 878
    Me.flag_22a.TabStop = False
    '
    'lbl_No22
    '
    Me.lbl_No22.AutoSize = True
    Me.lbl_No22.Location = New System.Drawing.Point(12, 1380)
    Me.lbl_No22.Name = "lbl_No22"
    Me.lbl_No22.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No22.TabIndex = 877
    Me.lbl_No22.Text = "22"
    '
    'ln22
    '
    Me.ln22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln22.Location = New System.Drawing.Point(12, 1413)
    Me.ln22.Name = "ln22"
    Me.ln22.Size = New System.Drawing.Size(250, 1)
    Me.ln22.TabIndex = 876
    '
    'lbl_Name21b
    '
    Me.lbl_Name21b.AutoSize = True
    Me.lbl_Name21b.Location = New System.Drawing.Point(69, 1332)
    Me.lbl_Name21b.Name = "lbl_Name21b"
    Me.lbl_Name21b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name21b.TabIndex = 875
    Me.lbl_Name21b.Text = "Name 21b"
    '
    'flag_21b
    '
    Me.flag_21b.Location = New System.Drawing.Point(31, 1325)
    Me.flag_21b.Name = "flag_21b"
    Me.flag_21b.Size = New System.Drawing.Size(32, 20)
    Me.flag_21b.TabIndex = 874
    Me.flag_21b.TabStop = False
    '
    'ln75
    '
    Me.ln75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln75.Location = New System.Drawing.Point(263, 1382)
    Me.ln75.Name = "ln75"
    Me.ln75.Size = New System.Drawing.Size(250, 1)
    Me.ln75.TabIndex = 873
    '
    'h11
    '
    Me.h11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h11.Location = New System.Drawing.Point(262, 1349)
    Me.h11.Name = "h11"
    Me.h11.Size = New System.Drawing.Size(1, 65)
    Me.h11.TabIndex = 872
    '
    'lbl_Name21a
    '
    Me.lbl_Name21a.AutoSize = True
    Me.lbl_Name21a.Location = New System.Drawing.Point(69, 1309)
    Me.lbl_Name21a.Name = "lbl_Name21a"
    Me.lbl_Name21a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name21a.TabIndex = 871
    Me.lbl_Name21a.Text = "Name 21a"
    '
    'flag_21a
    '
    Me.flag_21a.Location = New System.Drawing.Point(31, 1302)
    Me.flag_21a.Name = "flag_21a"
    Me.flag_21a.Size = New System.Drawing.Size(32, 20)
    Me.flag_21a.TabIndex = 870
    Me.flag_21a.TabStop = False
    '
    'lbl_No21
    '
    Me.lbl_No21.AutoSize = True
    Me.lbl_No21.Location = New System.Drawing.Point(12, 1316)
    Me.lbl_No21.Name = "lbl_No21"
    Me.lbl_No21.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No21.TabIndex = 869
    Me.lbl_No21.Text = "21"
    '
    'ln21
    '
    Me.ln21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln21.Location = New System.Drawing.Point(12, 1349)
    Me.ln21.Name = "ln21"
    Me.ln21.Size = New System.Drawing.Size(250, 1)
    Me.ln21.TabIndex = 868
    '
    'h37
    '
    Me.h37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h37.Location = New System.Drawing.Point(512, 1128)
    Me.h37.Name = "h37"
    Me.h37.Size = New System.Drawing.Size(1, 127)
    Me.h37.TabIndex = 828
    '
    'sc74
    '
    Me.sc74.AutoSize = True
    Me.sc74.Location = New System.Drawing.Point(279, 1262)
    Me.sc74.Name = "sc74"
    Me.sc74.Size = New System.Drawing.Size(94, 13)
    Me.sc74.TabIndex = 827
    Me.sc74.Text = "21-11 11-21 21-19"
    '
    'lbl_Name74b
    '
    Me.lbl_Name74b.AutoSize = True
    Me.lbl_Name74b.Location = New System.Drawing.Point(317, 1235)
    Me.lbl_Name74b.Name = "lbl_Name74b"
    Me.lbl_Name74b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name74b.TabIndex = 826
    Me.lbl_Name74b.Text = "Name 74b"
    '
    'flag_74b
    '
    Me.flag_74b.Location = New System.Drawing.Point(279, 1228)
    Me.flag_74b.Name = "flag_74b"
    Me.flag_74b.Size = New System.Drawing.Size(32, 20)
    Me.flag_74b.TabIndex = 825
    Me.flag_74b.TabStop = False
    '
    'lbl_Name74a
    '
    Me.lbl_Name74a.AutoSize = True
    Me.lbl_Name74a.Location = New System.Drawing.Point(317, 1212)
    Me.lbl_Name74a.Name = "lbl_Name74a"
    Me.lbl_Name74a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name74a.TabIndex = 824
    Me.lbl_Name74a.Text = "Name 74a"
    '
    'flag_74a
    '
    Me.flag_74a.Location = New System.Drawing.Point(279, 1205)
    Me.flag_74a.Name = "flag_74a"
    Me.flag_74a.Size = New System.Drawing.Size(32, 20)
    Me.flag_74a.TabIndex = 823
    Me.flag_74a.TabStop = False
    '
    'sc73
    '
    Me.sc73.AutoSize = True
    Me.sc73.Location = New System.Drawing.Point(276, 1135)
    Me.sc73.Name = "sc73"
    Me.sc73.Size = New System.Drawing.Size(94, 13)
    Me.sc73.TabIndex = 822
    Me.sc73.Text = "21-11 11-21 21-19"
    '
    'lbl_Name73b
    '
    Me.lbl_Name73b.AutoSize = True
    Me.lbl_Name73b.Location = New System.Drawing.Point(317, 1108)
    Me.lbl_Name73b.Name = "lbl_Name73b"
    Me.lbl_Name73b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name73b.TabIndex = 821
    Me.lbl_Name73b.Text = "Name 73b"
    '
    'flag_73b
    '
    Me.flag_73b.Location = New System.Drawing.Point(279, 1101)
    Me.flag_73b.Name = "flag_73b"
    Me.flag_73b.Size = New System.Drawing.Size(32, 20)
    Me.flag_73b.TabIndex = 820
    Me.flag_73b.TabStop = False
    '
    'lbl_Name73a
    '
    Me.lbl_Name73a.AutoSize = True
    Me.lbl_Name73a.Location = New System.Drawing.Point(317, 1085)
    Me.lbl_Name73a.Name = "lbl_Name73a"
    Me.lbl_Name73a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name73a.TabIndex = 819
    Me.lbl_Name73a.Text = "Name 73a"
    '
    'flag_73a
    '
    Me.flag_73a.Location = New System.Drawing.Point(279, 1078)
    Me.flag_73a.Name = "flag_73a"
    Me.flag_73a.Size = New System.Drawing.Size(32, 20)
    Me.flag_73a.TabIndex = 818
    Me.flag_73a.TabStop = False
    '
    'lbl_Name20b
    '
    Me.lbl_Name20b.AutoSize = True
    Me.lbl_Name20b.Location = New System.Drawing.Point(69, 1269)
    Me.lbl_Name20b.Name = "lbl_Name20b"
    Me.lbl_Name20b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name20b.TabIndex = 817
    Me.lbl_Name20b.Text = "Name 20b"
    '
    'flag_20b
    '
    Me.flag_20b.Location = New System.Drawing.Point(31, 1262)
    Me.flag_20b.Name = "flag_20b"
    Me.flag_20b.Size = New System.Drawing.Size(32, 20)
    Me.flag_20b.TabIndex = 816
    Me.flag_20b.TabStop = False
    '
    'lbl_Name20a
    '
    Me.lbl_Name20a.AutoSize = True
    Me.lbl_Name20a.Location = New System.Drawing.Point(69, 1246)
    Me.lbl_Name20a.Name = "lbl_Name20a"
    Me.lbl_Name20a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name20a.TabIndex = 815
    Me.lbl_Name20a.Text = "Name 20a"
    '
    'flag_20a
    '
    Me.flag_20a.Location = New System.Drawing.Point(31, 1239)
    Me.flag_20a.Name = "flag_20a"
    Me.flag_20a.Size = New System.Drawing.Size(32, 20)
    Me.flag_20a.TabIndex = 814
    Me.flag_20a.TabStop = False
    '
    'lbl_No20
    '
    Me.lbl_No20.AutoSize = True
    Me.lbl_No20.Location = New System.Drawing.Point(12, 1253)
    Me.lbl_No20.Name = "lbl_No20"
    Me.lbl_No20.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No20.TabIndex = 813
    Me.lbl_No20.Text = "20"
    '
    'ln20
    '
    Me.ln20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln20.Location = New System.Drawing.Point(12, 1286)
    Me.ln20.Name = "ln20"
    Me.ln20.Size = New System.Drawing.Size(250, 1)
    Me.ln20.TabIndex = 812
    '
    'lbl_Name19b
    '
    Me.lbl_Name19b.AutoSize = True
    Me.lbl_Name19b.Location = New System.Drawing.Point(69, 1205)
    Me.lbl_Name19b.Name = "lbl_Name19b"
    Me.lbl_Name19b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name19b.TabIndex = 811
    Me.lbl_Name19b.Text = "Name 19b"
    '
    'flag_19b
    '
    Me.flag_19b.Location = New System.Drawing.Point(31, 1198)
    Me.flag_19b.Name = "flag_19b"
    Me.flag_19b.Size = New System.Drawing.Size(32, 20)
    Me.flag_19b.TabIndex = 810
    Me.flag_19b.TabStop = False
    '
    'ln74
    '
    Me.ln74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln74.Location = New System.Drawing.Point(263, 1255)
    Me.ln74.Name = "ln74"
    Me.ln74.Size = New System.Drawing.Size(250, 1)
    Me.ln74.TabIndex = 809
    '
    'h10
    '
    Me.h10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h10.Location = New System.Drawing.Point(262, 1222)
    Me.h10.Name = "h10"
    Me.h10.Size = New System.Drawing.Size(1, 65)
    Me.h10.TabIndex = 808
    '
    'lbl_Name19a
    '
    Me.lbl_Name19a.AutoSize = True
    Me.lbl_Name19a.Location = New System.Drawing.Point(69, 1182)
    Me.lbl_Name19a.Name = "lbl_Name19a"
    Me.lbl_Name19a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name19a.TabIndex = 807
    Me.lbl_Name19a.Text = "Name 19a"
    '
    'flag_19a
    '
    Me.flag_19a.Location = New System.Drawing.Point(31, 1175)
    Me.flag_19a.Name = "flag_19a"
    Me.flag_19a.Size = New System.Drawing.Size(32, 20)
    Me.flag_19a.TabIndex = 806
    Me.flag_19a.TabStop = False
    '
    'lbl_No19
    '
    Me.lbl_No19.AutoSize = True
    Me.lbl_No19.Location = New System.Drawing.Point(12, 1189)
    Me.lbl_No19.Name = "lbl_No19"
    Me.lbl_No19.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No19.TabIndex = 805
    Me.lbl_No19.Text = "19"
    '
    'ln19
    '
    Me.ln19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln19.Location = New System.Drawing.Point(12, 1222)
    Me.ln19.Name = "ln19"
    Me.ln19.Size = New System.Drawing.Size(250, 1)
    Me.ln19.TabIndex = 804
    '
    'lbl_Name18b
    '
    Me.lbl_Name18b.AutoSize = True
    Me.lbl_Name18b.Location = New System.Drawing.Point(69, 1142)
    Me.lbl_Name18b.Name = "lbl_Name18b"
    Me.lbl_Name18b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name18b.TabIndex = 803
    Me.lbl_Name18b.Text = "Name 18b"
    '
    'flag_18b
    '
    Me.flag_18b.Location = New System.Drawing.Point(31, 1135)
    Me.flag_18b.Name = "flag_18b"
    Me.flag_18b.Size = New System.Drawing.Size(32, 20)
    Me.flag_18b.TabIndex = 802
    Me.flag_18b.TabStop = False
    '
    'lbl_Name18a
    '
    Me.lbl_Name18a.AutoSize = True
    Me.lbl_Name18a.Location = New System.Drawing.Point(69, 1119)
    Me.lbl_Name18a.Name = "lbl_Name18a"
    Me.lbl_Name18a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name18a.TabIndex = 801
    Me.lbl_Name18a.Text = "Name 18a"
    '
    'flag_18a
    '
    Me.flag_18a.Location = New System.Drawing.Point(31, 1112)
    Me.flag_18a.Name = "flag_18a"
    Me.flag_18a.Size = New System.Drawing.Size(32, 20)
    Me.flag_18a.TabIndex = 800
    Me.flag_18a.TabStop = False
    '
    'lbl_No18
    '
    Me.lbl_No18.AutoSize = True
    Me.lbl_No18.Location = New System.Drawing.Point(12, 1126)
    Me.lbl_No18.Name = "lbl_No18"
    Me.lbl_No18.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No18.TabIndex = 799
    Me.lbl_No18.Text = "18"
    '
    'ln18
    '
    Me.ln18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln18.Location = New System.Drawing.Point(12, 1159)
    Me.ln18.Name = "ln18"
    Me.ln18.Size = New System.Drawing.Size(250, 1)
    Me.ln18.TabIndex = 798
    '
    'lbl_Name17b
    '
    Me.lbl_Name17b.AutoSize = True
    Me.lbl_Name17b.Location = New System.Drawing.Point(69, 1078)
    Me.lbl_Name17b.Name = "lbl_Name17b"
    Me.lbl_Name17b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name17b.TabIndex = 797
    Me.lbl_Name17b.Text = "Name 17b"
    '
    'flag_17b
    '
    Me.flag_17b.Location = New System.Drawing.Point(31, 1071)
    Me.flag_17b.Name = "flag_17b"
    Me.flag_17b.Size = New System.Drawing.Size(32, 20)
    Me.flag_17b.TabIndex = 796
    Me.flag_17b.TabStop = False
    '
    'ln73
    '
    Me.ln73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln73.Location = New System.Drawing.Point(263, 1128)
    Me.ln73.Name = "ln73"
    Me.ln73.Size = New System.Drawing.Size(250, 1)
    Me.ln73.TabIndex = 795
    '
    'h9
    '
    Me.h9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h9.Location = New System.Drawing.Point(262, 1095)
    Me.h9.Name = "h9"
    Me.h9.Size = New System.Drawing.Size(1, 65)
    Me.h9.TabIndex = 794
    '
    'lbl_Name17a
    '
    Me.lbl_Name17a.AutoSize = True
    Me.lbl_Name17a.Location = New System.Drawing.Point(69, 1055)
    Me.lbl_Name17a.Name = "lbl_Name17a"
    Me.lbl_Name17a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name17a.TabIndex = 793
    Me.lbl_Name17a.Text = "Name 17a"
    '
    'flag_17a
    '
    Me.flag_17a.Location = New System.Drawing.Point(31, 1048)
    Me.flag_17a.Name = "flag_17a"
    Me.flag_17a.Size = New System.Drawing.Size(32, 20)
    Me.flag_17a.TabIndex = 792
    Me.flag_17a.TabStop = False
    '
    'lbl_No17
    '
    Me.lbl_No17.AutoSize = True
    Me.lbl_No17.Location = New System.Drawing.Point(12, 1062)
    Me.lbl_No17.Name = "lbl_No17"
    Me.lbl_No17.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No17.TabIndex = 791
    Me.lbl_No17.Text = "17"
    '
    'ln17
    '
    Me.ln17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln17.Location = New System.Drawing.Point(12, 1095)
    Me.ln17.Name = "ln17"
    Me.ln17.Size = New System.Drawing.Size(250, 1)
    Me.ln17.TabIndex = 790
    '
    'h36
    '
    Me.h36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h36.Location = New System.Drawing.Point(512, 876)
    Me.h36.Name = "h36"
    Me.h36.Size = New System.Drawing.Size(1, 127)
    Me.h36.TabIndex = 750
    '
    'sc72
    '
    Me.sc72.AutoSize = True
    Me.sc72.Location = New System.Drawing.Point(279, 1010)
    Me.sc72.Name = "sc72"
    Me.sc72.Size = New System.Drawing.Size(94, 13)
    Me.sc72.TabIndex = 749
    Me.sc72.Text = "21-11 11-21 21-19"
    '
    'lbl_Name72b
    '
    Me.lbl_Name72b.AutoSize = True
    Me.lbl_Name72b.Location = New System.Drawing.Point(317, 983)
    Me.lbl_Name72b.Name = "lbl_Name72b"
    Me.lbl_Name72b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name72b.TabIndex = 748
    Me.lbl_Name72b.Text = "Name 72b"
    '
    'flag_72b
    '
    Me.flag_72b.Location = New System.Drawing.Point(279, 976)
    Me.flag_72b.Name = "flag_72b"
    Me.flag_72b.Size = New System.Drawing.Size(32, 20)
    Me.flag_72b.TabIndex = 747
    Me.flag_72b.TabStop = False
    '
    'lbl_Name72a
    '
    Me.lbl_Name72a.AutoSize = True
    Me.lbl_Name72a.Location = New System.Drawing.Point(317, 960)
    Me.lbl_Name72a.Name = "lbl_Name72a"
    Me.lbl_Name72a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name72a.TabIndex = 746
    Me.lbl_Name72a.Text = "Name 72a"
    '
    'flag_72a
    '
    Me.flag_72a.Location = New System.Drawing.Point(279, 953)
    Me.flag_72a.Name = "flag_72a"
    Me.flag_72a.Size = New System.Drawing.Size(32, 20)
    Me.flag_72a.TabIndex = 745
    Me.flag_72a.TabStop = False
    '
    'sc71
    '
    Me.sc71.AutoSize = True
    Me.sc71.Location = New System.Drawing.Point(276, 883)
    Me.sc71.Name = "sc71"
    Me.sc71.Size = New System.Drawing.Size(94, 13)
    Me.sc71.TabIndex = 744
    Me.sc71.Text = "21-11 11-21 21-19"
    '
    'lbl_Name71b
    '
    Me.lbl_Name71b.AutoSize = True
    Me.lbl_Name71b.Location = New System.Drawing.Point(317, 856)
    Me.lbl_Name71b.Name = "lbl_Name71b"
    Me.lbl_Name71b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name71b.TabIndex = 743
    Me.lbl_Name71b.Text = "Name 71b"
    '
    'flag_71b
    '
    Me.flag_71b.Location = New System.Drawing.Point(279, 849)
    Me.flag_71b.Name = "flag_71b"
    Me.flag_71b.Size = New System.Drawing.Size(32, 20)
    Me.flag_71b.TabIndex = 742
    Me.flag_71b.TabStop = False
    '
    'lbl_Name71a
    '
    Me.lbl_Name71a.AutoSize = True
    Me.lbl_Name71a.Location = New System.Drawing.Point(317, 833)
    Me.lbl_Name71a.Name = "lbl_Name71a"
    Me.lbl_Name71a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name71a.TabIndex = 741
    Me.lbl_Name71a.Text = "Name 71a"
    '
    'flag_71a
    '
    Me.flag_71a.Location = New System.Drawing.Point(279, 826)
    Me.flag_71a.Name = "flag_71a"
    Me.flag_71a.Size = New System.Drawing.Size(32, 20)
    Me.flag_71a.TabIndex = 740
    Me.flag_71a.TabStop = False
    '
    'lbl_Name16b
    '
    Me.lbl_Name16b.AutoSize = True
    Me.lbl_Name16b.Location = New System.Drawing.Point(69, 1017)
    Me.lbl_Name16b.Name = "lbl_Name16b"
    Me.lbl_Name16b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name16b.TabIndex = 739
    Me.lbl_Name16b.Text = "Name 16b"
    '
    'flag_16b
    '
    Me.flag_16b.Location = New System.Drawing.Point(31, 1010)
    Me.flag_16b.Name = "flag_16b"
    Me.flag_16b.Size = New System.Drawing.Size(32, 20)
    Me.flag_16b.TabIndex = 738
    Me.flag_16b.TabStop = False
    '
    'lbl_Name16a
    '
    Me.lbl_Name16a.AutoSize = True
    Me.lbl_Name16a.Location = New System.Drawing.Point(69, 994)
    Me.lbl_Name16a.Name = "lbl_Name16a"
    Me.lbl_Name16a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name16a.TabIndex = 737
    Me.lbl_Name16a.Text = "Name 16a"
    '
    'flag_16a
    '
    Me.flag_16a.Location = New System.Drawing.Point(31, 987)
    Me.flag_16a.Name = "flag_16a"
    Me.flag_16a.Size = New System.Drawing.Size(32, 20)
    Me.flag_16a.TabIndex = 736
    Me.flag_16a.TabStop = False
    '
    'lbl_No16
    '
    Me.lbl_No16.AutoSize = True
    Me.lbl_No16.Location = New System.Drawing.Point(12, 1001)
    Me.lbl_No16.Name = "lbl_No16"
    Me.lbl_No16.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No16.TabIndex = 735
    Me.lbl_No16.Text = "16"
    '
    'ln16
    '
    Me.ln16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln16.Location = New System.Drawing.Point(12, 1034)
    Me.ln16.Name = "ln16"
    Me.ln16.Size = New System.Drawing.Size(250, 1)
    Me.ln16.TabIndex = 734
    '
    'lbl_Name15b
    '
    Me.lbl_Name15b.AutoSize = True
    Me.lbl_Name15b.Location = New System.Drawing.Point(69, 953)
    Me.lbl_Name15b.Name = "lbl_Name15b"
    Me.lbl_Name15b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name15b.TabIndex = 733
    Me.lbl_Name15b.Text = "Name 15b"
    '
    'flag_15b
    '
    Me.flag_15b.Location = New System.Drawing.Point(31, 946)
    Me.flag_15b.Name = "flag_15b"
    Me.flag_15b.Size = New System.Drawing.Size(32, 20)
    Me.flag_15b.TabIndex = 732
    Me.flag_15b.TabStop = False
    '
    'ln72
    '
    Me.ln72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln72.Location = New System.Drawing.Point(263, 1003)
    Me.ln72.Name = "ln72"
    Me.ln72.Size = New System.Drawing.Size(250, 1)
    Me.ln72.TabIndex = 731
    '
    'h8
    '
    Me.h8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h8.Location = New System.Drawing.Point(262, 970)
    Me.h8.Name = "h8"
    Me.h8.Size = New System.Drawing.Size(1, 65)
    Me.h8.TabIndex = 730
    '
    'lbl_Name15a
    '
    Me.lbl_Name15a.AutoSize = True
    Me.lbl_Name15a.Location = New System.Drawing.Point(69, 930)
    Me.lbl_Name15a.Name = "lbl_Name15a"
    Me.lbl_Name15a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name15a.TabIndex = 729
    Me.lbl_Name15a.Text = "Name 15a"
    '
    'flag_15a
    '
    Me.flag_15a.Location = New System.Drawing.Point(31, 923)
    Me.flag_15a.Name = "flag_15a"
    Me.flag_15a.Size = New System.Drawing.Size(32, 20)
    Me.flag_15a.TabIndex = 728
    Me.flag_15a.TabStop = False
    '
    'lbl_No15
    '
    Me.lbl_No15.AutoSize = True
    Me.lbl_No15.Location = New System.Drawing.Point(12, 937)
    Me.lbl_No15.Name = "lbl_No15"
    Me.lbl_No15.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No15.TabIndex = 727
    Me.lbl_No15.Text = "15"
    '
    'ln15
    '
    Me.ln15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln15.Location = New System.Drawing.Point(12, 970)
    Me.ln15.Name = "ln15"
    Me.ln15.Size = New System.Drawing.Size(250, 1)
    Me.ln15.TabIndex = 726
    '
    'lbl_Name14b
    '
    Me.lbl_Name14b.AutoSize = True
    Me.lbl_Name14b.Location = New System.Drawing.Point(69, 890)
    Me.lbl_Name14b.Name = "lbl_Name14b"
    Me.lbl_Name14b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name14b.TabIndex = 725
    Me.lbl_Name14b.Text = "Name 14b"
    '
    'flag_14b
    '
    Me.flag_14b.Location = New System.Drawing.Point(31, 883)
    Me.flag_14b.Name = "flag_14b"
    Me.flag_14b.Size = New System.Drawing.Size(32, 20)
    Me.flag_14b.TabIndex = 724
    Me.flag_14b.TabStop = False
    '
    'lbl_Name14a
    '
    Me.lbl_Name14a.AutoSize = True
    Me.lbl_Name14a.Location = New System.Drawing.Point(69, 867)
    Me.lbl_Name14a.Name = "lbl_Name14a"
    Me.lbl_Name14a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name14a.TabIndex = 723
    Me.lbl_Name14a.Text = "Name 14a"
    '
    'flag_14a
    '
    Me.flag_14a.Location = New System.Drawing.Point(31, 860)
    Me.flag_14a.Name = "flag_14a"
    Me.flag_14a.Size = New System.Drawing.Size(32, 20)
    Me.flag_14a.TabIndex = 722
    Me.flag_14a.TabStop = False
    '
    'lbl_No14
    '
    Me.lbl_No14.AutoSize = True
    Me.lbl_No14.Location = New System.Drawing.Point(12, 874)
    Me.lbl_No14.Name = "lbl_No14"
    Me.lbl_No14.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No14.TabIndex = 721
    Me.lbl_No14.Text = "14"
    '
    'ln14
    '
    Me.ln14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln14.Location = New System.Drawing.Point(12, 907)
    Me.ln14.Name = "ln14"
    Me.ln14.Size = New System.Drawing.Size(250, 1)
    Me.ln14.TabIndex = 720
    '
    'lbl_Name13b
    '
    Me.lbl_Name13b.AutoSize = True
    Me.lbl_Name13b.Location = New System.Drawing.Point(69, 826)
    Me.lbl_Name13b.Name = "lbl_Name13b"
    Me.lbl_Name13b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name13b.TabIndex = 719
    Me.lbl_Name13b.Text = "Name 13b"
    '
    'flag_13b
    '
    Me.flag_13b.Location = New System.Drawing.Point(31, 819)
    Me.flag_13b.Name = "flag_13b"
    Me.flag_13b.Size = New System.Drawing.Size(32, 20)
    Me.flag_13b.TabIndex = 718
    Me.flag_13b.TabStop = False
    '
    'ln71
    '
    Me.ln71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln71.Location = New System.Drawing.Point(263, 876)
    Me.ln71.Name = "ln71"
    Me.ln71.Size = New System.Drawing.Size(250, 1)
    Me.ln71.TabIndex = 717
    '
    'h7
    '
    Me.h7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h7.Location = New System.Drawing.Point(262, 843)
    Me.h7.Name = "h7"
    Me.h7.Size = New System.Drawing.Size(1, 65)
    Me.h7.TabIndex = 716
    '
    'lbl_Name13a
    '
    Me.lbl_Name13a.AutoSize = True
    Me.lbl_Name13a.Location = New System.Drawing.Point(69, 803)
    Me.lbl_Name13a.Name = "lbl_Name13a"
    Me.lbl_Name13a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name13a.TabIndex = 715
    Me.lbl_Name13a.Text = "Name 13a"
    '
    'flag_13a
    '
    Me.flag_13a.Location = New System.Drawing.Point(31, 796)
    Me.flag_13a.Name = "flag_13a"
    Me.flag_13a.Size = New System.Drawing.Size(32, 20)
    Me.flag_13a.TabIndex = 714
    Me.flag_13a.TabStop = False
    '
    'lbl_No13
    '
    Me.lbl_No13.AutoSize = True
    Me.lbl_No13.Location = New System.Drawing.Point(12, 810)
    Me.lbl_No13.Name = "lbl_No13"
    Me.lbl_No13.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No13.TabIndex = 713
    Me.lbl_No13.Text = "13"
    '
    'ln13
    '
    Me.ln13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln13.Location = New System.Drawing.Point(12, 843)
    Me.ln13.Name = "ln13"
    Me.ln13.Size = New System.Drawing.Size(250, 1)
    Me.ln13.TabIndex = 712
    '
    'sc70
    '
    Me.sc70.AutoSize = True
    Me.sc70.Location = New System.Drawing.Point(279, 757)
    Me.sc70.Name = "sc70"
    Me.sc70.Size = New System.Drawing.Size(94, 13)
    Me.sc70.TabIndex = 673
    Me.sc70.Text = "21-11 11-21 21-19"
    '
    'lbl_Name70b
    '
    Me.lbl_Name70b.AutoSize = True
    Me.lbl_Name70b.Location = New System.Drawing.Point(317, 730)
    Me.lbl_Name70b.Name = "lbl_Name70b"
    Me.lbl_Name70b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name70b.TabIndex = 672
    Me.lbl_Name70b.Text = "Name 70b"
    '
    'flag_70b
    '
    Me.flag_70b.Location = New System.Drawing.Point(279, 723)
    Me.flag_70b.Name = "flag_70b"
    Me.flag_70b.Size = New System.Drawing.Size(32, 20)
    Me.flag_70b.TabIndex = 671
    Me.flag_70b.TabStop = False
    '
    'lbl_Name70a
    '
    Me.lbl_Name70a.AutoSize = True
    Me.lbl_Name70a.Location = New System.Drawing.Point(317, 707)
    Me.lbl_Name70a.Name = "lbl_Name70a"
    Me.lbl_Name70a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name70a.TabIndex = 670
    Me.lbl_Name70a.Text = "Name 70a"
    '
    'flag_70a
    '
    Me.flag_70a.Location = New System.Drawing.Point(279, 700)
    Me.flag_70a.Name = "flag_70a"
    Me.flag_70a.Size = New System.Drawing.Size(32, 20)
    Me.flag_70a.TabIndex = 669
    Me.flag_70a.TabStop = False
    '
    'sc69
    '
    Me.sc69.AutoSize = True
    Me.sc69.Location = New System.Drawing.Point(276, 630)
    Me.sc69.Name = "sc69"
    Me.sc69.Size = New System.Drawing.Size(94, 13)
    Me.sc69.TabIndex = 668
    Me.sc69.Text = "21-11 11-21 21-19"
    '
    'lbl_Name69b
    '
    Me.lbl_Name69b.AutoSize = True
    Me.lbl_Name69b.Location = New System.Drawing.Point(317, 603)
    Me.lbl_Name69b.Name = "lbl_Name69b"
    Me.lbl_Name69b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name69b.TabIndex = 667
    Me.lbl_Name69b.Text = "Name 69b"
    '
    'flag_69b
    '
    Me.flag_69b.Location = New System.Drawing.Point(279, 596)
    Me.flag_69b.Name = "flag_69b"
    Me.flag_69b.Size = New System.Drawing.Size(32, 20)
    Me.flag_69b.TabIndex = 666
    Me.flag_69b.TabStop = False
    '
    'lbl_Name69a
    '
    Me.lbl_Name69a.AutoSize = True
    Me.lbl_Name69a.Location = New System.Drawing.Point(317, 580)
    Me.lbl_Name69a.Name = "lbl_Name69a"
    Me.lbl_Name69a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name69a.TabIndex = 665
    Me.lbl_Name69a.Text = "Name 69a"
    '
    'flag_69a
    '
    Me.flag_69a.Location = New System.Drawing.Point(279, 573)
    Me.flag_69a.Name = "flag_69a"
    Me.flag_69a.Size = New System.Drawing.Size(32, 20)
    Me.flag_69a.TabIndex = 664
    Me.flag_69a.TabStop = False
    '
    'h35
    '
    Me.h35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h35.Location = New System.Drawing.Point(512, 624)
    Me.h35.Name = "h35"
    Me.h35.Size = New System.Drawing.Size(1, 127)
    Me.h35.TabIndex = 663
    '
    'lbl_Name12b
    '
    Me.lbl_Name12b.AutoSize = True
    Me.lbl_Name12b.Location = New System.Drawing.Point(69, 764)
    Me.lbl_Name12b.Name = "lbl_Name12b"
    Me.lbl_Name12b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name12b.TabIndex = 662
    Me.lbl_Name12b.Text = "Name 12b"
    '
    'flag_12b
    '
    Me.flag_12b.Location = New System.Drawing.Point(31, 757)
    Me.flag_12b.Name = "flag_12b"
    Me.flag_12b.Size = New System.Drawing.Size(32, 20)
    Me.flag_12b.TabIndex = 661
    Me.flag_12b.TabStop = False
    '
    'lbl_Name12a
    '
    Me.lbl_Name12a.AutoSize = True
    Me.lbl_Name12a.Location = New System.Drawing.Point(69, 741)
    Me.lbl_Name12a.Name = "lbl_Name12a"
    Me.lbl_Name12a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name12a.TabIndex = 660
    Me.lbl_Name12a.Text = "Name 12a"
    '
    'flag_12a
    '
    Me.flag_12a.Location = New System.Drawing.Point(31, 734)
    Me.flag_12a.Name = "flag_12a"
    Me.flag_12a.Size = New System.Drawing.Size(32, 20)
    Me.flag_12a.TabIndex = 659
    Me.flag_12a.TabStop = False
    '
    'lbl_No12
    '
    Me.lbl_No12.AutoSize = True
    Me.lbl_No12.Location = New System.Drawing.Point(12, 748)
    Me.lbl_No12.Name = "lbl_No12"
    Me.lbl_No12.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No12.TabIndex = 658
    Me.lbl_No12.Text = "12"
    '
    'ln12
    '
    Me.ln12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln12.Location = New System.Drawing.Point(12, 781)
    Me.ln12.Name = "ln12"
    Me.ln12.Size = New System.Drawing.Size(250, 1)
    Me.ln12.TabIndex = 657
    '
    'lbl_Name11b
    '
    Me.lbl_Name11b.AutoSize = True
    Me.lbl_Name11b.Location = New System.Drawing.Point(69, 700)
    Me.lbl_Name11b.Name = "lbl_Name11b"
    Me.lbl_Name11b.Size = New System.Drawing.Size(53, 13)
    Me.lbl_Name11b.TabIndex = 656
    Me.lbl_Name11b.Text = "Name11b"
    '
    'flag_11b
    '
    Me.flag_11b.Location = New System.Drawing.Point(31, 693)
    Me.flag_11b.Name = "flag_11b"
    Me.flag_11b.Size = New System.Drawing.Size(32, 20)
    Me.flag_11b.TabIndex = 655
    Me.flag_11b.TabStop = False
    '
    'ln70
    '
    Me.ln70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln70.Location = New System.Drawing.Point(263, 750)
    Me.ln70.Name = "ln70"
    Me.ln70.Size = New System.Drawing.Size(250, 1)
    Me.ln70.TabIndex = 654
    '
    'h6
    '
    Me.h6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h6.Location = New System.Drawing.Point(262, 717)
    Me.h6.Name = "h6"
    Me.h6.Size = New System.Drawing.Size(1, 65)
    Me.h6.TabIndex = 653
    '
    'lbl_Name11a
    '
    Me.lbl_Name11a.AutoSize = True
    Me.lbl_Name11a.Location = New System.Drawing.Point(69, 677)
    Me.lbl_Name11a.Name = "lbl_Name11a"
    Me.lbl_Name11a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name11a.TabIndex = 652
    Me.lbl_Name11a.Text = "Name 11a"
    '
    'flag_11a
    '
    Me.flag_11a.Location = New System.Drawing.Point(31, 670)
    Me.flag_11a.Name = "flag_11a"
    Me.flag_11a.Size = New System.Drawing.Size(32, 20)
    Me.flag_11a.TabIndex = 651
    Me.flag_11a.TabStop = False
    '
    'lbl_No11
    '
    Me.lbl_No11.AutoSize = True
    Me.lbl_No11.Location = New System.Drawing.Point(12, 684)
    Me.lbl_No11.Name = "lbl_No11"
    Me.lbl_No11.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No11.TabIndex = 650
    Me.lbl_No11.Text = "11"
    '
    'ln11
    '
    Me.ln11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln11.Location = New System.Drawing.Point(12, 717)
    Me.ln11.Name = "ln11"
    Me.ln11.Size = New System.Drawing.Size(250, 1)
    Me.ln11.TabIndex = 649
    '
    'lbl_Name10b
    '
    Me.lbl_Name10b.AutoSize = True
    Me.lbl_Name10b.Location = New System.Drawing.Point(69, 637)
    Me.lbl_Name10b.Name = "lbl_Name10b"
    Me.lbl_Name10b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name10b.TabIndex = 648
    Me.lbl_Name10b.Text = "Name 10b"
    '
    'flag_10b
    '
    Me.flag_10b.Location = New System.Drawing.Point(31, 630)
    Me.flag_10b.Name = "flag_10b"
    Me.flag_10b.Size = New System.Drawing.Size(32, 20)
    Me.flag_10b.TabIndex = 647
    Me.flag_10b.TabStop = False
    '
    'lbl_Name10a
    '
    Me.lbl_Name10a.AutoSize = True
    Me.lbl_Name10a.Location = New System.Drawing.Point(69, 614)
    Me.lbl_Name10a.Name = "lbl_Name10a"
    Me.lbl_Name10a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name10a.TabIndex = 646
    Me.lbl_Name10a.Text = "Name 10a"
    '
    'flag_10a
    '
    Me.flag_10a.Location = New System.Drawing.Point(31, 607)
    Me.flag_10a.Name = "flag_10a"
    Me.flag_10a.Size = New System.Drawing.Size(32, 20)
    Me.flag_10a.TabIndex = 645
    Me.flag_10a.TabStop = False
    '
    'lbl_No10
    '
    Me.lbl_No10.AutoSize = True
    Me.lbl_No10.Location = New System.Drawing.Point(12, 621)
    Me.lbl_No10.Name = "lbl_No10"
    Me.lbl_No10.Size = New System.Drawing.Size(19, 13)
    Me.lbl_No10.TabIndex = 644
    Me.lbl_No10.Text = "10"
    '
    'ln10
    '
    Me.ln10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln10.Location = New System.Drawing.Point(12, 654)
    Me.ln10.Name = "ln10"
    Me.ln10.Size = New System.Drawing.Size(250, 1)
    Me.ln10.TabIndex = 643
    '
    'lbl_Name9b
    '
    Me.lbl_Name9b.AutoSize = True
    Me.lbl_Name9b.Location = New System.Drawing.Point(69, 573)
    Me.lbl_Name9b.Name = "lbl_Name9b"
    Me.lbl_Name9b.Size = New System.Drawing.Size(50, 13)
    Me.lbl_Name9b.TabIndex = 642
    Me.lbl_Name9b.Text = "Name 9b"
    '
    'flag_9b
    '
    Me.flag_9b.Location = New System.Drawing.Point(31, 566)
    Me.flag_9b.Name = "flag_9b"
    Me.flag_9b.Size = New System.Drawing.Size(32, 20)
    Me.flag_9b.TabIndex = 641
    Me.flag_9b.TabStop = False
    '
    'ln69
    '
    Me.ln69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln69.Location = New System.Drawing.Point(263, 623)
    Me.ln69.Name = "ln69"
    Me.ln69.Size = New System.Drawing.Size(250, 1)
    Me.ln69.TabIndex = 640
    '
    'h5
    '
    Me.h5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h5.Location = New System.Drawing.Point(262, 590)
    Me.h5.Name = "h5"
    Me.h5.Size = New System.Drawing.Size(1, 65)
    Me.h5.TabIndex = 639
    '
    'lbl_Name9a
    '
    Me.lbl_Name9a.AutoSize = True
    Me.lbl_Name9a.Location = New System.Drawing.Point(69, 550)
    Me.lbl_Name9a.Name = "lbl_Name9a"
    Me.lbl_Name9a.Size = New System.Drawing.Size(50, 13)
    Me.lbl_Name9a.TabIndex = 638
    Me.lbl_Name9a.Text = "Name 9a"
    '
    'flag_9a
    '
    Me.flag_9a.Location = New System.Drawing.Point(31, 543)
    Me.flag_9a.Name = "flag_9a"
    Me.flag_9a.Size = New System.Drawing.Size(32, 20)
    Me.flag_9a.TabIndex = 637
    Me.flag_9a.TabStop = False
    '
    'lbl_No9
    '
    Me.lbl_No9.AutoSize = True
    Me.lbl_No9.Location = New System.Drawing.Point(12, 557)
    Me.lbl_No9.Name = "lbl_No9"
    Me.lbl_No9.Size = New System.Drawing.Size(13, 13)
    Me.lbl_No9.TabIndex = 636
    Me.lbl_No9.Text = "9"
    '
    'ln9
    '
    Me.ln9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln9.Location = New System.Drawing.Point(12, 590)
    Me.ln9.Name = "ln9"
    Me.ln9.Size = New System.Drawing.Size(250, 1)
    Me.ln9.TabIndex = 635
    '
    'sc68
    '
    Me.sc68.AutoSize = True
    Me.sc68.Location = New System.Drawing.Point(279, 503)
    Me.sc68.Name = "sc68"
    Me.sc68.Size = New System.Drawing.Size(94, 13)
    Me.sc68.TabIndex = 634
    Me.sc68.Text = "21-11 11-21 21-19"
    '
    'lbl_Name68b
    '
    Me.lbl_Name68b.AutoSize = True
    Me.lbl_Name68b.Location = New System.Drawing.Point(317, 476)
    Me.lbl_Name68b.Name = "lbl_Name68b"
    Me.lbl_Name68b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name68b.TabIndex = 633
    Me.lbl_Name68b.Text = "Name 68b"
    '
    'flag_68b
    '
    Me.flag_68b.Location = New System.Drawing.Point(279, 469)
    Me.flag_68b.Name = "flag_68b"
    Me.flag_68b.Size = New System.Drawing.Size(32, 20)
    Me.flag_68b.TabIndex = 632
    Me.flag_68b.TabStop = False
    '
    'lbl_Name68a
    '
    Me.lbl_Name68a.AutoSize = True
    Me.lbl_Name68a.Location = New System.Drawing.Point(317, 453)
    Me.lbl_Name68a.Name = "lbl_Name68a"
    Me.lbl_Name68a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name68a.TabIndex = 631
    Me.lbl_Name68a.Text = "Name 68a"
    '
    'flag_68a
    '
    Me.flag_68a.Location = New System.Drawing.Point(279, 446)
    Me.flag_68a.Name = "flag_68a"
    Me.flag_68a.Size = New System.Drawing.Size(32, 20)
    Me.flag_68a.TabIndex = 630
    Me.flag_68a.TabStop = False
    '
    'sc67
    '
    Me.sc67.AutoSize = True
    Me.sc67.Location = New System.Drawing.Point(276, 376)
    Me.sc67.Name = "sc67"
    Me.sc67.Size = New System.Drawing.Size(94, 13)
    Me.sc67.TabIndex = 629
    Me.sc67.Text = "21-11 11-21 21-19"
    '
    'lbl_Name67b
    '
    Me.lbl_Name67b.AutoSize = True
    Me.lbl_Name67b.Location = New System.Drawing.Point(317, 349)
    Me.lbl_Name67b.Name = "lbl_Name67b"
    Me.lbl_Name67b.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name67b.TabIndex = 628
    Me.lbl_Name67b.Text = "Name 67b"
    '
    'flag_67b
    '
    Me.flag_67b.Location = New System.Drawing.Point(279, 342)
    Me.flag_67b.Name = "flag_67b"
    Me.flag_67b.Size = New System.Drawing.Size(32, 20)
    Me.flag_67b.TabIndex = 627
    Me.flag_67b.TabStop = False
    '
    'lbl_Name67a
    '
    Me.lbl_Name67a.AutoSize = True
    Me.lbl_Name67a.Location = New System.Drawing.Point(317, 326)
    Me.lbl_Name67a.Name = "lbl_Name67a"
    Me.lbl_Name67a.Size = New System.Drawing.Size(56, 13)
    Me.lbl_Name67a.TabIndex = 626
    Me.lbl_Name67a.Text = "Name 67a"
    '
    'flag_67a
    '
    Me.flag_67a.Location = New System.Drawing.Point(279, 319)
    Me.flag_67a.Name = "flag_67a"
    Me.flag_67a.Size = New System.Drawing.Size(32, 20)
    Me.flag_67a.TabIndex = 625
    Me.flag_67a.TabStop = False
    '
    'h34
    '
    Me.h34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h34.Location = New System.Drawing.Point(512, 370)
    Me.h34.Name = "h34"
    Me.h34.Size = New System.Drawing.Size(1, 127)
    Me.h34.TabIndex = 624
    '
    'lbl_Name8b
    '
    Me.lbl_Name8b.AutoSize = True
    Me.lbl_Name8b.Location = New System.Drawing.Point(69, 510)
    Me.lbl_Name8b.Name = "lbl_Name8b"
    Me.lbl_Name8b.Size = New System.Drawing.Size(50, 13)
    Me.lbl_Name8b.TabIndex = 623
    Me.lbl_Name8b.Text = "Name 8b"
    '
    'flag_8b
    '
    Me.flag_8b.Location = New System.Drawing.Point(31, 503)
    Me.flag_8b.Name = "flag_8b"
    Me.flag_8b.Size = New System.Drawing.Size(32, 20)
    Me.flag_8b.TabIndex = 622
    Me.flag_8b.TabStop = False
    '
    'lbl_Name8a
    '
    Me.lbl_Name8a.AutoSize = True
    Me.lbl_Name8a.Location = New System.Drawing.Point(69, 487)
    Me.lbl_Name8a.Name = "lbl_Name8a"
    Me.lbl_Name8a.Size = New System.Drawing.Size(50, 13)
    Me.lbl_Name8a.TabIndex = 621
    Me.lbl_Name8a.Text = "Name 8a"
    '
    'flag_8a
    '
    Me.flag_8a.Location = New System.Drawing.Point(31, 480)
    Me.flag_8a.Name = "flag_8a"
    Me.flag_8a.Size = New System.Drawing.Size(32, 20)
    Me.flag_8a.TabIndex = 620
    Me.flag_8a.TabStop = False
    '
    'lbl_No8
    '
    Me.lbl_No8.AutoSize = True
    Me.lbl_No8.Location = New System.Drawing.Point(12, 494)
    Me.lbl_No8.Name = "lbl_No8"
    Me.lbl_No8.Size = New System.Drawing.Size(13, 13)
    Me.lbl_No8.TabIndex = 619
    Me.lbl_No8.Text = "8"
    '
    'ln8
    '
    Me.ln8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln8.Location = New System.Drawing.Point(12, 527)
    Me.ln8.Name = "ln8"
    Me.ln8.Size = New System.Drawing.Size(250, 1)
    Me.ln8.TabIndex = 618
    '
    'lbl_Name7b
    '
    Me.lbl_Name7b.AutoSize = True
    Me.lbl_Name7b.Location = New System.Drawing.Point(69, 446)
    Me.lbl_Name7b.Name = "lbl_Name7b"
    Me.lbl_Name7b.Size = New System.Drawing.Size(50, 13)
    Me.lbl_Name7b.TabIndex = 617
    Me.lbl_Name7b.Text = "Name 7b"
    '
    'flag_7b
    '
    Me.flag_7b.Location = New System.Drawing.Point(31, 439)
    Me.flag_7b.Name = "flag_7b"
    Me.flag_7b.Size = New System.Drawing.Size(32, 20)
    Me.flag_7b.TabIndex = 616
    Me.flag_7b.TabStop = False
    '
    'ln68
    '
    Me.ln68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln68.Location = New System.Drawing.Point(263, 496)
    Me.ln68.Name = "ln68"
    Me.ln68.Size = New System.Drawing.Size(250, 1)
    Me.ln68.TabIndex = 615
    '
    'h4
    '
    Me.h4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.h4.Location = New System.Drawing.Point(262, 463)
    Me.h4.Name = "h4"
    Me.h4.Size = New System.Drawing.Size(1, 65)
    Me.h4.TabIndex = 614
    '
    'lbl_Name7a
    '
    Me.lbl_Name7a.AutoSize = True
    Me.lbl_Name7a.Location = New System.Drawing.Point(69, 423)
    Me.lbl_Name7a.Name = "lbl_Name7a"
    Me.lbl_Name7a.Size = New System.Drawing.Size(50, 13)
    Me.lbl_Name7a.TabIndex = 613
    Me.lbl_Name7a.Text = "Name 7a"
    '
    'flag_7a
    '
    Me.flag_7a.Location = New System.Drawing.Point(31, 416)
    Me.flag_7a.Name = "flag_7a"
    Me.flag_7a.Size = New System.Drawing.Size(32, 20)
    Me.flag_7a.TabIndex = 612
    Me.flag_7a.TabStop = False
    '
    'lbl_No7
    '
    Me.lbl_No7.AutoSize = True
    Me.lbl_No7.Location = New System.Drawing.Point(12, 430)
    Me.lbl_No7.Name = "lbl_No7"
    Me.lbl_No7.Size = New System.Drawing.Size(13, 13)
    Me.lbl_No7.TabIndex = 611
    Me.lbl_No7.Text = "7"
    '
    'ln7
    '
    Me.ln7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ln7.Location = New System.Drawing.Point(12, 463)
    Me.ln7.Name = "ln7"
    Me.ln7.Size = New System.Drawing.Size(250, 1)
    Me.ln7.TabIndex = 610
  End Sub

End Class
