Partial Public Class frmDrawSingle
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Panel_Draws.Controls.Add(Me.ln39)
        Me.Panel_Draws.Controls.Add(Me.h19)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name38)
        Me.Panel_Draws.Controls.Add(Me.flag_38)
        Me.Panel_Draws.Controls.Add(Me.lbl_No38)
        Me.Panel_Draws.Controls.Add(Me.ln38)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name37)
        Me.Panel_Draws.Controls.Add(Me.flag_37)
        Me.Panel_Draws.Controls.Add(Me.lbl_No37)
        Me.Panel_Draws.Controls.Add(Me.ln37)
        Me.Panel_Draws.Controls.Add(Me.h41)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name82)
        Me.Panel_Draws.Controls.Add(Me.flag_82)
        Me.Panel_Draws.Controls.Add(Me.ln82)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name81)
        Me.Panel_Draws.Controls.Add(Me.flag_81)
        Me.Panel_Draws.Controls.Add(Me.ln81)
        Me.Panel_Draws.Controls.Add(Me.h18)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name36)
        Me.Panel_Draws.Controls.Add(Me.flag_36)
        Me.Panel_Draws.Controls.Add(Me.lbl_No36)
        Me.Panel_Draws.Controls.Add(Me.ln36)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name35)
        Me.Panel_Draws.Controls.Add(Me.flag_35)
        Me.Panel_Draws.Controls.Add(Me.lbl_No35)
        Me.Panel_Draws.Controls.Add(Me.ln35)
        Me.Panel_Draws.Controls.Add(Me.h17)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name34)
        Me.Panel_Draws.Controls.Add(Me.flag_34)
        Me.Panel_Draws.Controls.Add(Me.lbl_No34)
        Me.Panel_Draws.Controls.Add(Me.ln34)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name33)
        Me.Panel_Draws.Controls.Add(Me.flag_33)
        Me.Panel_Draws.Controls.Add(Me.lbl_No33)
        Me.Panel_Draws.Controls.Add(Me.ln33)
        Me.Panel_Draws.Controls.Add(Me.h58)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name116)
        Me.Panel_Draws.Controls.Add(Me.flag_116)
        Me.Panel_Draws.Controls.Add(Me.ln116)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name115)
        Me.Panel_Draws.Controls.Add(Me.flag_115)
        Me.Panel_Draws.Controls.Add(Me.ln115)
        Me.Panel_Draws.Controls.Add(Me.h52)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name104)
        Me.Panel_Draws.Controls.Add(Me.flag_104)
        Me.Panel_Draws.Controls.Add(Me.ln104)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name103)
        Me.Panel_Draws.Controls.Add(Me.flag_103)
        Me.Panel_Draws.Controls.Add(Me.ln103)
        Me.Panel_Draws.Controls.Add(Me.h40)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name80)
        Me.Panel_Draws.Controls.Add(Me.flag_80)
        Me.Panel_Draws.Controls.Add(Me.ln80)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name79)
        Me.Panel_Draws.Controls.Add(Me.flag_79)
        Me.Panel_Draws.Controls.Add(Me.ln79)
        Me.Panel_Draws.Controls.Add(Me.h16)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name32)
        Me.Panel_Draws.Controls.Add(Me.flag_32)
        Me.Panel_Draws.Controls.Add(Me.lbl_No32)
        Me.Panel_Draws.Controls.Add(Me.ln32)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name31)
        Me.Panel_Draws.Controls.Add(Me.flag_31)
        Me.Panel_Draws.Controls.Add(Me.lbl_No31)
        Me.Panel_Draws.Controls.Add(Me.ln31)
        Me.Panel_Draws.Controls.Add(Me.h15)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name30)
        Me.Panel_Draws.Controls.Add(Me.flag_30)
        Me.Panel_Draws.Controls.Add(Me.lbl_No30)
        Me.Panel_Draws.Controls.Add(Me.ln30)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name29)
        Me.Panel_Draws.Controls.Add(Me.flag_29)
        Me.Panel_Draws.Controls.Add(Me.lbl_No29)
        Me.Panel_Draws.Controls.Add(Me.ln29)
        Me.Panel_Draws.Controls.Add(Me.h39)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name78)
        Me.Panel_Draws.Controls.Add(Me.flag_78)
        Me.Panel_Draws.Controls.Add(Me.ln78)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name77)
        Me.Panel_Draws.Controls.Add(Me.flag_77)
        Me.Panel_Draws.Controls.Add(Me.ln77)
        Me.Panel_Draws.Controls.Add(Me.h14)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name28)
        Me.Panel_Draws.Controls.Add(Me.flag_28)
        Me.Panel_Draws.Controls.Add(Me.lbl_No28)
        Me.Panel_Draws.Controls.Add(Me.ln28)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name27)
        Me.Panel_Draws.Controls.Add(Me.flag_27)
        Me.Panel_Draws.Controls.Add(Me.lbl_No27)
        Me.Panel_Draws.Controls.Add(Me.ln27)
        Me.Panel_Draws.Controls.Add(Me.h13)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name26)
        Me.Panel_Draws.Controls.Add(Me.flag_26)
        Me.Panel_Draws.Controls.Add(Me.lbl_No26)
        Me.Panel_Draws.Controls.Add(Me.ln26)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name25)
        Me.Panel_Draws.Controls.Add(Me.flag_25)
        Me.Panel_Draws.Controls.Add(Me.lbl_No25)
        Me.Panel_Draws.Controls.Add(Me.ln25)
        Me.Panel_Draws.Controls.Add(Me.h51)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name102)
        Me.Panel_Draws.Controls.Add(Me.flag_102)
        Me.Panel_Draws.Controls.Add(Me.ln102)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name101)
        Me.Panel_Draws.Controls.Add(Me.flag_101)
        Me.Panel_Draws.Controls.Add(Me.ln101)
        Me.Panel_Draws.Controls.Add(Me.h38)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name76)
        Me.Panel_Draws.Controls.Add(Me.flag_76)
        Me.Panel_Draws.Controls.Add(Me.ln76)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name75)
        Me.Panel_Draws.Controls.Add(Me.flag_75)
        Me.Panel_Draws.Controls.Add(Me.ln75)
        Me.Panel_Draws.Controls.Add(Me.h12)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name24)
        Me.Panel_Draws.Controls.Add(Me.flag_24)
        Me.Panel_Draws.Controls.Add(Me.lbl_No24)
        Me.Panel_Draws.Controls.Add(Me.ln24)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name23)
        Me.Panel_Draws.Controls.Add(Me.flag_23)
        Me.Panel_Draws.Controls.Add(Me.lbl_No23)
        Me.Panel_Draws.Controls.Add(Me.ln23)
        Me.Panel_Draws.Controls.Add(Me.h11)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name22)
        Me.Panel_Draws.Controls.Add(Me.flag_22)
        Me.Panel_Draws.Controls.Add(Me.lbl_No22)
        Me.Panel_Draws.Controls.Add(Me.ln22)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name21)
        Me.Panel_Draws.Controls.Add(Me.flag_21)
        Me.Panel_Draws.Controls.Add(Me.lbl_No21)
        Me.Panel_Draws.Controls.Add(Me.ln21)
        Me.Panel_Draws.Controls.Add(Me.h37)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name74)
        Me.Panel_Draws.Controls.Add(Me.flag_74)
        Me.Panel_Draws.Controls.Add(Me.ln74)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name73)
        Me.Panel_Draws.Controls.Add(Me.flag_73)
        Me.Panel_Draws.Controls.Add(Me.ln73)
        Me.Panel_Draws.Controls.Add(Me.h10)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name20)
        Me.Panel_Draws.Controls.Add(Me.flag_20)
        Me.Panel_Draws.Controls.Add(Me.lbl_No20)
        Me.Panel_Draws.Controls.Add(Me.ln20)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name19)
        Me.Panel_Draws.Controls.Add(Me.flag_19)
        Me.Panel_Draws.Controls.Add(Me.lbl_No19)
        Me.Panel_Draws.Controls.Add(Me.ln19)
        Me.Panel_Draws.Controls.Add(Me.h9)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name18)
        Me.Panel_Draws.Controls.Add(Me.flag_18)
        Me.Panel_Draws.Controls.Add(Me.lbl_No18)
        Me.Panel_Draws.Controls.Add(Me.ln18)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name17)
        Me.Panel_Draws.Controls.Add(Me.flag_17)
        Me.Panel_Draws.Controls.Add(Me.lbl_No17)
        Me.Panel_Draws.Controls.Add(Me.ln17)
        Me.Panel_Draws.Controls.Add(Me.lbl_Quarter)
        Me.Panel_Draws.Controls.Add(Me.h57)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name114)
        Me.Panel_Draws.Controls.Add(Me.flag_114)
        Me.Panel_Draws.Controls.Add(Me.ln114)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name113)
        Me.Panel_Draws.Controls.Add(Me.flag_113)
        Me.Panel_Draws.Controls.Add(Me.ln113)
        Me.Panel_Draws.Controls.Add(Me.h50)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name100)
        Me.Panel_Draws.Controls.Add(Me.flag_100)
        Me.Panel_Draws.Controls.Add(Me.ln100)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name99)
        Me.Panel_Draws.Controls.Add(Me.flag_99)
        Me.Panel_Draws.Controls.Add(Me.ln99)
        Me.Panel_Draws.Controls.Add(Me.h36)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name72)
        Me.Panel_Draws.Controls.Add(Me.flag_72)
        Me.Panel_Draws.Controls.Add(Me.ln72)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name71)
        Me.Panel_Draws.Controls.Add(Me.flag_71)
        Me.Panel_Draws.Controls.Add(Me.ln71)
        Me.Panel_Draws.Controls.Add(Me.h8)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name16)
        Me.Panel_Draws.Controls.Add(Me.flag_16)
        Me.Panel_Draws.Controls.Add(Me.lbl_No16)
        Me.Panel_Draws.Controls.Add(Me.ln16)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name15)
        Me.Panel_Draws.Controls.Add(Me.flag_15)
        Me.Panel_Draws.Controls.Add(Me.lbl_No15)
        Me.Panel_Draws.Controls.Add(Me.ln15)
        Me.Panel_Draws.Controls.Add(Me.h7)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name14)
        Me.Panel_Draws.Controls.Add(Me.flag_14)
        Me.Panel_Draws.Controls.Add(Me.lbl_No14)
        Me.Panel_Draws.Controls.Add(Me.ln14)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name13)
        Me.Panel_Draws.Controls.Add(Me.flag_13)
        Me.Panel_Draws.Controls.Add(Me.lbl_No13)
        Me.Panel_Draws.Controls.Add(Me.ln13)
        Me.Panel_Draws.Controls.Add(Me.h35)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name70)
        Me.Panel_Draws.Controls.Add(Me.flag_70)
        Me.Panel_Draws.Controls.Add(Me.ln70)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name69)
        Me.Panel_Draws.Controls.Add(Me.flag_69)
        Me.Panel_Draws.Controls.Add(Me.ln69)
        Me.Panel_Draws.Controls.Add(Me.h6)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name12)
        Me.Panel_Draws.Controls.Add(Me.flag_12)
        Me.Panel_Draws.Controls.Add(Me.lbl_No12)
        Me.Panel_Draws.Controls.Add(Me.ln12)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name11)
        Me.Panel_Draws.Controls.Add(Me.flag_11)
        Me.Panel_Draws.Controls.Add(Me.lbl_No11)
        Me.Panel_Draws.Controls.Add(Me.ln11)
        Me.Panel_Draws.Controls.Add(Me.h5)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name10)
        Me.Panel_Draws.Controls.Add(Me.flag_10)
        Me.Panel_Draws.Controls.Add(Me.lbl_No10)
        Me.Panel_Draws.Controls.Add(Me.ln10)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name9)
        Me.Panel_Draws.Controls.Add(Me.flag_9)
        Me.Panel_Draws.Controls.Add(Me.lbl_No9)
        Me.Panel_Draws.Controls.Add(Me.ln9)
        Me.Panel_Draws.Controls.Add(Me.lbl_Round3)
        Me.Panel_Draws.Controls.Add(Me.h49)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name98)
        Me.Panel_Draws.Controls.Add(Me.flag_98)
        Me.Panel_Draws.Controls.Add(Me.ln98)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name97)
        Me.Panel_Draws.Controls.Add(Me.flag_97)
        Me.Panel_Draws.Controls.Add(Me.ln97)
        Me.Panel_Draws.Controls.Add(Me.h34)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name68)
        Me.Panel_Draws.Controls.Add(Me.flag_68)
        Me.Panel_Draws.Controls.Add(Me.ln68)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name67)
        Me.Panel_Draws.Controls.Add(Me.flag_67)
        Me.Panel_Draws.Controls.Add(Me.ln67)
        Me.Panel_Draws.Controls.Add(Me.h4)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name8)
        Me.Panel_Draws.Controls.Add(Me.flag_8)
        Me.Panel_Draws.Controls.Add(Me.lbl_No8)
        Me.Panel_Draws.Controls.Add(Me.ln8)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name7)
        Me.Panel_Draws.Controls.Add(Me.flag_7)
        Me.Panel_Draws.Controls.Add(Me.lbl_No7)
        Me.Panel_Draws.Controls.Add(Me.ln7)
        Me.Panel_Draws.Controls.Add(Me.h3)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name6)
        Me.Panel_Draws.Controls.Add(Me.flag_6)
        Me.Panel_Draws.Controls.Add(Me.lbl_No6)
        Me.Panel_Draws.Controls.Add(Me.ln6)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name5)
        Me.Panel_Draws.Controls.Add(Me.flag_5)
        Me.Panel_Draws.Controls.Add(Me.lbl_No5)
        Me.Panel_Draws.Controls.Add(Me.ln5)
        Me.Panel_Draws.Controls.Add(Me.lbl_Round2)
        Me.Panel_Draws.Controls.Add(Me.h33)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name66)
        Me.Panel_Draws.Controls.Add(Me.flag_66)
        Me.Panel_Draws.Controls.Add(Me.ln66)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name65)
        Me.Panel_Draws.Controls.Add(Me.flag_65)
        Me.Panel_Draws.Controls.Add(Me.ln65)
        Me.Panel_Draws.Controls.Add(Me.h2)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name4)
        Me.Panel_Draws.Controls.Add(Me.flag_4)
        Me.Panel_Draws.Controls.Add(Me.lbl_No4)
        Me.Panel_Draws.Controls.Add(Me.ln4)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name3)
        Me.Panel_Draws.Controls.Add(Me.flag_3)
        Me.Panel_Draws.Controls.Add(Me.lbl_No3)
        Me.Panel_Draws.Controls.Add(Me.ln3)
        Me.Panel_Draws.Controls.Add(Me.h1)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name2)
        Me.Panel_Draws.Controls.Add(Me.flag_2)
        Me.Panel_Draws.Controls.Add(Me.lbl_No2)
        Me.Panel_Draws.Controls.Add(Me.ln2)
        Me.Panel_Draws.Controls.Add(Me.lbl_Name1)
        Me.Panel_Draws.Controls.Add(Me.flag_1)
        Me.Panel_Draws.Controls.Add(Me.lbl_No1)
        Me.Panel_Draws.Controls.Add(Me.ln1)
        Me.Panel_Draws.Controls.Add(Me.lbl_Round1)
        Me.Panel_Draws.Controls.Add(Me.ln0)
        Me.Panel_Draws.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Draws.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Draws.Name = "Panel_Draws"
        Me.Panel_Draws.Size = New System.Drawing.Size(792, 521)
        Me.Panel_Draws.TabIndex = 0
        '
        'sc80
        '
        Me.sc80.AutoSize = True
        Me.sc80.Location = New System.Drawing.Point(266, 1194)
        Me.sc80.Name = "sc80"
        Me.sc80.Size = New System.Drawing.Size(94, 13)
        Me.sc80.TabIndex = 582
        Me.sc80.Text = "21-11 11-21 21-19"
        '
        'sc79
        '
        Me.sc79.AutoSize = True
        Me.sc79.Location = New System.Drawing.Point(269, 1120)
        Me.sc79.Name = "sc79"
        Me.sc79.Size = New System.Drawing.Size(94, 13)
        Me.sc79.TabIndex = 581
        Me.sc79.Text = "21-11 11-21 21-19"
        '
        'sc78
        '
        Me.sc78.AutoSize = True
        Me.sc78.Location = New System.Drawing.Point(269, 1046)
        Me.sc78.Name = "sc78"
        Me.sc78.Size = New System.Drawing.Size(94, 13)
        Me.sc78.TabIndex = 580
        Me.sc78.Text = "21-11 11-21 21-19"
        '
        'sc77
        '
        Me.sc77.AutoSize = True
        Me.sc77.Location = New System.Drawing.Point(269, 972)
        Me.sc77.Name = "sc77"
        Me.sc77.Size = New System.Drawing.Size(94, 13)
        Me.sc77.TabIndex = 579
        Me.sc77.Text = "21-11 11-21 21-19"
        '
        'sc76
        '
        Me.sc76.AutoSize = True
        Me.sc76.Location = New System.Drawing.Point(269, 898)
        Me.sc76.Name = "sc76"
        Me.sc76.Size = New System.Drawing.Size(94, 13)
        Me.sc76.TabIndex = 578
        Me.sc76.Text = "21-11 11-21 21-19"
        '
        'sc75
        '
        Me.sc75.AutoSize = True
        Me.sc75.Location = New System.Drawing.Point(269, 824)
        Me.sc75.Name = "sc75"
        Me.sc75.Size = New System.Drawing.Size(94, 13)
        Me.sc75.TabIndex = 577
        Me.sc75.Text = "21-11 11-21 21-19"
        '
        'sc74
        '
        Me.sc74.AutoSize = True
        Me.sc74.Location = New System.Drawing.Point(269, 750)
        Me.sc74.Name = "sc74"
        Me.sc74.Size = New System.Drawing.Size(94, 13)
        Me.sc74.TabIndex = 576
        Me.sc74.Text = "21-11 11-21 21-19"
        '
        'sc73
        '
        Me.sc73.AutoSize = True
        Me.sc73.Location = New System.Drawing.Point(269, 676)
        Me.sc73.Name = "sc73"
        Me.sc73.Size = New System.Drawing.Size(94, 13)
        Me.sc73.TabIndex = 575
        Me.sc73.Text = "21-11 11-21 21-19"
        '
        'sc72
        '
        Me.sc72.AutoSize = True
        Me.sc72.Location = New System.Drawing.Point(269, 602)
        Me.sc72.Name = "sc72"
        Me.sc72.Size = New System.Drawing.Size(94, 13)
        Me.sc72.TabIndex = 574
        Me.sc72.Text = "21-11 11-21 21-19"
        '
        'sc71
        '
        Me.sc71.AutoSize = True
        Me.sc71.Location = New System.Drawing.Point(269, 528)
        Me.sc71.Name = "sc71"
        Me.sc71.Size = New System.Drawing.Size(94, 13)
        Me.sc71.TabIndex = 573
        Me.sc71.Text = "21-11 11-21 21-19"
        '
        'sc70
        '
        Me.sc70.AutoSize = True
        Me.sc70.Location = New System.Drawing.Point(269, 454)
        Me.sc70.Name = "sc70"
        Me.sc70.Size = New System.Drawing.Size(94, 13)
        Me.sc70.TabIndex = 572
        Me.sc70.Text = "21-11 11-21 21-19"
        '
        'sc69
        '
        Me.sc69.AutoSize = True
        Me.sc69.Location = New System.Drawing.Point(269, 380)
        Me.sc69.Name = "sc69"
        Me.sc69.Size = New System.Drawing.Size(94, 13)
        Me.sc69.TabIndex = 571
        Me.sc69.Text = "21-11 11-21 21-19"
        '
        'sc68
        '
        Me.sc68.AutoSize = True
        Me.sc68.Location = New System.Drawing.Point(269, 306)
        Me.sc68.Name = "sc68"
        Me.sc68.Size = New System.Drawing.Size(94, 13)
        Me.sc68.TabIndex = 570
        Me.sc68.Text = "21-11 11-21 21-19"
        '
        'sc67
        '
        Me.sc67.AutoSize = True
        Me.sc67.Location = New System.Drawing.Point(266, 232)
        Me.sc67.Name = "sc67"
        Me.sc67.Size = New System.Drawing.Size(94, 13)
        Me.sc67.TabIndex = 569
        Me.sc67.Text = "21-11 11-21 21-19"
        '
        'sc66
        '
        Me.sc66.AutoSize = True
        Me.sc66.Location = New System.Drawing.Point(269, 162)
        Me.sc66.Name = "sc66"
        Me.sc66.Size = New System.Drawing.Size(94, 13)
        Me.sc66.TabIndex = 568
        Me.sc66.Text = "21-11 11-21 21-19"
        '
        'sc65
        '
        Me.sc65.AutoSize = True
        Me.sc65.Location = New System.Drawing.Point(269, 84)
        Me.sc65.Name = "sc65"
        Me.sc65.Size = New System.Drawing.Size(94, 13)
        Me.sc65.TabIndex = 567
        Me.sc65.Text = "21-11 11-21 21-19"
        '
        'sc104
        '
        Me.sc104.AutoSize = True
        Me.sc104.Location = New System.Drawing.Point(520, 1161)
        Me.sc104.Name = "sc104"
        Me.sc104.Size = New System.Drawing.Size(94, 13)
        Me.sc104.TabIndex = 566
        Me.sc104.Text = "21-11 11-21 21-19"
        '
        'sc103
        '
        Me.sc103.AutoSize = True
        Me.sc103.Location = New System.Drawing.Point(520, 1013)
        Me.sc103.Name = "sc103"
        Me.sc103.Size = New System.Drawing.Size(94, 13)
        Me.sc103.TabIndex = 565
        Me.sc103.Text = "21-11 11-21 21-19"
        '
        'sc102
        '
        Me.sc102.AutoSize = True
        Me.sc102.Location = New System.Drawing.Point(520, 865)
        Me.sc102.Name = "sc102"
        Me.sc102.Size = New System.Drawing.Size(94, 13)
        Me.sc102.TabIndex = 564
        Me.sc102.Text = "21-11 11-21 21-19"
        '
        'sc101
        '
        Me.sc101.AutoSize = True
        Me.sc101.Location = New System.Drawing.Point(520, 717)
        Me.sc101.Name = "sc101"
        Me.sc101.Size = New System.Drawing.Size(94, 13)
        Me.sc101.TabIndex = 563
        Me.sc101.Text = "21-11 11-21 21-19"
        '
        'sc100
        '
        Me.sc100.AutoSize = True
        Me.sc100.Location = New System.Drawing.Point(520, 569)
        Me.sc100.Name = "sc100"
        Me.sc100.Size = New System.Drawing.Size(94, 13)
        Me.sc100.TabIndex = 562
        Me.sc100.Text = "21-11 11-21 21-19"
        '
        'sc99
        '
        Me.sc99.AutoSize = True
        Me.sc99.Location = New System.Drawing.Point(520, 421)
        Me.sc99.Name = "sc99"
        Me.sc99.Size = New System.Drawing.Size(94, 13)
        Me.sc99.TabIndex = 561
        Me.sc99.Text = "21-11 11-21 21-19"
        '
        'sc98
        '
        Me.sc98.AutoSize = True
        Me.sc98.Location = New System.Drawing.Point(520, 273)
        Me.sc98.Name = "sc98"
        Me.sc98.Size = New System.Drawing.Size(94, 13)
        Me.sc98.TabIndex = 560
        Me.sc98.Text = "21-11 11-21 21-19"
        '
        'sc97
        '
        Me.sc97.AutoSize = True
        Me.sc97.Location = New System.Drawing.Point(520, 125)
        Me.sc97.Name = "sc97"
        Me.sc97.Size = New System.Drawing.Size(94, 13)
        Me.sc97.TabIndex = 559
        Me.sc97.Text = "21-11 11-21 21-19"
        '
        'sc116
        '
        Me.sc116.AutoSize = True
        Me.sc116.Location = New System.Drawing.Point(771, 1086)
        Me.sc116.Name = "sc116"
        Me.sc116.Size = New System.Drawing.Size(94, 13)
        Me.sc116.TabIndex = 558
        Me.sc116.Text = "21-11 11-21 21-19"
        '
        'sc115
        '
        Me.sc115.AutoSize = True
        Me.sc115.Location = New System.Drawing.Point(771, 789)
        Me.sc115.Name = "sc115"
        Me.sc115.Size = New System.Drawing.Size(94, 13)
        Me.sc115.TabIndex = 557
        Me.sc115.Text = "21-11 11-21 21-19"
        '
        'sc114
        '
        Me.sc114.AutoSize = True
        Me.sc114.Location = New System.Drawing.Point(771, 494)
        Me.sc114.Name = "sc114"
        Me.sc114.Size = New System.Drawing.Size(94, 13)
        Me.sc114.TabIndex = 556
        Me.sc114.Text = "21-11 11-21 21-19"
        '
        'sc113
        '
        Me.sc113.AutoSize = True
        Me.sc113.Location = New System.Drawing.Point(771, 197)
        Me.sc113.Name = "sc113"
        Me.sc113.Size = New System.Drawing.Size(94, 13)
        Me.sc113.TabIndex = 555
        Me.sc113.Text = "21-11 11-21 21-19"
        '
        'sc122
        '
        Me.sc122.AutoSize = True
        Me.sc122.Location = New System.Drawing.Point(1022, 940)
        Me.sc122.Name = "sc122"
        Me.sc122.Size = New System.Drawing.Size(94, 13)
        Me.sc122.TabIndex = 554
        Me.sc122.Text = "21-11 11-21 21-19"
        '
        'sc121
        '
        Me.sc121.AutoSize = True
        Me.sc121.Location = New System.Drawing.Point(1022, 356)
        Me.sc121.Name = "sc121"
        Me.sc121.Size = New System.Drawing.Size(94, 13)
        Me.sc121.TabIndex = 553
        Me.sc121.Text = "21-11 11-21 21-19"
        '
        'sc127
        '
        Me.sc127.AutoSize = True
        Me.sc127.Location = New System.Drawing.Point(1524, 1237)
        Me.sc127.Name = "sc127"
        Me.sc127.Size = New System.Drawing.Size(94, 13)
        Me.sc127.TabIndex = 552
        Me.sc127.Text = "21-11 11-21 21-19"
        '
        'sc126
        '
        Me.sc126.AutoSize = True
        Me.sc126.Location = New System.Drawing.Point(1273, 1823)
        Me.sc126.Name = "sc126"
        Me.sc126.Size = New System.Drawing.Size(94, 13)
        Me.sc126.TabIndex = 551
        Me.sc126.Text = "21-11 11-21 21-19"
        '
        'sc125
        '
        Me.sc125.AutoSize = True
        Me.sc125.Location = New System.Drawing.Point(1273, 652)
        Me.sc125.Name = "sc125"
        Me.sc125.Size = New System.Drawing.Size(94, 13)
        Me.sc125.TabIndex = 550
        Me.sc125.Text = "21-11 11-21 21-19"
        '
        'sc124
        '
        Me.sc124.AutoSize = True
        Me.sc124.Location = New System.Drawing.Point(1022, 2116)
        Me.sc124.Name = "sc124"
        Me.sc124.Size = New System.Drawing.Size(94, 13)
        Me.sc124.TabIndex = 549
        Me.sc124.Text = "21-11 11-21 21-19"
        '
        'sc123
        '
        Me.sc123.AutoSize = True
        Me.sc123.Location = New System.Drawing.Point(1022, 1532)
        Me.sc123.Name = "sc123"
        Me.sc123.Size = New System.Drawing.Size(94, 13)
        Me.sc123.TabIndex = 548
        Me.sc123.Text = "21-11 11-21 21-19"
        '
        'lbl_Name127
        '
        Me.lbl_Name127.AutoSize = True
        Me.lbl_Name127.Location = New System.Drawing.Point(1562, 1211)
        Me.lbl_Name127.Name = "lbl_Name127"
        Me.lbl_Name127.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name127.TabIndex = 547
        Me.lbl_Name127.Text = "Name 127"
        '
        'flag_127
        '
        Me.flag_127.Location = New System.Drawing.Point(1524, 1204)
        Me.flag_127.Name = "flag_127"
        Me.flag_127.Size = New System.Drawing.Size(32, 20)
        Me.flag_127.TabIndex = 546
        Me.flag_127.TabStop = False
        '
        'ln127
        '
        Me.ln127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln127.Location = New System.Drawing.Point(1518, 1227)
        Me.ln127.Name = "ln127"
        Me.ln127.Size = New System.Drawing.Size(250, 1)
        Me.ln127.TabIndex = 545
        '
        'lbl_Winners
        '
        Me.lbl_Winners.AutoSize = True
        Me.lbl_Winners.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Winners.Location = New System.Drawing.Point(1611, 9)
        Me.lbl_Winners.Name = "lbl_Winners"
        Me.lbl_Winners.Size = New System.Drawing.Size(51, 13)
        Me.lbl_Winners.TabIndex = 544
        Me.lbl_Winners.Text = "Winners"
        '
        'lbl_Finals
        '
        Me.lbl_Finals.AutoSize = True
        Me.lbl_Finals.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Finals.Location = New System.Drawing.Point(1376, 9)
        Me.lbl_Finals.Name = "lbl_Finals"
        Me.lbl_Finals.Size = New System.Drawing.Size(40, 13)
        Me.lbl_Finals.TabIndex = 543
        Me.lbl_Finals.Text = "Finals"
        '
        'h63
        '
        Me.h63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h63.Location = New System.Drawing.Point(1517, 642)
        Me.h63.Name = "h63"
        Me.h63.Size = New System.Drawing.Size(1, 1172)
        Me.h63.TabIndex = 542
        '
        'lbl_Name126
        '
        Me.lbl_Name126.AutoSize = True
        Me.lbl_Name126.Location = New System.Drawing.Point(1311, 1797)
        Me.lbl_Name126.Name = "lbl_Name126"
        Me.lbl_Name126.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name126.TabIndex = 541
        Me.lbl_Name126.Text = "Name 126"
        '
        'flag_126
        '
        Me.flag_126.Location = New System.Drawing.Point(1273, 1790)
        Me.flag_126.Name = "flag_126"
        Me.flag_126.Size = New System.Drawing.Size(32, 20)
        Me.flag_126.TabIndex = 540
        Me.flag_126.TabStop = False
        '
        'ln126
        '
        Me.ln126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln126.Location = New System.Drawing.Point(1267, 1813)
        Me.ln126.Name = "ln126"
        Me.ln126.Size = New System.Drawing.Size(250, 1)
        Me.ln126.TabIndex = 539
        '
        'lbl_Name125
        '
        Me.lbl_Name125.AutoSize = True
        Me.lbl_Name125.Location = New System.Drawing.Point(1311, 626)
        Me.lbl_Name125.Name = "lbl_Name125"
        Me.lbl_Name125.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name125.TabIndex = 538
        Me.lbl_Name125.Text = "Name 125"
        '
        'flag_125
        '
        Me.flag_125.Location = New System.Drawing.Point(1273, 619)
        Me.flag_125.Name = "flag_125"
        Me.flag_125.Size = New System.Drawing.Size(32, 20)
        Me.flag_125.TabIndex = 537
        Me.flag_125.TabStop = False
        '
        'ln125
        '
        Me.ln125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln125.Location = New System.Drawing.Point(1267, 642)
        Me.ln125.Name = "ln125"
        Me.ln125.Size = New System.Drawing.Size(250, 1)
        Me.ln125.TabIndex = 536
        '
        'h62
        '
        Me.h62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h62.Location = New System.Drawing.Point(1266, 1522)
        Me.h62.Name = "h62"
        Me.h62.Size = New System.Drawing.Size(1, 585)
        Me.h62.TabIndex = 535
        '
        'lbl_Name124
        '
        Me.lbl_Name124.AutoSize = True
        Me.lbl_Name124.Location = New System.Drawing.Point(1060, 2090)
        Me.lbl_Name124.Name = "lbl_Name124"
        Me.lbl_Name124.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name124.TabIndex = 534
        Me.lbl_Name124.Text = "Name 124"
        '
        'flag_124
        '
        Me.flag_124.Location = New System.Drawing.Point(1022, 2083)
        Me.flag_124.Name = "flag_124"
        Me.flag_124.Size = New System.Drawing.Size(32, 20)
        Me.flag_124.TabIndex = 533
        Me.flag_124.TabStop = False
        '
        'ln124
        '
        Me.ln124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln124.Location = New System.Drawing.Point(1016, 2106)
        Me.ln124.Name = "ln124"
        Me.ln124.Size = New System.Drawing.Size(250, 1)
        Me.ln124.TabIndex = 532
        '
        'lbl_Name123
        '
        Me.lbl_Name123.AutoSize = True
        Me.lbl_Name123.Location = New System.Drawing.Point(1060, 1506)
        Me.lbl_Name123.Name = "lbl_Name123"
        Me.lbl_Name123.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name123.TabIndex = 531
        Me.lbl_Name123.Text = "Name 123"
        '
        'flag_123
        '
        Me.flag_123.Location = New System.Drawing.Point(1022, 1499)
        Me.flag_123.Name = "flag_123"
        Me.flag_123.Size = New System.Drawing.Size(32, 20)
        Me.flag_123.TabIndex = 530
        Me.flag_123.TabStop = False
        '
        'ln123
        '
        Me.ln123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln123.Location = New System.Drawing.Point(1016, 1522)
        Me.ln123.Name = "ln123"
        Me.ln123.Size = New System.Drawing.Size(250, 1)
        Me.ln123.TabIndex = 529
        '
        'lbl_Semi
        '
        Me.lbl_Semi.AutoSize = True
        Me.lbl_Semi.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Semi.Location = New System.Drawing.Point(1099, 9)
        Me.lbl_Semi.Name = "lbl_Semi"
        Me.lbl_Semi.Size = New System.Drawing.Size(71, 13)
        Me.lbl_Semi.TabIndex = 528
        Me.lbl_Semi.Text = "Semi Finals"
        '
        'h61
        '
        Me.h61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h61.Location = New System.Drawing.Point(1266, 346)
        Me.h61.Name = "h61"
        Me.h61.Size = New System.Drawing.Size(1, 585)
        Me.h61.TabIndex = 527
        '
        'lbl_Name122
        '
        Me.lbl_Name122.AutoSize = True
        Me.lbl_Name122.Location = New System.Drawing.Point(1060, 914)
        Me.lbl_Name122.Name = "lbl_Name122"
        Me.lbl_Name122.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name122.TabIndex = 526
        Me.lbl_Name122.Text = "Name 122"
        '
        'flag_122
        '
        Me.flag_122.Location = New System.Drawing.Point(1022, 907)
        Me.flag_122.Name = "flag_122"
        Me.flag_122.Size = New System.Drawing.Size(32, 20)
        Me.flag_122.TabIndex = 525
        Me.flag_122.TabStop = False
        '
        'ln122
        '
        Me.ln122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln122.Location = New System.Drawing.Point(1016, 930)
        Me.ln122.Name = "ln122"
        Me.ln122.Size = New System.Drawing.Size(250, 1)
        Me.ln122.TabIndex = 524
        '
        'lbl_Name121
        '
        Me.lbl_Name121.AutoSize = True
        Me.lbl_Name121.Location = New System.Drawing.Point(1060, 330)
        Me.lbl_Name121.Name = "lbl_Name121"
        Me.lbl_Name121.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name121.TabIndex = 523
        Me.lbl_Name121.Text = "Name 121"
        '
        'flag_121
        '
        Me.flag_121.Location = New System.Drawing.Point(1022, 323)
        Me.flag_121.Name = "flag_121"
        Me.flag_121.Size = New System.Drawing.Size(32, 20)
        Me.flag_121.TabIndex = 522
        Me.flag_121.TabStop = False
        '
        'ln121
        '
        Me.ln121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln121.Location = New System.Drawing.Point(1016, 346)
        Me.ln121.Name = "ln121"
        Me.ln121.Size = New System.Drawing.Size(250, 1)
        Me.ln121.TabIndex = 521
        '
        'lbl_space
        '
        Me.lbl_space.Location = New System.Drawing.Point(15, 2403)
        Me.lbl_space.Name = "lbl_space"
        Me.lbl_space.Size = New System.Drawing.Size(50, 50)
        Me.lbl_space.TabIndex = 520
        '
        'sc120
        '
        Me.sc120.AutoSize = True
        Me.sc120.Location = New System.Drawing.Point(771, 2269)
        Me.sc120.Name = "sc120"
        Me.sc120.Size = New System.Drawing.Size(94, 13)
        Me.sc120.TabIndex = 519
        Me.sc120.Text = "21-11 11-21 21-19"
        '
        'sc119
        '
        Me.sc119.AutoSize = True
        Me.sc119.Location = New System.Drawing.Point(771, 1971)
        Me.sc119.Name = "sc119"
        Me.sc119.Size = New System.Drawing.Size(94, 13)
        Me.sc119.TabIndex = 518
        Me.sc119.Text = "21-11 11-21 21-19"
        '
        'sc112
        '
        Me.sc112.AutoSize = True
        Me.sc112.Location = New System.Drawing.Point(520, 2343)
        Me.sc112.Name = "sc112"
        Me.sc112.Size = New System.Drawing.Size(94, 13)
        Me.sc112.TabIndex = 517
        Me.sc112.Text = "21-11 11-21 21-19"
        '
        'sc111
        '
        Me.sc111.AutoSize = True
        Me.sc111.Location = New System.Drawing.Point(520, 2195)
        Me.sc111.Name = "sc111"
        Me.sc111.Size = New System.Drawing.Size(94, 13)
        Me.sc111.TabIndex = 516
        Me.sc111.Text = "21-11 11-21 21-19"
        '
        'sc110
        '
        Me.sc110.AutoSize = True
        Me.sc110.Location = New System.Drawing.Point(520, 2047)
        Me.sc110.Name = "sc110"
        Me.sc110.Size = New System.Drawing.Size(94, 13)
        Me.sc110.TabIndex = 515
        Me.sc110.Text = "21-11 11-21 21-19"
        '
        'sc109
        '
        Me.sc109.AutoSize = True
        Me.sc109.Location = New System.Drawing.Point(520, 1899)
        Me.sc109.Name = "sc109"
        Me.sc109.Size = New System.Drawing.Size(94, 13)
        Me.sc109.TabIndex = 514
        Me.sc109.Text = "21-11 11-21 21-19"
        '
        'sc96
        '
        Me.sc96.AutoSize = True
        Me.sc96.Location = New System.Drawing.Point(269, 2380)
        Me.sc96.Name = "sc96"
        Me.sc96.Size = New System.Drawing.Size(94, 13)
        Me.sc96.TabIndex = 513
        Me.sc96.Text = "21-11 11-21 21-19"
        '
        'sc95
        '
        Me.sc95.AutoSize = True
        Me.sc95.Location = New System.Drawing.Point(269, 2306)
        Me.sc95.Name = "sc95"
        Me.sc95.Size = New System.Drawing.Size(94, 13)
        Me.sc95.TabIndex = 512
        Me.sc95.Text = "21-11 11-21 21-19"
        '
        'sc94
        '
        Me.sc94.AutoSize = True
        Me.sc94.Location = New System.Drawing.Point(269, 2232)
        Me.sc94.Name = "sc94"
        Me.sc94.Size = New System.Drawing.Size(94, 13)
        Me.sc94.TabIndex = 511
        Me.sc94.Text = "21-11 11-21 21-19"
        '
        'sc93
        '
        Me.sc93.AutoSize = True
        Me.sc93.Location = New System.Drawing.Point(269, 2158)
        Me.sc93.Name = "sc93"
        Me.sc93.Size = New System.Drawing.Size(94, 13)
        Me.sc93.TabIndex = 510
        Me.sc93.Text = "21-11 11-21 21-19"
        '
        'sc92
        '
        Me.sc92.AutoSize = True
        Me.sc92.Location = New System.Drawing.Point(269, 2084)
        Me.sc92.Name = "sc92"
        Me.sc92.Size = New System.Drawing.Size(94, 13)
        Me.sc92.TabIndex = 509
        Me.sc92.Text = "21-11 11-21 21-19"
        '
        'sc91
        '
        Me.sc91.AutoSize = True
        Me.sc91.Location = New System.Drawing.Point(269, 2010)
        Me.sc91.Name = "sc91"
        Me.sc91.Size = New System.Drawing.Size(94, 13)
        Me.sc91.TabIndex = 508
        Me.sc91.Text = "21-11 11-21 21-19"
        '
        'sc90
        '
        Me.sc90.AutoSize = True
        Me.sc90.Location = New System.Drawing.Point(269, 1936)
        Me.sc90.Name = "sc90"
        Me.sc90.Size = New System.Drawing.Size(94, 13)
        Me.sc90.TabIndex = 507
        Me.sc90.Text = "21-11 11-21 21-19"
        '
        'sc89
        '
        Me.sc89.AutoSize = True
        Me.sc89.Location = New System.Drawing.Point(269, 1862)
        Me.sc89.Name = "sc89"
        Me.sc89.Size = New System.Drawing.Size(94, 13)
        Me.sc89.TabIndex = 506
        Me.sc89.Text = "21-11 11-21 21-19"
        '
        'h60
        '
        Me.h60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h60.Location = New System.Drawing.Point(1015, 1961)
        Me.h60.Name = "h60"
        Me.h60.Size = New System.Drawing.Size(1, 298)
        Me.h60.TabIndex = 505
        '
        'lbl_Name120
        '
        Me.lbl_Name120.AutoSize = True
        Me.lbl_Name120.Location = New System.Drawing.Point(809, 2242)
        Me.lbl_Name120.Name = "lbl_Name120"
        Me.lbl_Name120.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name120.TabIndex = 504
        Me.lbl_Name120.Text = "Name 120"
        '
        'flag_120
        '
        Me.flag_120.Location = New System.Drawing.Point(771, 2235)
        Me.flag_120.Name = "flag_120"
        Me.flag_120.Size = New System.Drawing.Size(32, 20)
        Me.flag_120.TabIndex = 503
        Me.flag_120.TabStop = False
        '
        'ln120
        '
        Me.ln120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln120.Location = New System.Drawing.Point(765, 2258)
        Me.ln120.Name = "ln120"
        Me.ln120.Size = New System.Drawing.Size(250, 1)
        Me.ln120.TabIndex = 502
        '
        'lbl_Name119
        '
        Me.lbl_Name119.AutoSize = True
        Me.lbl_Name119.Location = New System.Drawing.Point(809, 1945)
        Me.lbl_Name119.Name = "lbl_Name119"
        Me.lbl_Name119.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name119.TabIndex = 501
        Me.lbl_Name119.Text = "Name 119"
        '
        'flag_119
        '
        Me.flag_119.Location = New System.Drawing.Point(771, 1938)
        Me.flag_119.Name = "flag_119"
        Me.flag_119.Size = New System.Drawing.Size(32, 20)
        Me.flag_119.TabIndex = 500
        Me.flag_119.TabStop = False
        '
        'ln119
        '
        Me.ln119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln119.Location = New System.Drawing.Point(765, 1961)
        Me.ln119.Name = "ln119"
        Me.ln119.Size = New System.Drawing.Size(250, 1)
        Me.ln119.TabIndex = 499
        '
        'h56
        '
        Me.h56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h56.Location = New System.Drawing.Point(764, 2187)
        Me.h56.Name = "h56"
        Me.h56.Size = New System.Drawing.Size(1, 149)
        Me.h56.TabIndex = 498
        '
        'lbl_Name112
        '
        Me.lbl_Name112.AutoSize = True
        Me.lbl_Name112.Location = New System.Drawing.Point(558, 2319)
        Me.lbl_Name112.Name = "lbl_Name112"
        Me.lbl_Name112.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name112.TabIndex = 497
        Me.lbl_Name112.Text = "Name 112"
        '
        'flag_112
        '
        Me.flag_112.Location = New System.Drawing.Point(520, 2312)
        Me.flag_112.Name = "flag_112"
        Me.flag_112.Size = New System.Drawing.Size(32, 20)
        Me.flag_112.TabIndex = 496
        Me.flag_112.TabStop = False
        '
        'ln112
        '
        Me.ln112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln112.Location = New System.Drawing.Point(514, 2335)
        Me.ln112.Name = "ln112"
        Me.ln112.Size = New System.Drawing.Size(250, 1)
        Me.ln112.TabIndex = 495
        '
        'lbl_Name111
        '
        Me.lbl_Name111.AutoSize = True
        Me.lbl_Name111.Location = New System.Drawing.Point(558, 2171)
        Me.lbl_Name111.Name = "lbl_Name111"
        Me.lbl_Name111.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name111.TabIndex = 494
        Me.lbl_Name111.Text = "Name 111"
        '
        'flag_111
        '
        Me.flag_111.Location = New System.Drawing.Point(520, 2164)
        Me.flag_111.Name = "flag_111"
        Me.flag_111.Size = New System.Drawing.Size(32, 20)
        Me.flag_111.TabIndex = 493
        Me.flag_111.TabStop = False
        '
        'ln111
        '
        Me.ln111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln111.Location = New System.Drawing.Point(514, 2187)
        Me.ln111.Name = "ln111"
        Me.ln111.Size = New System.Drawing.Size(250, 1)
        Me.ln111.TabIndex = 492
        '
        'h48
        '
        Me.h48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h48.Location = New System.Drawing.Point(513, 2298)
        Me.h48.Name = "h48"
        Me.h48.Size = New System.Drawing.Size(1, 75)
        Me.h48.TabIndex = 491
        '
        'lbl_Name96
        '
        Me.lbl_Name96.AutoSize = True
        Me.lbl_Name96.Location = New System.Drawing.Point(307, 2356)
        Me.lbl_Name96.Name = "lbl_Name96"
        Me.lbl_Name96.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name96.TabIndex = 490
        Me.lbl_Name96.Text = "Name 96"
        '
        'flag_96
        '
        Me.flag_96.Location = New System.Drawing.Point(269, 2349)
        Me.flag_96.Name = "flag_96"
        Me.flag_96.Size = New System.Drawing.Size(32, 20)
        Me.flag_96.TabIndex = 489
        Me.flag_96.TabStop = False
        '
        'ln96
        '
        Me.ln96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln96.Location = New System.Drawing.Point(263, 2372)
        Me.ln96.Name = "ln96"
        Me.ln96.Size = New System.Drawing.Size(250, 1)
        Me.ln96.TabIndex = 488
        '
        'lbl_Name95
        '
        Me.lbl_Name95.AutoSize = True
        Me.lbl_Name95.Location = New System.Drawing.Point(307, 2282)
        Me.lbl_Name95.Name = "lbl_Name95"
        Me.lbl_Name95.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name95.TabIndex = 487
        Me.lbl_Name95.Text = "Name 95"
        '
        'flag_95
        '
        Me.flag_95.Location = New System.Drawing.Point(269, 2275)
        Me.flag_95.Name = "flag_95"
        Me.flag_95.Size = New System.Drawing.Size(32, 20)
        Me.flag_95.TabIndex = 486
        Me.flag_95.TabStop = False
        '
        'ln95
        '
        Me.ln95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln95.Location = New System.Drawing.Point(263, 2298)
        Me.ln95.Name = "ln95"
        Me.ln95.Size = New System.Drawing.Size(250, 1)
        Me.ln95.TabIndex = 485
        '
        'h32
        '
        Me.h32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h32.Location = New System.Drawing.Point(262, 2355)
        Me.h32.Name = "h32"
        Me.h32.Size = New System.Drawing.Size(1, 38)
        Me.h32.TabIndex = 484
        '
        'lbl_Name64
        '
        Me.lbl_Name64.AutoSize = True
        Me.lbl_Name64.Location = New System.Drawing.Point(69, 2376)
        Me.lbl_Name64.Name = "lbl_Name64"
        Me.lbl_Name64.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name64.TabIndex = 483
        Me.lbl_Name64.Text = "Name 64"
        '
        'flag_64
        '
        Me.flag_64.Location = New System.Drawing.Point(31, 2369)
        Me.flag_64.Name = "flag_64"
        Me.flag_64.Size = New System.Drawing.Size(32, 20)
        Me.flag_64.TabIndex = 482
        Me.flag_64.TabStop = False
        '
        'lbl_No64
        '
        Me.lbl_No64.AutoSize = True
        Me.lbl_No64.Location = New System.Drawing.Point(12, 2376)
        Me.lbl_No64.Name = "lbl_No64"
        Me.lbl_No64.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No64.TabIndex = 481
        Me.lbl_No64.Text = "64"
        '
        'ln64
        '
        Me.ln64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln64.Location = New System.Drawing.Point(12, 2392)
        Me.ln64.Name = "ln64"
        Me.ln64.Size = New System.Drawing.Size(250, 1)
        Me.ln64.TabIndex = 480
        '
        'lbl_Name63
        '
        Me.lbl_Name63.AutoSize = True
        Me.lbl_Name63.Location = New System.Drawing.Point(69, 2339)
        Me.lbl_Name63.Name = "lbl_Name63"
        Me.lbl_Name63.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name63.TabIndex = 479
        Me.lbl_Name63.Text = "Name 63"
        '
        'flag_63
        '
        Me.flag_63.Location = New System.Drawing.Point(31, 2332)
        Me.flag_63.Name = "flag_63"
        Me.flag_63.Size = New System.Drawing.Size(32, 20)
        Me.flag_63.TabIndex = 478
        Me.flag_63.TabStop = False
        '
        'lbl_No63
        '
        Me.lbl_No63.AutoSize = True
        Me.lbl_No63.Location = New System.Drawing.Point(12, 2339)
        Me.lbl_No63.Name = "lbl_No63"
        Me.lbl_No63.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No63.TabIndex = 477
        Me.lbl_No63.Text = "63"
        '
        'ln63
        '
        Me.ln63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
