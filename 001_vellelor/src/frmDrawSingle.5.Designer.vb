Partial Class frmDrawSingle
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDrawSingle))
        Me.lbl_Name3.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name3.TabIndex = 15
        Me.lbl_Name3.Text = "Name 3"
        '
        'flag_3
        '
        Me.flag_3.Location = New System.Drawing.Point(31, 114)
        Me.flag_3.Name = "flag_3"
        Me.flag_3.Size = New System.Drawing.Size(32, 20)
        Me.flag_3.TabIndex = 14
        Me.flag_3.TabStop = False
        '
        'lbl_No3
        '
        Me.lbl_No3.AutoSize = True
        Me.lbl_No3.Location = New System.Drawing.Point(12, 121)
        Me.lbl_No3.Name = "lbl_No3"
        Me.lbl_No3.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No3.TabIndex = 13
        Me.lbl_No3.Text = "3"
        '
        'ln3
        '
        Me.ln3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln3.Location = New System.Drawing.Point(12, 137)
        Me.ln3.Name = "ln3"
        Me.ln3.Size = New System.Drawing.Size(250, 1)
        Me.ln3.TabIndex = 12
        '
        'h1
        '
        Me.h1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h1.Location = New System.Drawing.Point(262, 63)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(1, 38)
        Me.h1.TabIndex = 11
        '
        'lbl_Name2
        '
        Me.lbl_Name2.AutoSize = True
        Me.lbl_Name2.Location = New System.Drawing.Point(69, 84)
        Me.lbl_Name2.Name = "lbl_Name2"
        Me.lbl_Name2.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name2.TabIndex = 10
        Me.lbl_Name2.Text = "Name 2"
        '
        'flag_2
        '
        Me.flag_2.Location = New System.Drawing.Point(31, 77)
        Me.flag_2.Name = "flag_2"
        Me.flag_2.Size = New System.Drawing.Size(32, 20)
        Me.flag_2.TabIndex = 9
        Me.flag_2.TabStop = False
        '
        'lbl_No2
        '
        Me.lbl_No2.AutoSize = True
        Me.lbl_No2.Location = New System.Drawing.Point(12, 84)
        Me.lbl_No2.Name = "lbl_No2"
        Me.lbl_No2.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No2.TabIndex = 8
        Me.lbl_No2.Text = "2"
        '
        'ln2
        '
        Me.ln2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln2.Location = New System.Drawing.Point(12, 100)
        Me.ln2.Name = "ln2"
        Me.ln2.Size = New System.Drawing.Size(250, 1)
        Me.ln2.TabIndex = 7
        '
        'lbl_Name1
        '
        Me.lbl_Name1.AutoSize = True
        Me.lbl_Name1.Location = New System.Drawing.Point(69, 47)
        Me.lbl_Name1.Name = "lbl_Name1"
        Me.lbl_Name1.Size = New System.Drawing.Size(44, 13)
        Me.lbl_Name1.TabIndex = 6
        Me.lbl_Name1.Text = "Name 1"
        '
        'flag_1
        '
        Me.flag_1.Location = New System.Drawing.Point(31, 40)
        Me.flag_1.Name = "flag_1"
        Me.flag_1.Size = New System.Drawing.Size(32, 20)
        Me.flag_1.TabIndex = 5
        Me.flag_1.TabStop = False
        '
        'lbl_No1
        '
        Me.lbl_No1.AutoSize = True
        Me.lbl_No1.Location = New System.Drawing.Point(12, 47)
        Me.lbl_No1.Name = "lbl_No1"
        Me.lbl_No1.Size = New System.Drawing.Size(13, 13)
        Me.lbl_No1.TabIndex = 4
        Me.lbl_No1.Text = "1"
        '
        'ln1
        '
        Me.ln1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln1.Location = New System.Drawing.Point(12, 63)
        Me.ln1.Name = "ln1"
        Me.ln1.Size = New System.Drawing.Size(250, 1)
        Me.ln1.TabIndex = 3
        '
        'lbl_Round1
        '
        Me.lbl_Round1.AutoSize = True
        Me.lbl_Round1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Round1.Location = New System.Drawing.Point(106, 9)
        Me.lbl_Round1.Name = "lbl_Round1"
        Me.lbl_Round1.Size = New System.Drawing.Size(54, 13)
        Me.lbl_Round1.TabIndex = 2
        Me.lbl_Round1.Text = "Round 1"
        '
        'ln0
        '
        Me.ln0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln0.Location = New System.Drawing.Point(12, 22)
        Me.ln0.Name = "ln0"
        Me.ln0.Size = New System.Drawing.Size(1850, 1)
        Me.ln0.TabIndex = 1
        '
        'frmDrawSingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 521)
        Me.Controls.Add(Me.Panel_Draws)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmDrawSingle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDraw"
        Me.Panel_Draws.ResumeLayout(False)
        Me.Panel_Draws.PerformLayout()
        CType(Me.flag_127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
