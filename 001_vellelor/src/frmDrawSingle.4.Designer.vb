Partial Class frmDrawSingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.lbl_Name74.Location = New System.Drawing.Point(307, 730)
        Me.lbl_Name74.Name = "lbl_Name74"
        Me.lbl_Name74.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name74.TabIndex = 152
        Me.lbl_Name74.Text = "Name 74"
        Me.flag_74.Location = New System.Drawing.Point(269, 723)
        Me.flag_74.Name = "flag_74"
        Me.flag_74.Size = New System.Drawing.Size(32, 20)
        Me.flag_74.TabIndex = 151
        Me.flag_74.TabStop = False
        Me.ln74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln74.Location = New System.Drawing.Point(263, 746)
        Me.ln74.Name = "ln74"
        Me.ln74.Size = New System.Drawing.Size(250, 1)
        Me.ln74.TabIndex = 150
        '
        'lbl_Name73
        '
        Me.lbl_Name73.AutoSize = True
        Me.lbl_Name73.Location = New System.Drawing.Point(307, 656)
        Me.lbl_Name73.Name = "lbl_Name73"
        Me.lbl_Name73.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name73.TabIndex = 149
        Me.lbl_Name73.Text = "Name 73"
        '
        'flag_73
        '
        Me.flag_73.Location = New System.Drawing.Point(269, 649)
        Me.flag_73.Name = "flag_73"
        Me.flag_73.Size = New System.Drawing.Size(32, 20)
        Me.flag_73.TabIndex = 148
        Me.flag_73.TabStop = False
        '
        'ln73
        '
        Me.ln73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln73.Location = New System.Drawing.Point(263, 672)
        Me.ln73.Name = "ln73"
        Me.ln73.Size = New System.Drawing.Size(250, 1)
        Me.ln73.TabIndex = 147
        '
        'h10
        '
        Me.h10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h10.Location = New System.Drawing.Point(262, 729)
        Me.h10.Name = "h10"
        Me.h10.Size = New System.Drawing.Size(1, 38)
        Me.h10.TabIndex = 146
        '
        'lbl_Name20
        '
        Me.lbl_Name20.AutoSize = True
        Me.lbl_Name20.Location = New System.Drawing.Point(69, 750)
        Me.lbl_Name20.Name = "lbl_Name20"
        Me.lbl_Name20.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name20.TabIndex = 145
        Me.lbl_Name20.Text = "Name 20"
        '
        'flag_20
        '
        Me.flag_20.Location = New System.Drawing.Point(31, 743)
        Me.flag_20.Name = "flag_20"
        Me.flag_20.Size = New System.Drawing.Size(32, 20)
        Me.flag_20.TabIndex = 144
        Me.flag_20.TabStop = False
        '
        'lbl_No20
        '
        Me.lbl_No20.AutoSize = True
        Me.lbl_No20.Location = New System.Drawing.Point(12, 750)
        Me.lbl_No20.Name = "lbl_No20"
        Me.lbl_No20.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No20.TabIndex = 143
        Me.lbl_No20.Text = "20"
        '
        'ln20
        '
        Me.ln20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln20.Location = New System.Drawing.Point(12, 766)
        Me.ln20.Name = "ln20"
        Me.ln20.Size = New System.Drawing.Size(250, 1)
        Me.ln20.TabIndex = 142
        '
        'lbl_Name19
        '
        Me.lbl_Name19.AutoSize = True
        Me.lbl_Name19.Location = New System.Drawing.Point(69, 713)
        Me.lbl_Name19.Name = "lbl_Name19"
        Me.lbl_Name19.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name19.TabIndex = 141
        Me.lbl_Name19.Text = "Name 19"
        '
        'flag_19
        '
        Me.flag_19.Location = New System.Drawing.Point(31, 706)
        Me.flag_19.Name = "flag_19"
        Me.flag_19.Size = New System.Drawing.Size(32, 20)
        Me.flag_19.TabIndex = 140
        Me.flag_19.TabStop = False
        '
        'lbl_No19
        '
        Me.lbl_No19.AutoSize = True
        Me.lbl_No19.Location = New System.Drawing.Point(12, 713)
        Me.lbl_No19.Name = "lbl_No19"
        Me.lbl_No19.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No19.TabIndex = 139
        Me.lbl_No19.Text = "19"
        '
        'ln19
        '
        Me.ln19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln19.Location = New System.Drawing.Point(12, 729)
        Me.ln19.Name = "ln19"
        Me.ln19.Size = New System.Drawing.Size(250, 1)
        Me.ln19.TabIndex = 138
        '
        'h9
        '
        Me.h9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h9.Location = New System.Drawing.Point(262, 655)
        Me.h9.Name = "h9"
        Me.h9.Size = New System.Drawing.Size(1, 38)
        Me.h9.TabIndex = 137
        '
        'lbl_Name18
        '
        Me.lbl_Name18.AutoSize = True
        Me.lbl_Name18.Location = New System.Drawing.Point(69, 676)
        Me.lbl_Name18.Name = "lbl_Name18"
        Me.lbl_Name18.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name18.TabIndex = 136
        Me.lbl_Name18.Text = "Name 18"
        '
        'flag_18
        '
        Me.flag_18.Location = New System.Drawing.Point(31, 669)
        Me.flag_18.Name = "flag_18"
        Me.flag_18.Size = New System.Drawing.Size(32, 20)
        Me.flag_18.TabIndex = 135
        Me.flag_18.TabStop = False
        '
        'lbl_No18
        '
        Me.lbl_No18.AutoSize = True
        Me.lbl_No18.Location = New System.Drawing.Point(12, 676)
        Me.lbl_No18.Name = "lbl_No18"
        Me.lbl_No18.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No18.TabIndex = 134
        Me.lbl_No18.Text = "18"
        '
        'ln18
        '
        Me.ln18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln18.Location = New System.Drawing.Point(12, 692)
        Me.ln18.Name = "ln18"
        Me.ln18.Size = New System.Drawing.Size(250, 1)
        Me.ln18.TabIndex = 133
        '
        'lbl_Name17
        '
        Me.lbl_Name17.AutoSize = True
        Me.lbl_Name17.Location = New System.Drawing.Point(69, 639)
        Me.lbl_Name17.Name = "lbl_Name17"
        Me.lbl_Name17.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name17.TabIndex = 132
        Me.lbl_Name17.Text = "Name 17"
        '
        'flag_17
        '
        Me.flag_17.Location = New System.Drawing.Point(31, 632)
        Me.flag_17.Name = "flag_17"
        Me.flag_17.Size = New System.Drawing.Size(32, 20)
        Me.flag_17.TabIndex = 131
        Me.flag_17.TabStop = False
        '
        'lbl_No17
        '
        Me.lbl_No17.AutoSize = True
        Me.lbl_No17.Location = New System.Drawing.Point(12, 639)
        Me.lbl_No17.Name = "lbl_No17"
        Me.lbl_No17.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No17.TabIndex = 130
        Me.lbl_No17.Text = "17"
        '
        'ln17
        '
        Me.ln17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln17.Location = New System.Drawing.Point(12, 655)
        Me.ln17.Name = "ln17"
        Me.ln17.Size = New System.Drawing.Size(250, 1)
        Me.ln17.TabIndex = 129
        '
        'lbl_Quarter
        '
        Me.lbl_Quarter.AutoSize = True
        Me.lbl_Quarter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Quarter.Location = New System.Drawing.Point(849, 9)
        Me.lbl_Quarter.Name = "lbl_Quarter"
        Me.lbl_Quarter.Size = New System.Drawing.Size(86, 13)
        Me.lbl_Quarter.TabIndex = 128
        Me.lbl_Quarter.Text = "Quarter Finals"
        '
        'h57
        '
        Me.h57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h57.Location = New System.Drawing.Point(1015, 187)
        Me.h57.Name = "h57"
        Me.h57.Size = New System.Drawing.Size(1, 298)
        Me.h57.TabIndex = 127
        '
        'lbl_Name114
        '
        Me.lbl_Name114.AutoSize = True
        Me.lbl_Name114.Location = New System.Drawing.Point(809, 468)
        Me.lbl_Name114.Name = "lbl_Name114"
        Me.lbl_Name114.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name114.TabIndex = 126
        Me.lbl_Name114.Text = "Name 114"
        '
        'flag_114
        '
        Me.flag_114.Location = New System.Drawing.Point(771, 461)
        Me.flag_114.Name = "flag_114"
        Me.flag_114.Size = New System.Drawing.Size(32, 20)
        Me.flag_114.TabIndex = 125
        Me.flag_114.TabStop = False
        '
        'ln114
        '
        Me.ln114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln114.Location = New System.Drawing.Point(765, 484)
        Me.ln114.Name = "ln114"
        Me.ln114.Size = New System.Drawing.Size(250, 1)
        Me.ln114.TabIndex = 124
        '
        'lbl_Name113
        '
        Me.lbl_Name113.AutoSize = True
        Me.lbl_Name113.Location = New System.Drawing.Point(809, 171)
        Me.lbl_Name113.Name = "lbl_Name113"
        Me.lbl_Name113.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name113.TabIndex = 123
        Me.lbl_Name113.Text = "Name 113"
        '
        'flag_113
        '
        Me.flag_113.Location = New System.Drawing.Point(771, 164)
        Me.flag_113.Name = "flag_113"
        Me.flag_113.Size = New System.Drawing.Size(32, 20)
        Me.flag_113.TabIndex = 122
        Me.flag_113.TabStop = False
        '
        'ln113
        '
        Me.ln113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln113.Location = New System.Drawing.Point(765, 187)
        Me.ln113.Name = "ln113"
        Me.ln113.Size = New System.Drawing.Size(250, 1)
        Me.ln113.TabIndex = 121
        '
        'h50
        '
        Me.h50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h50.Location = New System.Drawing.Point(764, 413)
        Me.h50.Name = "h50"
        Me.h50.Size = New System.Drawing.Size(1, 149)
        Me.h50.TabIndex = 120
        '
        'lbl_Name100
        '
        Me.lbl_Name100.AutoSize = True
        Me.lbl_Name100.Location = New System.Drawing.Point(558, 545)
        Me.lbl_Name100.Name = "lbl_Name100"
        Me.lbl_Name100.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name100.TabIndex = 119
        Me.lbl_Name100.Text = "Name 100"
        '
        'flag_100
        '
        Me.flag_100.Location = New System.Drawing.Point(520, 538)
        Me.flag_100.Name = "flag_100"
        Me.flag_100.Size = New System.Drawing.Size(32, 20)
        Me.flag_100.TabIndex = 118
        Me.flag_100.TabStop = False
        '
        'ln100
        '
        Me.ln100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln100.Location = New System.Drawing.Point(514, 561)
        Me.ln100.Name = "ln100"
        Me.ln100.Size = New System.Drawing.Size(250, 1)
        Me.ln100.TabIndex = 117
        '
        'lbl_Name99
        '
        Me.lbl_Name99.AutoSize = True
        Me.lbl_Name99.Location = New System.Drawing.Point(558, 397)
        Me.lbl_Name99.Name = "lbl_Name99"
        Me.lbl_Name99.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name99.TabIndex = 116
        Me.lbl_Name99.Text = "Name 99"
        '
        'flag_99
        '
        Me.flag_99.Location = New System.Drawing.Point(520, 390)
        Me.flag_99.Name = "flag_99"
        Me.flag_99.Size = New System.Drawing.Size(32, 20)
        Me.flag_99.TabIndex = 115
        Me.flag_99.TabStop = False
        '
        'ln99
        '
        Me.ln99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln99.Location = New System.Drawing.Point(514, 413)
        Me.ln99.Name = "ln99"
        Me.ln99.Size = New System.Drawing.Size(250, 1)
        Me.ln99.TabIndex = 114
        '
        'h36
        '
        Me.h36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h36.Location = New System.Drawing.Point(513, 524)
        Me.h36.Name = "h36"
        Me.h36.Size = New System.Drawing.Size(1, 75)
        Me.h36.TabIndex = 113
        '
        'lbl_Name72
        '
        Me.lbl_Name72.AutoSize = True
        Me.lbl_Name72.Location = New System.Drawing.Point(307, 582)
        Me.lbl_Name72.Name = "lbl_Name72"
        Me.lbl_Name72.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name72.TabIndex = 112
        Me.lbl_Name72.Text = "Name 72"
        '
        'flag_72
        '
        Me.flag_72.Location = New System.Drawing.Point(269, 575)
        Me.flag_72.Name = "flag_72"
        Me.flag_72.Size = New System.Drawing.Size(32, 20)
        Me.flag_72.TabIndex = 111
        Me.flag_72.TabStop = False
        '
        'ln72
        '
        Me.ln72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln72.Location = New System.Drawing.Point(263, 598)
        Me.ln72.Name = "ln72"
        Me.ln72.Size = New System.Drawing.Size(250, 1)
        Me.ln72.TabIndex = 110
        '
        'lbl_Name71
        '
        Me.lbl_Name71.AutoSize = True
        Me.lbl_Name71.Location = New System.Drawing.Point(307, 508)
        Me.lbl_Name71.Name = "lbl_Name71"
        Me.lbl_Name71.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name71.TabIndex = 109
        Me.lbl_Name71.Text = "Name 71"
        '
        'flag_71
        '
        Me.flag_71.Location = New System.Drawing.Point(269, 501)
        Me.flag_71.Name = "flag_71"
        Me.flag_71.Size = New System.Drawing.Size(32, 20)
        Me.flag_71.TabIndex = 108
        Me.flag_71.TabStop = False
        '
        'ln71
        '
        Me.ln71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln71.Location = New System.Drawing.Point(263, 524)
        Me.ln71.Name = "ln71"
        Me.ln71.Size = New System.Drawing.Size(250, 1)
        Me.ln71.TabIndex = 107
        '
        'h8
        '
        Me.h8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h8.Location = New System.Drawing.Point(262, 581)
        Me.h8.Name = "h8"
        Me.h8.Size = New System.Drawing.Size(1, 38)
        Me.h8.TabIndex = 106
        '
        'lbl_Name16
        '
        Me.lbl_Name16.AutoSize = True
        Me.lbl_Name16.Location = New System.Drawing.Point(69, 602)
        Me.lbl_Name16.Name = "lbl_Name16"
        Me.lbl_Name16.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name16.TabIndex = 105
        Me.lbl_Name16.Text = "Name 16"
        '
        'flag_16
        '
        Me.flag_16.Location = New System.Drawing.Point(31, 595)
        Me.flag_16.Name = "flag_16"
        Me.flag_16.Size = New System.Drawing.Size(32, 20)
        Me.flag_16.TabIndex = 104
        Me.flag_16.TabStop = False
        '
        'lbl_No16
        '
        Me.lbl_No16.AutoSize = True
        Me.lbl_No16.Location = New System.Drawing.Point(12, 602)
        Me.lbl_No16.Name = "lbl_No16"
        Me.lbl_No16.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No16.TabIndex = 103
        Me.lbl_No16.Text = "16"
        '
        'ln16
        '
        Me.ln16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln16.Location = New System.Drawing.Point(12, 618)
        Me.ln16.Name = "ln16"
        Me.ln16.Size = New System.Drawing.Size(250, 1)
        Me.ln16.TabIndex = 102
        '
        'lbl_Name15
        '
        Me.lbl_Name15.AutoSize = True
        Me.lbl_Name15.Location = New System.Drawing.Point(69, 565)
        Me.lbl_Name15.Name = "lbl_Name15"
        Me.lbl_Name15.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name15.TabIndex = 101
        Me.lbl_Name15.Text = "Name 15"
        '
        'flag_15
        '
        Me.flag_15.Location = New System.Drawing.Point(31, 558)
        Me.flag_15.Name = "flag_15"
        Me.flag_15.Size = New System.Drawing.Size(32, 20)
        Me.flag_15.TabIndex = 100
        Me.flag_15.TabStop = False
        '
        'lbl_No15
        '
        Me.lbl_No15.AutoSize = True
        Me.lbl_No15.Location = New System.Drawing.Point(12, 565)
        Me.lbl_No15.Name = "lbl_No15"
        Me.lbl_No15.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No15.TabIndex = 99
        Me.lbl_No15.Text = "15"
        '
        'ln15
        '
        Me.ln15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln15.Location = New System.Drawing.Point(12, 581)
        Me.ln15.Name = "ln15"
        Me.ln15.Size = New System.Drawing.Size(250, 1)
        Me.ln15.TabIndex = 98
        '
        'h7
        '
        Me.h7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h7.Location = New System.Drawing.Point(262, 507)
        Me.h7.Name = "h7"
        Me.h7.Size = New System.Drawing.Size(1, 38)
        Me.h7.TabIndex = 97
        '
        'lbl_Name14
        '
        Me.lbl_Name14.AutoSize = True
        Me.lbl_Name14.Location = New System.Drawing.Point(69, 528)
        Me.lbl_Name14.Name = "lbl_Name14"
        Me.lbl_Name14.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name14.TabIndex = 96
        Me.lbl_Name14.Text = "Name 14"
        '
        'flag_14
        '
        Me.flag_14.Location = New System.Drawing.Point(31, 521)
        Me.flag_14.Name = "flag_14"
        Me.flag_14.Size = New System.Drawing.Size(32, 20)
        Me.flag_14.TabIndex = 95
        Me.flag_14.TabStop = False
        '
        'lbl_No14
        '
        Me.lbl_No14.AutoSize = True
        Me.lbl_No14.Location = New System.Drawing.Point(12, 528)
        Me.lbl_No14.Name = "lbl_No14"
        Me.lbl_No14.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No14.TabIndex = 94
        Me.lbl_No14.Text = "14"
        '
        'ln14
        '
        Me.ln14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln14.Location = New System.Drawing.Point(12, 544)
        Me.ln14.Name = "ln14"
        Me.ln14.Size = New System.Drawing.Size(250, 1)
        Me.ln14.TabIndex = 93
        '
        'lbl_Name13
        '
        Me.lbl_Name13.AutoSize = True
        Me.lbl_Name13.Location = New System.Drawing.Point(69, 491)
        Me.lbl_Name13.Name = "lbl_Name13"
        Me.lbl_Name13.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name13.TabIndex = 92
        Me.lbl_Name13.Text = "Name 13"
        '
        'flag_13
        '
        Me.flag_13.Location = New System.Drawing.Point(31, 484)
        Me.flag_13.Name = "flag_13"
        Me.flag_13.Size = New System.Drawing.Size(32, 20)
        Me.flag_13.TabIndex = 91
        Me.flag_13.TabStop = False
        '
        'lbl_No13
        '
        Me.lbl_No13.AutoSize = True
        Me.lbl_No13.Location = New System.Drawing.Point(12, 491)
        Me.lbl_No13.Name = "lbl_No13"
        Me.lbl_No13.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No13.TabIndex = 90
        Me.lbl_No13.Text = "13"
        '
        'ln13
        '
        Me.ln13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln13.Location = New System.Drawing.Point(12, 507)
        Me.ln13.Name = "ln13"
        Me.ln13.Size = New System.Drawing.Size(250, 1)
        Me.ln13.TabIndex = 89
        '
        'h35
        '
        Me.h35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h35.Location = New System.Drawing.Point(513, 376)
        Me.h35.Name = "h35"
        Me.h35.Size = New System.Drawing.Size(1, 75)
        Me.h35.TabIndex = 88
        '
        'lbl_Name70
        '
        Me.lbl_Name70.AutoSize = True
        Me.lbl_Name70.Location = New System.Drawing.Point(307, 434)
        Me.lbl_Name70.Name = "lbl_Name70"
        Me.lbl_Name70.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name70.TabIndex = 87
        Me.lbl_Name70.Text = "Name 70"
        '
        'flag_70
        '
        Me.flag_70.Location = New System.Drawing.Point(269, 427)
        Me.flag_70.Name = "flag_70"
        Me.flag_70.Size = New System.Drawing.Size(32, 20)
        Me.flag_70.TabIndex = 86
        Me.flag_70.TabStop = False
        '
        'ln70
        '
        Me.ln70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln70.Location = New System.Drawing.Point(263, 450)
        Me.ln70.Name = "ln70"
        Me.ln70.Size = New System.Drawing.Size(250, 1)
        Me.ln70.TabIndex = 85
        '
        'lbl_Name69
        '
        Me.lbl_Name69.AutoSize = True
        Me.lbl_Name69.Location = New System.Drawing.Point(307, 360)
        Me.lbl_Name69.Name = "lbl_Name69"
        Me.lbl_Name69.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name69.TabIndex = 84
        Me.lbl_Name69.Text = "Name 69"
        '
        'flag_69
        '
        Me.flag_69.Location = New System.Drawing.Point(269, 353)
        Me.flag_69.Name = "flag_69"
        Me.flag_69.Size = New System.Drawing.Size(32, 20)
        Me.flag_69.TabIndex = 83
        Me.flag_69.TabStop = False
        '
        'ln69
        '
        Me.ln69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln69.Location = New System.Drawing.Point(263, 376)
        Me.ln69.Name = "ln69"
        Me.ln69.Size = New System.Drawing.Size(250, 1)
        Me.ln69.TabIndex = 82
        '
        'h6
        '
        Me.h6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h6.Location = New System.Drawing.Point(262, 433)
        Me.h6.Name = "h6"
        Me.h6.Size = New System.Drawing.Size(1, 38)
        Me.h6.TabIndex = 81
        '
        'lbl_Name12
        '
        Me.lbl_Name12.AutoSize = True
        Me.lbl_Name12.Location = New System.Drawing.Point(69, 454)
        Me.lbl_Name12.Name = "lbl_Name12"
        Me.lbl_Name12.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name12.TabIndex = 80
        Me.lbl_Name12.Text = "Name 12"
        '
        'flag_12
        '
        Me.flag_12.Location = New System.Drawing.Point(31, 447)
        Me.flag_12.Name = "flag_12"
        Me.flag_12.Size = New System.Drawing.Size(32, 20)
        Me.flag_12.TabIndex = 79
        Me.flag_12.TabStop = False
        '
        'lbl_No12
        '
        Me.lbl_No12.AutoSize = True
        Me.lbl_No12.Location = New System.Drawing.Point(12, 454)
        Me.lbl_No12.Name = "lbl_No12"
        Me.lbl_No12.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No12.TabIndex = 78
        Me.lbl_No12.Text = "12"
        '
        'ln12
        '
        Me.ln12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln12.Location = New System.Drawing.Point(12, 470)
        Me.ln12.Name = "ln12"
        Me.ln12.Size = New System.Drawing.Size(250, 1)
        Me.ln12.TabIndex = 77
        '
        'lbl_Name11
        '
        Me.lbl_Name11.AutoSize = True
        Me.lbl_Name11.Location = New System.Drawing.Point(69, 417)
        Me.lbl_Name11.Name = "lbl_Name11"
        Me.lbl_Name11.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name11.TabIndex = 76
        Me.lbl_Name11.Text = "Name 11"
        '
        'flag_11
        '
        Me.flag_11.Location = New System.Drawing.Point(31, 410)
        Me.flag_11.Name = "flag_11"
        Me.flag_11.Size = New System.Drawing.Size(32, 20)
        Me.flag_11.TabIndex = 75
        Me.flag_11.TabStop = False
        '
        'lbl_No11
        '
        Me.lbl_No11.AutoSize = True
        Me.lbl_No11.Location = New System.Drawing.Point(12, 417)
        Me.lbl_No11.Name = "lbl_No11"
        Me.lbl_No11.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No11.TabIndex = 74
        Me.lbl_No11.Text = "11"
        '
        'ln11
        '
        Me.ln11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln11.Location = New System.Drawing.Point(12, 433)
        Me.ln11.Name = "ln11"
        Me.ln11.Size = New System.Drawing.Size(250, 1)
        Me.ln11.TabIndex = 73
        '
        'h5
        '
        Me.h5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h5.Location = New System.Drawing.Point(262, 359)
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(1, 38)
        Me.h5.TabIndex = 72
        '
        'lbl_Name10
        '
        Me.lbl_Name10.AutoSize = True
        Me.lbl_Name10.Location = New System.Drawing.Point(69, 380)
        Me.lbl_Name10.Name = "lbl_Name10"
        Me.lbl_Name10.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name10.TabIndex = 71
        Me.lbl_Name10.Text = "Name 10"
        '
        'flag_10
        '
        Me.flag_10.Location = New System.Drawing.Point(31, 373)
        Me.flag_10.Name = "flag_10"
        Me.flag_10.Size = New System.Drawing.Size(32, 20)
        Me.flag_10.TabIndex = 70
        Me.flag_10.TabStop = False
        '
        'lbl_No10
        '
        Me.lbl_No10.AutoSize = True
        Me.lbl_No10.Location = New System.Drawing.Point(12, 380)
        Me.lbl_No10.Name = "lbl_No10"
        Me.lbl_No10.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No10.TabIndex = 69
        Me.lbl_No10.Text = "10"
        '
        'ln10
        '
        Me.ln10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln10.Location = New System.Drawing.Point(12, 396)
        Me.ln10.Name = "ln10"
        Me.ln10.Size = New System.Drawing.Size(250, 1)
        Me.ln10.TabIndex = 68
        '
        'lbl_Name9
        '
        Me.lbl_Name9.AutoSize = True
        Me.lbl_Name9.Location = New System.Drawing.Point(69, 343)
        Me.lbl_Name9.Name = "lbl_Name9"
        Me.lbl_Name9.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name9.TabIndex = 67
        Me.lbl_Name9.Text = "Name 9"
        '
        'flag_9
        '
        Me.flag_9.Location = New System.Drawing.Point(31, 336)
        Me.flag_9.Name = "flag_9"
        Me.flag_9.Size = New System.Drawing.Size(32, 20)
        Me.flag_9.TabIndex = 66
        Me.flag_9.TabStop = False
        '
        'lbl_No9
        '
        Me.lbl_No9.AutoSize = True
        Me.lbl_No9.Location = New System.Drawing.Point(12, 343)
        Me.lbl_No9.Name = "lbl_No9"
        Me.lbl_No9.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No9.TabIndex = 65
        Me.lbl_No9.Text = "9"
        '
        'ln9
        '
        Me.ln9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln9.Location = New System.Drawing.Point(12, 359)
        Me.ln9.Name = "ln9"
        Me.ln9.Size = New System.Drawing.Size(250, 1)
        Me.ln9.TabIndex = 64
        '
        'lbl_Round3
        '
        Me.lbl_Round3.AutoSize = True
        Me.lbl_Round3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Round3.Location = New System.Drawing.Point(605, 9)
        Me.lbl_Round3.Name = "lbl_Round3"
        Me.lbl_Round3.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Round3.TabIndex = 63
        Me.lbl_Round3.Text = "Round 3"
        '
        'h49
        '
        Me.h49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h49.Location = New System.Drawing.Point(764, 117)
        Me.h49.Name = "h49"
        Me.h49.Size = New System.Drawing.Size(1, 149)
        Me.h49.TabIndex = 62
        '
        'lbl_Name98
        '
        Me.lbl_Name98.AutoSize = True
        Me.lbl_Name98.Location = New System.Drawing.Point(558, 249)
        Me.lbl_Name98.Name = "lbl_Name98"
        Me.lbl_Name98.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name98.TabIndex = 61
        Me.lbl_Name98.Text = "Name 98"
        '
        'flag_98
        '
        Me.flag_98.Location = New System.Drawing.Point(520, 242)
        Me.flag_98.Name = "flag_98"
        Me.flag_98.Size = New System.Drawing.Size(32, 20)
        Me.flag_98.TabIndex = 60
        Me.flag_98.TabStop = False
        '
        'ln98
        '
        Me.ln98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln98.Location = New System.Drawing.Point(514, 265)
        Me.ln98.Name = "ln98"
        Me.ln98.Size = New System.Drawing.Size(250, 1)
        Me.ln98.TabIndex = 59
        '
        'lbl_Name97
        '
        Me.lbl_Name97.AutoSize = True
        Me.lbl_Name97.Location = New System.Drawing.Point(558, 101)
        Me.lbl_Name97.Name = "lbl_Name97"
        Me.lbl_Name97.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name97.TabIndex = 58
        Me.lbl_Name97.Text = "Name 97"
        '
        'flag_97
        '
        Me.flag_97.Location = New System.Drawing.Point(520, 94)
        Me.flag_97.Name = "flag_97"
        Me.flag_97.Size = New System.Drawing.Size(32, 20)
        Me.flag_97.TabIndex = 57
        Me.flag_97.TabStop = False
        '
        'ln97
        '
        Me.ln97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln97.Location = New System.Drawing.Point(514, 117)
        Me.ln97.Name = "ln97"
        Me.ln97.Size = New System.Drawing.Size(250, 1)
        Me.ln97.TabIndex = 56
        '
        'h34
        '
        Me.h34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h34.Location = New System.Drawing.Point(513, 228)
        Me.h34.Name = "h34"
        Me.h34.Size = New System.Drawing.Size(1, 75)
        Me.h34.TabIndex = 55
        '
        'lbl_Name68
        '
        Me.lbl_Name68.AutoSize = True
        Me.lbl_Name68.Location = New System.Drawing.Point(307, 286)
        Me.lbl_Name68.Name = "lbl_Name68"
        Me.lbl_Name68.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name68.TabIndex = 54
        Me.lbl_Name68.Text = "Name 68"
        '
        'flag_68
        '
        Me.flag_68.Location = New System.Drawing.Point(269, 279)
        Me.flag_68.Name = "flag_68"
        Me.flag_68.Size = New System.Drawing.Size(32, 20)
        Me.flag_68.TabIndex = 53
        Me.flag_68.TabStop = False
        '
        'ln68
        '
        Me.ln68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln68.Location = New System.Drawing.Point(263, 302)
        Me.ln68.Name = "ln68"
        Me.ln68.Size = New System.Drawing.Size(250, 1)
        Me.ln68.TabIndex = 52
        '
        'lbl_Name67
        '
        Me.lbl_Name67.AutoSize = True
        Me.lbl_Name67.Location = New System.Drawing.Point(307, 212)
        Me.lbl_Name67.Name = "lbl_Name67"
        Me.lbl_Name67.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name67.TabIndex = 51
        Me.lbl_Name67.Text = "Name 67"
        '
        'flag_67
        '
        Me.flag_67.Location = New System.Drawing.Point(269, 205)
        Me.flag_67.Name = "flag_67"
        Me.flag_67.Size = New System.Drawing.Size(32, 20)
        Me.flag_67.TabIndex = 50
        Me.flag_67.TabStop = False
        '
        'ln67
        '
        Me.ln67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln67.Location = New System.Drawing.Point(263, 228)
        Me.ln67.Name = "ln67"
        Me.ln67.Size = New System.Drawing.Size(250, 1)
        Me.ln67.TabIndex = 49
        '
        'h4
        '
        Me.h4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h4.Location = New System.Drawing.Point(262, 285)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(1, 38)
        Me.h4.TabIndex = 48
        '
        'lbl_Name8
        '
        Me.lbl_Name8.AutoSize = True
        Me.lbl_Name8.Location = New System.Drawing.Point(69, 306)
        Me.lbl_Name8.Name = "lbl_Name8"
        Me.lbl_Name8.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name8.TabIndex = 47
        Me.lbl_Name8.Text = "Name 8"
        '
        'flag_8
        '
        Me.flag_8.Location = New System.Drawing.Point(31, 299)
        Me.flag_8.Name = "flag_8"
        Me.flag_8.Size = New System.Drawing.Size(32, 20)
        Me.flag_8.TabIndex = 46
        Me.flag_8.TabStop = False
        '
        'lbl_No8
        '
        Me.lbl_No8.AutoSize = True
        Me.lbl_No8.Location = New System.Drawing.Point(12, 306)
        Me.lbl_No8.Name = "lbl_No8"
        Me.lbl_No8.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No8.TabIndex = 45
        Me.lbl_No8.Text = "8"
        '
        'ln8
        '
        Me.ln8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln8.Location = New System.Drawing.Point(12, 322)
        Me.ln8.Name = "ln8"
        Me.ln8.Size = New System.Drawing.Size(250, 1)
        Me.ln8.TabIndex = 44
        '
        'lbl_Name7
        '
        Me.lbl_Name7.AutoSize = True
        Me.lbl_Name7.Location = New System.Drawing.Point(69, 269)
        Me.lbl_Name7.Name = "lbl_Name7"
        Me.lbl_Name7.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name7.TabIndex = 43
        Me.lbl_Name7.Text = "Name 7"
        '
        'flag_7
        '
        Me.flag_7.Location = New System.Drawing.Point(31, 262)
        Me.flag_7.Name = "flag_7"
        Me.flag_7.Size = New System.Drawing.Size(32, 20)
        Me.flag_7.TabIndex = 42
        Me.flag_7.TabStop = False
        '
        'lbl_No7
        '
        Me.lbl_No7.AutoSize = True
        Me.lbl_No7.Location = New System.Drawing.Point(12, 269)
        Me.lbl_No7.Name = "lbl_No7"
        Me.lbl_No7.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No7.TabIndex = 41
        Me.lbl_No7.Text = "7"
        '
        'ln7
        '
        Me.ln7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln7.Location = New System.Drawing.Point(12, 285)
        Me.ln7.Name = "ln7"
        Me.ln7.Size = New System.Drawing.Size(250, 1)
        Me.ln7.TabIndex = 40
        '
        'h3
        '
        Me.h3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h3.Location = New System.Drawing.Point(262, 211)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(1, 38)
        Me.h3.TabIndex = 39
        '
        'lbl_Name6
        '
        Me.lbl_Name6.AutoSize = True
        Me.lbl_Name6.Location = New System.Drawing.Point(69, 232)
        Me.lbl_Name6.Name = "lbl_Name6"
        Me.lbl_Name6.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name6.TabIndex = 38
        Me.lbl_Name6.Text = "Name 6"
        '
        'flag_6
        '
        Me.flag_6.Location = New System.Drawing.Point(31, 225)
        Me.flag_6.Name = "flag_6"
        Me.flag_6.Size = New System.Drawing.Size(32, 20)
        Me.flag_6.TabIndex = 37
        Me.flag_6.TabStop = False
        '
        'lbl_No6
        '
        Me.lbl_No6.AutoSize = True
        Me.lbl_No6.Location = New System.Drawing.Point(12, 232)
        Me.lbl_No6.Name = "lbl_No6"
        Me.lbl_No6.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No6.TabIndex = 36
        Me.lbl_No6.Text = "6"
        '
        'ln6
        '
        Me.ln6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln6.Location = New System.Drawing.Point(12, 248)
        Me.ln6.Name = "ln6"
        Me.ln6.Size = New System.Drawing.Size(250, 1)
        Me.ln6.TabIndex = 35
        '
        'lbl_Name5
        '
        Me.lbl_Name5.AutoSize = True
        Me.lbl_Name5.Location = New System.Drawing.Point(69, 195)
        Me.lbl_Name5.Name = "lbl_Name5"
        Me.lbl_Name5.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name5.TabIndex = 34
        Me.lbl_Name5.Text = "Name 5"
        '
        'flag_5
        '
        Me.flag_5.Location = New System.Drawing.Point(31, 188)
        Me.flag_5.Name = "flag_5"
        Me.flag_5.Size = New System.Drawing.Size(32, 20)
        Me.flag_5.TabIndex = 33
        Me.flag_5.TabStop = False
        '
        'lbl_No5
        '
        Me.lbl_No5.AutoSize = True
        Me.lbl_No5.Location = New System.Drawing.Point(12, 195)
        Me.lbl_No5.Name = "lbl_No5"
        Me.lbl_No5.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No5.TabIndex = 32
        Me.lbl_No5.Text = "5"
        '
        'ln5
        '
        Me.ln5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln5.Location = New System.Drawing.Point(12, 211)
        Me.ln5.Name = "ln5"
        Me.ln5.Size = New System.Drawing.Size(250, 1)
        Me.ln5.TabIndex = 31
        '
        'lbl_Round2
        '
        Me.lbl_Round2.AutoSize = True
        Me.lbl_Round2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Round2.Location = New System.Drawing.Point(363, 9)
        Me.lbl_Round2.Name = "lbl_Round2"
        Me.lbl_Round2.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Round2.TabIndex = 30
        Me.lbl_Round2.Text = "Round 2"
        '
        'h33
        '
        Me.h33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h33.Location = New System.Drawing.Point(513, 80)
        Me.h33.Name = "h33"
        Me.h33.Size = New System.Drawing.Size(1, 75)
        Me.h33.TabIndex = 29
        '
        'lbl_Name66
        '
        Me.lbl_Name66.AutoSize = True
        Me.lbl_Name66.Location = New System.Drawing.Point(307, 138)
        Me.lbl_Name66.Name = "lbl_Name66"
        Me.lbl_Name66.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name66.TabIndex = 28
        Me.lbl_Name66.Text = "Name 66"
        '
        'flag_66
        '
        Me.flag_66.Location = New System.Drawing.Point(269, 131)
        Me.flag_66.Name = "flag_66"
        Me.flag_66.Size = New System.Drawing.Size(32, 20)
        Me.flag_66.TabIndex = 27
        Me.flag_66.TabStop = False
        '
        'ln66
        '
        Me.ln66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln66.Location = New System.Drawing.Point(263, 154)
        Me.ln66.Name = "ln66"
        Me.ln66.Size = New System.Drawing.Size(250, 1)
        Me.ln66.TabIndex = 25
        '
        'lbl_Name65
        '
        Me.lbl_Name65.AutoSize = True
        Me.lbl_Name65.Location = New System.Drawing.Point(307, 64)
        Me.lbl_Name65.Name = "lbl_Name65"
        Me.lbl_Name65.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name65.TabIndex = 24
        Me.lbl_Name65.Text = "Name 65"
        '
        'flag_65
        '
        Me.flag_65.Location = New System.Drawing.Point(269, 57)
        Me.flag_65.Name = "flag_65"
        Me.flag_65.Size = New System.Drawing.Size(32, 20)
        Me.flag_65.TabIndex = 23
        Me.flag_65.TabStop = False
        '
        'ln65
        '
        Me.ln65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln65.Location = New System.Drawing.Point(263, 80)
        Me.ln65.Name = "ln65"
        Me.ln65.Size = New System.Drawing.Size(250, 1)
        Me.ln65.TabIndex = 21
        '
        'h2
        '
        Me.h2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h2.Location = New System.Drawing.Point(262, 137)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(1, 38)
        Me.h2.TabIndex = 20
        '
        'lbl_Name4
        '
        Me.lbl_Name4.AutoSize = True
        Me.lbl_Name4.Location = New System.Drawing.Point(69, 158)
        Me.lbl_Name4.Name = "lbl_Name4"
        Me.lbl_Name4.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name4.TabIndex = 19
        Me.lbl_Name4.Text = "Name 4"
        '
        'flag_4
        '
        Me.flag_4.Location = New System.Drawing.Point(31, 151)
        Me.flag_4.Name = "flag_4"
        Me.flag_4.Size = New System.Drawing.Size(32, 20)
        Me.flag_4.TabIndex = 18
        Me.flag_4.TabStop = False
        '
        'lbl_No4
        '
        Me.lbl_No4.AutoSize = True
        Me.lbl_No4.Location = New System.Drawing.Point(12, 158)
        Me.lbl_No4.Name = "lbl_No4"
        Me.lbl_No4.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No4.TabIndex = 17
        Me.lbl_No4.Text = "4"
        '
        'ln4
        '
        Me.ln4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln4.Location = New System.Drawing.Point(12, 174)
        Me.ln4.Name = "ln4"
        Me.ln4.Size = New System.Drawing.Size(250, 1)
        Me.ln4.TabIndex = 16
        '
        'lbl_Name3
        '
        Me.lbl_Name3.AutoSize = True
        Me.lbl_Name3.Location = New System.Drawing.Point(69, 121)
        Me.lbl_Name3.Name = "lbl_Name3"
    End Sub

End Class
