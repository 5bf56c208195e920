Partial Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDrawDouble))
        '
        'lbl_Name6b
        '
        Me.lbl_Name6b.AutoSize = True
        Me.lbl_Name6b.Location = New System.Drawing.Point(69, 383)
        Me.lbl_Name6b.Name = "lbl_Name6b"
        Me.lbl_Name6b.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name6b.TabIndex = 609
        Me.lbl_Name6b.Text = "Name 6b"
        '
        'flag_6b
        '
        Me.flag_6b.Location = New System.Drawing.Point(31, 376)
        Me.flag_6b.Name = "flag_6b"
        Me.flag_6b.Size = New System.Drawing.Size(32, 20)
        Me.flag_6b.TabIndex = 608
        Me.flag_6b.TabStop = False
        '
        'lbl_Name6a
        '
        Me.lbl_Name6a.AutoSize = True
        Me.lbl_Name6a.Location = New System.Drawing.Point(69, 360)
        Me.lbl_Name6a.Name = "lbl_Name6a"
        Me.lbl_Name6a.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name6a.TabIndex = 607
        Me.lbl_Name6a.Text = "Name 6a"
        '
        'flag_6a
        '
        Me.flag_6a.Location = New System.Drawing.Point(31, 353)
        Me.flag_6a.Name = "flag_6a"
        Me.flag_6a.Size = New System.Drawing.Size(32, 20)
        Me.flag_6a.TabIndex = 606
        Me.flag_6a.TabStop = False
        '
        'lbl_No6
        '
        Me.lbl_No6.AutoSize = True
        Me.lbl_No6.Location = New System.Drawing.Point(12, 367)
        Me.lbl_No6.Name = "lbl_No6"
        Me.lbl_No6.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No6.TabIndex = 605
        Me.lbl_No6.Text = "6"
        '
        'ln6
        '
        Me.ln6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln6.Location = New System.Drawing.Point(12, 400)
        Me.ln6.Name = "ln6"
        Me.ln6.Size = New System.Drawing.Size(250, 1)
        Me.ln6.TabIndex = 604
        '
        'lbl_Name5b
        '
        Me.lbl_Name5b.AutoSize = True
        Me.lbl_Name5b.Location = New System.Drawing.Point(69, 319)
        Me.lbl_Name5b.Name = "lbl_Name5b"
        Me.lbl_Name5b.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name5b.TabIndex = 603
        Me.lbl_Name5b.Text = "Name 5b"
        '
        'flag_5b
        '
        Me.flag_5b.Location = New System.Drawing.Point(31, 312)
        Me.flag_5b.Name = "flag_5b"
        Me.flag_5b.Size = New System.Drawing.Size(32, 20)
        Me.flag_5b.TabIndex = 602
        Me.flag_5b.TabStop = False
        '
        'ln67
        '
        Me.ln67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln67.Location = New System.Drawing.Point(263, 369)
        Me.ln67.Name = "ln67"
        Me.ln67.Size = New System.Drawing.Size(250, 1)
        Me.ln67.TabIndex = 601
        '
        'h3
        '
        Me.h3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h3.Location = New System.Drawing.Point(262, 336)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(1, 65)
        Me.h3.TabIndex = 600
        '
        'lbl_Name5a
        '
        Me.lbl_Name5a.AutoSize = True
        Me.lbl_Name5a.Location = New System.Drawing.Point(69, 296)
        Me.lbl_Name5a.Name = "lbl_Name5a"
        Me.lbl_Name5a.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name5a.TabIndex = 599
        Me.lbl_Name5a.Text = "Name 5a"
        '
        'flag_5a
        '
        Me.flag_5a.Location = New System.Drawing.Point(31, 289)
        Me.flag_5a.Name = "flag_5a"
        Me.flag_5a.Size = New System.Drawing.Size(32, 20)
        Me.flag_5a.TabIndex = 598
        Me.flag_5a.TabStop = False
        '
        'lbl_No5
        '
        Me.lbl_No5.AutoSize = True
        Me.lbl_No5.Location = New System.Drawing.Point(12, 303)
        Me.lbl_No5.Name = "lbl_No5"
        Me.lbl_No5.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No5.TabIndex = 597
        Me.lbl_No5.Text = "5"
        '
        'ln5
        '
        Me.ln5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln5.Location = New System.Drawing.Point(12, 336)
        Me.ln5.Name = "ln5"
        Me.ln5.Size = New System.Drawing.Size(250, 1)
        Me.ln5.TabIndex = 596
        '
        'sc66
        '
        Me.sc66.AutoSize = True
        Me.sc66.Location = New System.Drawing.Point(279, 249)
        Me.sc66.Name = "sc66"
        Me.sc66.Size = New System.Drawing.Size(94, 13)
        Me.sc66.TabIndex = 595
        Me.sc66.Text = "21-11 11-21 21-19"
        '
        'lbl_Name66b
        '
        Me.lbl_Name66b.AutoSize = True
        Me.lbl_Name66b.Location = New System.Drawing.Point(317, 222)
        Me.lbl_Name66b.Name = "lbl_Name66b"
        Me.lbl_Name66b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name66b.TabIndex = 594
        Me.lbl_Name66b.Text = "Name 66b"
        '
        'flag_66b
        '
        Me.flag_66b.Location = New System.Drawing.Point(279, 215)
        Me.flag_66b.Name = "flag_66b"
        Me.flag_66b.Size = New System.Drawing.Size(32, 20)
        Me.flag_66b.TabIndex = 593
        Me.flag_66b.TabStop = False
        '
        'lbl_Name66a
        '
        Me.lbl_Name66a.AutoSize = True
        Me.lbl_Name66a.Location = New System.Drawing.Point(317, 199)
        Me.lbl_Name66a.Name = "lbl_Name66a"
        Me.lbl_Name66a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name66a.TabIndex = 592
        Me.lbl_Name66a.Text = "Name 66a"
        '
        'flag_66a
        '
        Me.flag_66a.Location = New System.Drawing.Point(279, 192)
        Me.flag_66a.Name = "flag_66a"
        Me.flag_66a.Size = New System.Drawing.Size(32, 20)
        Me.flag_66a.TabIndex = 591
        Me.flag_66a.TabStop = False
        '
        'sc65
        '
        Me.sc65.AutoSize = True
        Me.sc65.Location = New System.Drawing.Point(276, 122)
        Me.sc65.Name = "sc65"
        Me.sc65.Size = New System.Drawing.Size(94, 13)
        Me.sc65.TabIndex = 590
        Me.sc65.Text = "21-11 11-21 21-19"
        '
        'lbl_Name65b
        '
        Me.lbl_Name65b.AutoSize = True
        Me.lbl_Name65b.Location = New System.Drawing.Point(317, 95)
        Me.lbl_Name65b.Name = "lbl_Name65b"
        Me.lbl_Name65b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name65b.TabIndex = 589
        Me.lbl_Name65b.Text = "Name 65b"
        '
        'flag_65b
        '
        Me.flag_65b.Location = New System.Drawing.Point(279, 88)
        Me.flag_65b.Name = "flag_65b"
        Me.flag_65b.Size = New System.Drawing.Size(32, 20)
        Me.flag_65b.TabIndex = 588
        Me.flag_65b.TabStop = False
        '
        'lbl_Name65a
        '
        Me.lbl_Name65a.AutoSize = True
        Me.lbl_Name65a.Location = New System.Drawing.Point(317, 72)
        Me.lbl_Name65a.Name = "lbl_Name65a"
        Me.lbl_Name65a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name65a.TabIndex = 587
        Me.lbl_Name65a.Text = "Name 65a"
        '
        'flag_65a
        '
        Me.flag_65a.Location = New System.Drawing.Point(279, 65)
        Me.flag_65a.Name = "flag_65a"
        Me.flag_65a.Size = New System.Drawing.Size(32, 20)
        Me.flag_65a.TabIndex = 586
        Me.flag_65a.TabStop = False
        '
        'h33
        '
        Me.h33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h33.Location = New System.Drawing.Point(512, 116)
        Me.h33.Name = "h33"
        Me.h33.Size = New System.Drawing.Size(1, 127)
        Me.h33.TabIndex = 585
        '
        'lbl_Name4b
        '
        Me.lbl_Name4b.AutoSize = True
        Me.lbl_Name4b.Location = New System.Drawing.Point(69, 256)
        Me.lbl_Name4b.Name = "lbl_Name4b"
        Me.lbl_Name4b.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name4b.TabIndex = 584
        Me.lbl_Name4b.Text = "Name 4b"
        '
        'flag_4b
        '
        Me.flag_4b.Location = New System.Drawing.Point(31, 249)
        Me.flag_4b.Name = "flag_4b"
        Me.flag_4b.Size = New System.Drawing.Size(32, 20)
        Me.flag_4b.TabIndex = 583
        Me.flag_4b.TabStop = False
        '
        'lbl_Name4a
        '
        Me.lbl_Name4a.AutoSize = True
        Me.lbl_Name4a.Location = New System.Drawing.Point(69, 233)
        Me.lbl_Name4a.Name = "lbl_Name4a"
        Me.lbl_Name4a.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name4a.TabIndex = 582
        Me.lbl_Name4a.Text = "Name 4a"
        '
        'flag_4a
        '
        Me.flag_4a.Location = New System.Drawing.Point(31, 226)
        Me.flag_4a.Name = "flag_4a"
        Me.flag_4a.Size = New System.Drawing.Size(32, 20)
        Me.flag_4a.TabIndex = 581
        Me.flag_4a.TabStop = False
        '
        'lbl_No4
        '
        Me.lbl_No4.AutoSize = True
        Me.lbl_No4.Location = New System.Drawing.Point(12, 240)
        Me.lbl_No4.Name = "lbl_No4"
        Me.lbl_No4.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No4.TabIndex = 580
        Me.lbl_No4.Text = "4"
        '
        'ln4
        '
        Me.ln4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln4.Location = New System.Drawing.Point(12, 273)
        Me.ln4.Name = "ln4"
        Me.ln4.Size = New System.Drawing.Size(250, 1)
        Me.ln4.TabIndex = 579
        '
        'lbl_Name3b
        '
        Me.lbl_Name3b.AutoSize = True
        Me.lbl_Name3b.Location = New System.Drawing.Point(69, 192)
        Me.lbl_Name3b.Name = "lbl_Name3b"
        Me.lbl_Name3b.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name3b.TabIndex = 578
        Me.lbl_Name3b.Text = "Name 3b"
        '
        'flag_3b
        '
        Me.flag_3b.Location = New System.Drawing.Point(31, 185)
        Me.flag_3b.Name = "flag_3b"
        Me.flag_3b.Size = New System.Drawing.Size(32, 20)
        Me.flag_3b.TabIndex = 577
        Me.flag_3b.TabStop = False
        '
        'ln66
        '
        Me.ln66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln66.Location = New System.Drawing.Point(263, 242)
        Me.ln66.Name = "ln66"
        Me.ln66.Size = New System.Drawing.Size(250, 1)
        Me.ln66.TabIndex = 576
        '
        'h2
        '
        Me.h2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h2.Location = New System.Drawing.Point(262, 209)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(1, 65)
        Me.h2.TabIndex = 575
        '
        'lbl_Name3a
        '
        Me.lbl_Name3a.AutoSize = True
        Me.lbl_Name3a.Location = New System.Drawing.Point(69, 169)
        Me.lbl_Name3a.Name = "lbl_Name3a"
        Me.lbl_Name3a.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name3a.TabIndex = 574
        Me.lbl_Name3a.Text = "Name 3a"
        '
        'flag_3a
        '
        Me.flag_3a.Location = New System.Drawing.Point(31, 162)
        Me.flag_3a.Name = "flag_3a"
        Me.flag_3a.Size = New System.Drawing.Size(32, 20)
        Me.flag_3a.TabIndex = 573
        Me.flag_3a.TabStop = False
        '
        'lbl_No3
        '
        Me.lbl_No3.AutoSize = True
        Me.lbl_No3.Location = New System.Drawing.Point(12, 176)
        Me.lbl_No3.Name = "lbl_No3"
        Me.lbl_No3.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No3.TabIndex = 572
        Me.lbl_No3.Text = "3"
        '
        'ln3
        '
        Me.ln3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln3.Location = New System.Drawing.Point(12, 209)
        Me.ln3.Name = "ln3"
        Me.ln3.Size = New System.Drawing.Size(250, 1)
        Me.ln3.TabIndex = 571
        '
        'lbl_Name2b
        '
        Me.lbl_Name2b.AutoSize = True
        Me.lbl_Name2b.Location = New System.Drawing.Point(69, 129)
        Me.lbl_Name2b.Name = "lbl_Name2b"
        Me.lbl_Name2b.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name2b.TabIndex = 570
        Me.lbl_Name2b.Text = "Name 2b"
        '
        'flag_2b
        '
        Me.flag_2b.Location = New System.Drawing.Point(31, 122)
        Me.flag_2b.Name = "flag_2b"
        Me.flag_2b.Size = New System.Drawing.Size(32, 20)
        Me.flag_2b.TabIndex = 569
        Me.flag_2b.TabStop = False
        '
        'lbl_Name2a
        '
        Me.lbl_Name2a.AutoSize = True
        Me.lbl_Name2a.Location = New System.Drawing.Point(69, 106)
        Me.lbl_Name2a.Name = "lbl_Name2a"
        Me.lbl_Name2a.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name2a.TabIndex = 568
        Me.lbl_Name2a.Text = "Name 2a"
        '
        'flag_2a
        '
        Me.flag_2a.Location = New System.Drawing.Point(31, 99)
        Me.flag_2a.Name = "flag_2a"
        Me.flag_2a.Size = New System.Drawing.Size(32, 20)
        Me.flag_2a.TabIndex = 567
        Me.flag_2a.TabStop = False
        '
        'lbl_No2
        '
        Me.lbl_No2.AutoSize = True
        Me.lbl_No2.Location = New System.Drawing.Point(12, 113)
        Me.lbl_No2.Name = "lbl_No2"
        Me.lbl_No2.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No2.TabIndex = 566
        Me.lbl_No2.Text = "2"
        '
        'ln2
        '
        Me.ln2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln2.Location = New System.Drawing.Point(12, 146)
        Me.ln2.Name = "ln2"
        Me.ln2.Size = New System.Drawing.Size(250, 1)
        Me.ln2.TabIndex = 565
        '
        'lbl_Name1b
        '
        Me.lbl_Name1b.AutoSize = True
        Me.lbl_Name1b.Location = New System.Drawing.Point(69, 65)
        Me.lbl_Name1b.Name = "lbl_Name1b"
        Me.lbl_Name1b.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name1b.TabIndex = 564
        Me.lbl_Name1b.Text = "Name 1b"
        '
        'flag_1b
        '
        Me.flag_1b.Location = New System.Drawing.Point(31, 58)
        Me.flag_1b.Name = "flag_1b"
        Me.flag_1b.Size = New System.Drawing.Size(32, 20)
        Me.flag_1b.TabIndex = 563
        Me.flag_1b.TabStop = False
        '
        'ln65
        '
        Me.ln65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln65.Location = New System.Drawing.Point(263, 115)
        Me.ln65.Name = "ln65"
        Me.ln65.Size = New System.Drawing.Size(250, 1)
        Me.ln65.TabIndex = 562
        '
        'h1
        '
        Me.h1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h1.Location = New System.Drawing.Point(262, 82)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(1, 65)
        Me.h1.TabIndex = 561
        '
        'lbl_Name1a
        '
        Me.lbl_Name1a.AutoSize = True
        Me.lbl_Name1a.Location = New System.Drawing.Point(69, 42)
        Me.lbl_Name1a.Name = "lbl_Name1a"
        Me.lbl_Name1a.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Name1a.TabIndex = 556
        Me.lbl_Name1a.Text = "Name 1a"
        '
        'flag_1a
        '
        Me.flag_1a.Location = New System.Drawing.Point(31, 35)
        Me.flag_1a.Name = "flag_1a"
        Me.flag_1a.Size = New System.Drawing.Size(32, 20)
        Me.flag_1a.TabIndex = 555
        Me.flag_1a.TabStop = False
        '
        'lbl_No1
        '
        Me.lbl_No1.AutoSize = True
        Me.lbl_No1.Location = New System.Drawing.Point(12, 49)
        Me.lbl_No1.Name = "lbl_No1"
        Me.lbl_No1.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No1.TabIndex = 554
        Me.lbl_No1.Text = "1"
        '
        'ln1
        '
        Me.ln1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln1.Location = New System.Drawing.Point(12, 82)
        Me.ln1.Name = "ln1"
        Me.ln1.Size = New System.Drawing.Size(250, 1)
        Me.ln1.TabIndex = 553
        '
        'lbl_Winners
        '
        Me.lbl_Winners.AutoSize = True
        Me.lbl_Winners.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Winners.Location = New System.Drawing.Point(1604, 9)
        Me.lbl_Winners.Name = "lbl_Winners"
        Me.lbl_Winners.Size = New System.Drawing.Size(51, 13)
        Me.lbl_Winners.TabIndex = 552
        Me.lbl_Winners.Text = "Winners"
        '
        'lbl_Finals
        '
        Me.lbl_Finals.AutoSize = True
        Me.lbl_Finals.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Finals.Location = New System.Drawing.Point(1369, 9)
        Me.lbl_Finals.Name = "lbl_Finals"
        Me.lbl_Finals.Size = New System.Drawing.Size(40, 13)
        Me.lbl_Finals.TabIndex = 551
        Me.lbl_Finals.Text = "Finals"
        '
        'lbl_Semi
        '
        Me.lbl_Semi.AutoSize = True
        Me.lbl_Semi.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Semi.Location = New System.Drawing.Point(1092, 9)
        Me.lbl_Semi.Name = "lbl_Semi"
        Me.lbl_Semi.Size = New System.Drawing.Size(71, 13)
        Me.lbl_Semi.TabIndex = 550
        Me.lbl_Semi.Text = "Semi Finals"
        '
        'lbl_Quarter
        '
        Me.lbl_Quarter.AutoSize = True
        Me.lbl_Quarter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Quarter.Location = New System.Drawing.Point(842, 9)
        Me.lbl_Quarter.Name = "lbl_Quarter"
        Me.lbl_Quarter.Size = New System.Drawing.Size(86, 13)
        Me.lbl_Quarter.TabIndex = 549
        Me.lbl_Quarter.Text = "Quarter Finals"
        '
        'lbl_Round3
        '
        Me.lbl_Round3.AutoSize = True
        Me.lbl_Round3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Round3.Location = New System.Drawing.Point(598, 9)
        Me.lbl_Round3.Name = "lbl_Round3"
        Me.lbl_Round3.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Round3.TabIndex = 548
        Me.lbl_Round3.Text = "Round 3"
        '
        'lbl_Round2
        '
        Me.lbl_Round2.AutoSize = True
        Me.lbl_Round2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Round2.Location = New System.Drawing.Point(356, 9)
        Me.lbl_Round2.Name = "lbl_Round2"
        Me.lbl_Round2.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Round2.TabIndex = 547
        Me.lbl_Round2.Text = "Round 2"
        '
        'lbl_Round1
        '
        Me.lbl_Round1.AutoSize = True
        Me.lbl_Round1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Round1.Location = New System.Drawing.Point(99, 9)
        Me.lbl_Round1.Name = "lbl_Round1"
        Me.lbl_Round1.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Round1.TabIndex = 546
        Me.lbl_Round1.Text = "Round 1"
        '
        'ln0
        '
        Me.ln0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln0.Location = New System.Drawing.Point(12, 22)
        Me.ln0.Name = "ln0"
        Me.ln0.Size = New System.Drawing.Size(1850, 1)
        Me.ln0.TabIndex = 545
        '
        'frmDrawDouble
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 521)
        Me.Controls.Add(Me.Panel_Draws)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmDrawDouble"
        Me.ShowInTaskbar = False
        Me.Text = "frmDrawDouble"
        Me.Panel_Draws.ResumeLayout(False)
        Me.Panel_Draws.PerformLayout()
        CType(Me.flag_127b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_127a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_126b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_126a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_125b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_125a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_124b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_124a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_123b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_123a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_122b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_122a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_121b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_121a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_120b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_120a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_119b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_119a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_118b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_118a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_117b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_117a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_116b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_116a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_115b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_115a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_114b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_114a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_113b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_113a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_112b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_112a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_111b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_111a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_110b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_110a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_109b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_109a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_108b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_108a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_107b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_107a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_106b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_106a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_105b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_105a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_104b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_104a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_103b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_103a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_102b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_102a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_101b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_101a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_100b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_100a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_99b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_99a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_98b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_98a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_97b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_97a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_96b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_96a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_95b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_95a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_64b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_64a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_63b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_63a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_62b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_62a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_61b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_61a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_94b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_94a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_93b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_93a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_60b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_60a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_59b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_59a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_58b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_58a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_57b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_57a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_92b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_92a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_91b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_91a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_56b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_56a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_55b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_55a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_54b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_54a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_53b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_53a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_90b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_90a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_89b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_89a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_52b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_52a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_51b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_51a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_50b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_50a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_49b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_49a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_88b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_88a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_87b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_87a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_48b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_48a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_47b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_47a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_46b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_46a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_45b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_45a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_86b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_86a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_85b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_85a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_44b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_44a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_43b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_43a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_42b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_42a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_41b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_41a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_84b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_84a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_83b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_83a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_40b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_40a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_39b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_39a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_38b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_38a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_37b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_37a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_82b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_82a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_81b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_81a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_36b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_36a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_35b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_35a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_34b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_34a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_33b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_33a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_80b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_80a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_79b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_79a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_32b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_32a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_31b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_31a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_30b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_30a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_29b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_29a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_78b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_78a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_77b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_77a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_28b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_28a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_27b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_27a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_26b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_26a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_25b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_25a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_76b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_76a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_75b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_75a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_24b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_24a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_74b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_74a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_73b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_73a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_72b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_72a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_71b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_71a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_16b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_16a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_70b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_70a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_69b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_69a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_12b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_12a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_11b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_11a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_10b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_10a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_9b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_9a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_68b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_68a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_67b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_67a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_8b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_8a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_7b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_7a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_6b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_6a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_5b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_5a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_66b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_66a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_65b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_65a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_4a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
