<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatisticsSingle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatisticsSingle))
        Me.Panel_Statistics = New System.Windows.Forms.Panel
        Me.lbl_Statistics = New System.Windows.Forms.Label
        Me.lbl_ServiceError2 = New System.Windows.Forms.Label
        Me.lbl_serviceError1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_ServiceError = New System.Windows.Forms.Label
        Me.lbl_UnforcedError2 = New System.Windows.Forms.Label
        Me.lbl_UnforcedError1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbl_UnforcedError = New System.Windows.Forms.Label
        Me.lbl_OtherWin2 = New System.Windows.Forms.Label
        Me.lbl_OtherWin1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_Other = New System.Windows.Forms.Label
        Me.lbl_ClearWin2 = New System.Windows.Forms.Label
        Me.lbl_ClearWin1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_Clear = New System.Windows.Forms.Label
        Me.lbl_NetWin2 = New System.Windows.Forms.Label
        Me.lbl_NetWin1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_Net = New System.Windows.Forms.Label
        Me.lbl_SmashWin2 = New System.Windows.Forms.Label
        Me.lbl_SmashWin1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_Smash = New System.Windows.Forms.Label
        Me.ln01 = New System.Windows.Forms.Label
        Me.but_Close = New System.Windows.Forms.Button
        Me.lbl_CurrentRanking2 = New System.Windows.Forms.Label
        Me.lbl_Country2 = New System.Windows.Forms.Label
        Me.Pic_Country2 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName2 = New System.Windows.Forms.Label
        Me.gbx_Picture2 = New System.Windows.Forms.GroupBox
        Me.Pic_Player2 = New System.Windows.Forms.PictureBox
        Me.lbl_CurrentRanking1 = New System.Windows.Forms.Label
        Me.lbl_Country1 = New System.Windows.Forms.Label
        Me.Pic_Country1 = New System.Windows.Forms.PictureBox
        Me.lbl_PlayerName1 = New System.Windows.Forms.Label
        Me.gbx_Picture1 = New System.Windows.Forms.GroupBox
        Me.Pic_Player1 = New System.Windows.Forms.PictureBox
        Me.lbl_game2c = New System.Windows.Forms.Label
        Me.lbl_game1c = New System.Windows.Forms.Label
        Me.lbl_game2b = New System.Windows.Forms.Label
        Me.lbl_game1b = New System.Windows.Forms.Label
        Me.lbl_game2a = New System.Windows.Forms.Label
        Me.lbl_game1a = New System.Windows.Forms.Label
        Me.Panel_Statistics.SuspendLayout()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture2.SuspendLayout()
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_Picture1.SuspendLayout()
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Statistics
        '
        Me.Panel_Statistics.BackColor = System.Drawing.Color.White
        Me.Panel_Statistics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Statistics.Controls.Add(Me.lbl_Statistics)
        Me.Panel_Statistics.Controls.Add(Me.lbl_ServiceError2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_serviceError1)
        Me.Panel_Statistics.Controls.Add(Me.Label8)
        Me.Panel_Statistics.Controls.Add(Me.lbl_ServiceError)
        Me.Panel_Statistics.Controls.Add(Me.lbl_UnforcedError2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_UnforcedError1)
        Me.Panel_Statistics.Controls.Add(Me.Label6)
        Me.Panel_Statistics.Controls.Add(Me.lbl_UnforcedError)
        Me.Panel_Statistics.Controls.Add(Me.lbl_OtherWin2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_OtherWin1)
        Me.Panel_Statistics.Controls.Add(Me.Label4)
        Me.Panel_Statistics.Controls.Add(Me.lbl_Other)
        Me.Panel_Statistics.Controls.Add(Me.lbl_ClearWin2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_ClearWin1)
        Me.Panel_Statistics.Controls.Add(Me.Label3)
        Me.Panel_Statistics.Controls.Add(Me.lbl_Clear)
        Me.Panel_Statistics.Controls.Add(Me.lbl_NetWin2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_NetWin1)
        Me.Panel_Statistics.Controls.Add(Me.Label1)
        Me.Panel_Statistics.Controls.Add(Me.lbl_Net)
        Me.Panel_Statistics.Controls.Add(Me.lbl_SmashWin2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_SmashWin1)
        Me.Panel_Statistics.Controls.Add(Me.Label2)
        Me.Panel_Statistics.Controls.Add(Me.lbl_Smash)
        Me.Panel_Statistics.Controls.Add(Me.ln01)
        Me.Panel_Statistics.Location = New System.Drawing.Point(7, 168)
        Me.Panel_Statistics.Name = "Panel_Statistics"
        Me.Panel_Statistics.Size = New System.Drawing.Size(671, 169)
        Me.Panel_Statistics.TabIndex = 0
        '
        'lbl_Statistics
        '
        Me.lbl_Statistics.AutoSize = True
        Me.lbl_Statistics.BackColor = System.Drawing.Color.White
        Me.lbl_Statistics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Statistics.Location = New System.Drawing.Point(297, 7)
        Me.lbl_Statistics.Name = "lbl_Statistics"
        Me.lbl_Statistics.Size = New System.Drawing.Size(71, 16)
        Me.lbl_Statistics.TabIndex = 115
        Me.lbl_Statistics.Text = "Statistics"
        '
        'lbl_ServiceError2
        '
        Me.lbl_ServiceError2.BackColor = System.Drawing.Color.White
        Me.lbl_ServiceError2.Location = New System.Drawing.Point(620, 137)
        Me.lbl_ServiceError2.Name = "lbl_ServiceError2"
        Me.lbl_ServiceError2.Size = New System.Drawing.Size(33, 13)
        Me.lbl_ServiceError2.TabIndex = 111
        Me.lbl_ServiceError2.Text = "0"
        Me.lbl_ServiceError2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_serviceError1
        '
        Me.lbl_serviceError1.BackColor = System.Drawing.Color.White
        Me.lbl_serviceError1.Location = New System.Drawing.Point(15, 137)
        Me.lbl_serviceError1.Name = "lbl_serviceError1"
        Me.lbl_serviceError1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_serviceError1.TabIndex = 110
        Me.lbl_serviceError1.Text = "0"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(9, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(650, 1)
        Me.Label8.TabIndex = 109
        '
        'lbl_ServiceError
        '
        Me.lbl_ServiceError.AutoSize = True
        Me.lbl_ServiceError.BackColor = System.Drawing.Color.White
        Me.lbl_ServiceError.Location = New System.Drawing.Point(298, 137)
        Me.lbl_ServiceError.Name = "lbl_ServiceError"
        Me.lbl_ServiceError.Size = New System.Drawing.Size(73, 13)
        Me.lbl_ServiceError.TabIndex = 108
        Me.lbl_ServiceError.Text = "Service Errors"
        '
        'lbl_UnforcedError2
        '
        Me.lbl_UnforcedError2.BackColor = System.Drawing.Color.White
        Me.lbl_UnforcedError2.Location = New System.Drawing.Point(617, 116)
        Me.lbl_UnforcedError2.Name = "lbl_UnforcedError2"
        Me.lbl_UnforcedError2.Size = New System.Drawing.Size(36, 13)
        Me.lbl_UnforcedError2.TabIndex = 107
        Me.lbl_UnforcedError2.Text = "0"
        Me.lbl_UnforcedError2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_UnforcedError1
        '
        Me.lbl_UnforcedError1.BackColor = System.Drawing.Color.White
        Me.lbl_UnforcedError1.Location = New System.Drawing.Point(15, 116)
        Me.lbl_UnforcedError1.Name = "lbl_UnforcedError1"
        Me.lbl_UnforcedError1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_UnforcedError1.TabIndex = 106
        Me.lbl_UnforcedError1.Text = "0"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(9, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(650, 1)
        Me.Label6.TabIndex = 105
        '
        'lbl_UnforcedError
        '
        Me.lbl_UnforcedError.AutoSize = True
        Me.lbl_UnforcedError.BackColor = System.Drawing.Color.White
        Me.lbl_UnforcedError.Location = New System.Drawing.Point(294, 116)
        Me.lbl_UnforcedError.Name = "lbl_UnforcedError"
        Me.lbl_UnforcedError.Size = New System.Drawing.Size(81, 13)
        Me.lbl_UnforcedError.TabIndex = 104
        Me.lbl_UnforcedError.Text = "Unforced Errors"
        '
        'lbl_OtherWin2
        '
        Me.lbl_OtherWin2.BackColor = System.Drawing.Color.White
        Me.lbl_OtherWin2.Location = New System.Drawing.Point(614, 95)
        Me.lbl_OtherWin2.Name = "lbl_OtherWin2"
        Me.lbl_OtherWin2.Size = New System.Drawing.Size(39, 13)
        Me.lbl_OtherWin2.TabIndex = 103
        Me.lbl_OtherWin2.Text = "0"
        Me.lbl_OtherWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_OtherWin1
        '
        Me.lbl_OtherWin1.BackColor = System.Drawing.Color.White
        Me.lbl_OtherWin1.Location = New System.Drawing.Point(15, 95)
        Me.lbl_OtherWin1.Name = "lbl_OtherWin1"
        Me.lbl_OtherWin1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_OtherWin1.TabIndex = 102
        Me.lbl_OtherWin1.Text = "0"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(9, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(650, 1)
        Me.Label4.TabIndex = 101
        '
        'lbl_Other
        '
        Me.lbl_Other.AutoSize = True
        Me.lbl_Other.BackColor = System.Drawing.Color.White
        Me.lbl_Other.Location = New System.Drawing.Point(296, 95)
        Me.lbl_Other.Name = "lbl_Other"
        Me.lbl_Other.Size = New System.Drawing.Size(75, 13)
        Me.lbl_Other.TabIndex = 100
        Me.lbl_Other.Text = "Other Winners"
        '
        'lbl_ClearWin2
        '
        Me.lbl_ClearWin2.BackColor = System.Drawing.Color.White
        Me.lbl_ClearWin2.Location = New System.Drawing.Point(617, 74)
        Me.lbl_ClearWin2.Name = "lbl_ClearWin2"
        Me.lbl_ClearWin2.Size = New System.Drawing.Size(36, 13)
        Me.lbl_ClearWin2.TabIndex = 99
        Me.lbl_ClearWin2.Text = "0"
        Me.lbl_ClearWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ClearWin1
        '
        Me.lbl_ClearWin1.BackColor = System.Drawing.Color.White
        Me.lbl_ClearWin1.Location = New System.Drawing.Point(15, 74)
        Me.lbl_ClearWin1.Name = "lbl_ClearWin1"
        Me.lbl_ClearWin1.Size = New System.Drawing.Size(44, 13)
        Me.lbl_ClearWin1.TabIndex = 98
        Me.lbl_ClearWin1.Text = "0"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(9, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(650, 1)
        Me.Label3.TabIndex = 97
        '
        'lbl_Clear
        '
        Me.lbl_Clear.AutoSize = True
        Me.lbl_Clear.BackColor = System.Drawing.Color.White
        Me.lbl_Clear.Location = New System.Drawing.Point(297, 74)
        Me.lbl_Clear.Name = "lbl_Clear"
        Me.lbl_Clear.Size = New System.Drawing.Size(73, 13)
        Me.lbl_Clear.TabIndex = 96
        Me.lbl_Clear.Text = "Clear Winners"
        '
        'lbl_NetWin2
        '
        Me.lbl_NetWin2.BackColor = System.Drawing.Color.White
        Me.lbl_NetWin2.Location = New System.Drawing.Point(617, 53)
        Me.lbl_NetWin2.Name = "lbl_NetWin2"
        Me.lbl_NetWin2.Size = New System.Drawing.Size(36, 13)
        Me.lbl_NetWin2.TabIndex = 95
        Me.lbl_NetWin2.Text = "0"
        Me.lbl_NetWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_NetWin1
        '
        Me.lbl_NetWin1.BackColor = System.Drawing.Color.White
        Me.lbl_NetWin1.Location = New System.Drawing.Point(15, 53)
        Me.lbl_NetWin1.Name = "lbl_NetWin1"
        Me.lbl_NetWin1.Size = New System.Drawing.Size(28, 13)
        Me.lbl_NetWin1.TabIndex = 94
        Me.lbl_NetWin1.Text = "0"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(650, 1)
        Me.Label1.TabIndex = 93
        '
        'lbl_Net
        '
        Me.lbl_Net.AutoSize = True
        Me.lbl_Net.BackColor = System.Drawing.Color.White
        Me.lbl_Net.Location = New System.Drawing.Point(300, 53)
        Me.lbl_Net.Name = "lbl_Net"
        Me.lbl_Net.Size = New System.Drawing.Size(66, 13)
        Me.lbl_Net.TabIndex = 92
        Me.lbl_Net.Text = "Net Winners"
        '
        'lbl_SmashWin2
        '
        Me.lbl_SmashWin2.BackColor = System.Drawing.Color.White
        Me.lbl_SmashWin2.Location = New System.Drawing.Point(614, 32)
        Me.lbl_SmashWin2.Name = "lbl_SmashWin2"
        Me.lbl_SmashWin2.Size = New System.Drawing.Size(39, 13)
        Me.lbl_SmashWin2.TabIndex = 91
        Me.lbl_SmashWin2.Text = "0"
        Me.lbl_SmashWin2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_SmashWin1
        '
        Me.lbl_SmashWin1.BackColor = System.Drawing.Color.White
        Me.lbl_SmashWin1.Location = New System.Drawing.Point(15, 32)
        Me.lbl_SmashWin1.Name = "lbl_SmashWin1"
        Me.lbl_SmashWin1.Size = New System.Drawing.Size(38, 13)
        Me.lbl_SmashWin1.TabIndex = 90
        Me.lbl_SmashWin1.Text = "0"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(9, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(650, 1)
        Me.Label2.TabIndex = 89
        '
        'lbl_Smash
        '
        Me.lbl_Smash.AutoSize = True
        Me.lbl_Smash.BackColor = System.Drawing.Color.White
        Me.lbl_Smash.Location = New System.Drawing.Point(293, 32)
        Me.lbl_Smash.Name = "lbl_Smash"
        Me.lbl_Smash.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Smash.TabIndex = 88
        Me.lbl_Smash.Text = "Smash Winners"
        '
        'ln01
        '
        Me.ln01.BackColor = System.Drawing.SystemColors.Control
        Me.ln01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln01.Location = New System.Drawing.Point(10, 28)
        Me.ln01.Name = "ln01"
        Me.ln01.Size = New System.Drawing.Size(650, 1)
        Me.ln01.TabIndex = 87
        '
        'but_Close
        '
        Me.but_Close.Location = New System.Drawing.Point(615, 343)
        Me.but_Close.Name = "but_Close"
        Me.but_Close.Size = New System.Drawing.Size(63, 23)
        Me.but_Close.TabIndex = 1
        Me.but_Close.Text = "Close"
        Me.but_Close.UseVisualStyleBackColor = True
        '
        'lbl_CurrentRanking2
        '
        Me.lbl_CurrentRanking2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_CurrentRanking2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_CurrentRanking2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_CurrentRanking2.Location = New System.Drawing.Point(371, 71)
        Me.lbl_CurrentRanking2.Name = "lbl_CurrentRanking2"
        Me.lbl_CurrentRanking2.Size = New System.Drawing.Size(158, 18)
        Me.lbl_CurrentRanking2.TabIndex = 51
        Me.lbl_CurrentRanking2.Text = "Current Ranking : 3"
        Me.lbl_CurrentRanking2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Country2
        '
        Me.lbl_Country2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country2.Location = New System.Drawing.Point(348, 53)
        Me.lbl_Country2.Name = "lbl_Country2"
        Me.lbl_Country2.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country2.TabIndex = 50
        Me.lbl_Country2.Text = "Country Name"
        Me.lbl_Country2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_Country2
        '
        Me.Pic_Country2.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country2.Location = New System.Drawing.Point(479, 8)
        Me.Pic_Country2.Name = "Pic_Country2"
        Me.Pic_Country2.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country2.TabIndex = 49
        Me.Pic_Country2.TabStop = False
        '
        'lbl_PlayerName2
        '
        Me.lbl_PlayerName2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName2.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName2.Location = New System.Drawing.Point(324, 37)
        Me.lbl_PlayerName2.Name = "lbl_PlayerName2"
        Me.lbl_PlayerName2.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName2.TabIndex = 48
        Me.lbl_PlayerName2.Text = "Player Name"
        Me.lbl_PlayerName2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_Picture2
        '
        Me.gbx_Picture2.Controls.Add(Me.Pic_Player2)
        Me.gbx_Picture2.Location = New System.Drawing.Point(532, -2)
        Me.gbx_Picture2.Name = "gbx_Picture2"
        Me.gbx_Picture2.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture2.TabIndex = 47
        Me.gbx_Picture2.TabStop = False
        '
        'Pic_Player2
        '
        Me.Pic_Player2.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player2.Name = "Pic_Player2"
        Me.Pic_Player2.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player2.TabIndex = 1
        Me.Pic_Player2.TabStop = False
        '
        'lbl_CurrentRanking1
        '
        Me.lbl_CurrentRanking1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_CurrentRanking1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_CurrentRanking1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_CurrentRanking1.Location = New System.Drawing.Point(156, 71)
        Me.lbl_CurrentRanking1.Name = "lbl_CurrentRanking1"
        Me.lbl_CurrentRanking1.Size = New System.Drawing.Size(158, 18)
        Me.lbl_CurrentRanking1.TabIndex = 46
        Me.lbl_CurrentRanking1.Text = "Current Ranking : 3"
        Me.lbl_CurrentRanking1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Country1
        '
        Me.lbl_Country1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Country1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Country1.Location = New System.Drawing.Point(156, 53)
        Me.lbl_Country1.Name = "lbl_Country1"
        Me.lbl_Country1.Size = New System.Drawing.Size(181, 18)
        Me.lbl_Country1.TabIndex = 45
        Me.lbl_Country1.Text = "Country Name"
        Me.lbl_Country1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Country1
        '
        Me.Pic_Country1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Country1.Location = New System.Drawing.Point(159, 8)
        Me.Pic_Country1.Name = "Pic_Country1"
        Me.Pic_Country1.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country1.TabIndex = 44
        Me.Pic_Country1.TabStop = False
        '
        'lbl_PlayerName1
        '
        Me.lbl_PlayerName1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayerName1.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_PlayerName1.Location = New System.Drawing.Point(156, 37)
        Me.lbl_PlayerName1.Name = "lbl_PlayerName1"
        Me.lbl_PlayerName1.Size = New System.Drawing.Size(205, 19)
        Me.lbl_PlayerName1.TabIndex = 43
        Me.lbl_PlayerName1.Text = "Player Name"
        Me.lbl_PlayerName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_Picture1
        '
        Me.gbx_Picture1.Controls.Add(Me.Pic_Player1)
        Me.gbx_Picture1.Location = New System.Drawing.Point(8, -2)
        Me.gbx_Picture1.Name = "gbx_Picture1"
        Me.gbx_Picture1.Size = New System.Drawing.Size(145, 164)
        Me.gbx_Picture1.TabIndex = 42
        Me.gbx_Picture1.TabStop = False
        '
        'Pic_Player1
        '
        Me.Pic_Player1.Location = New System.Drawing.Point(9, 12)
        Me.Pic_Player1.Name = "Pic_Player1"
        Me.Pic_Player1.Size = New System.Drawing.Size(126, 145)
        Me.Pic_Player1.TabIndex = 1
        Me.Pic_Player1.TabStop = False
        '
        'lbl_game2c
        '
        Me.lbl_game2c.BackColor = System.Drawing.Color.White
        Me.lbl_game2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game2c.Location = New System.Drawing.Point(352, 135)
        Me.lbl_game2c.Name = "lbl_game2c"
        Me.lbl_game2c.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game2c.TabIndex = 59
        Me.lbl_game2c.Text = "21"
        Me.lbl_game2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game2c.Visible = False
        '
        'lbl_game1c
        '
        Me.lbl_game1c.BackColor = System.Drawing.Color.White
        Me.lbl_game1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game1c.Location = New System.Drawing.Point(309, 135)
        Me.lbl_game1c.Name = "lbl_game1c"
        Me.lbl_game1c.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game1c.TabIndex = 56
        Me.lbl_game1c.Text = "21"
        Me.lbl_game1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_game1c.Visible = False
        '
        'lbl_game2b
        '
        Me.lbl_game2b.BackColor = System.Drawing.Color.White
        Me.lbl_game2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game2b.Location = New System.Drawing.Point(352, 113)
        Me.lbl_game2b.Name = "lbl_game2b"
        Me.lbl_game2b.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game2b.TabIndex = 58
        Me.lbl_game2b.Text = "21"
        Me.lbl_game2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_game1b
        '
        Me.lbl_game1b.BackColor = System.Drawing.Color.White
        Me.lbl_game1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game1b.Location = New System.Drawing.Point(309, 113)
        Me.lbl_game1b.Name = "lbl_game1b"
        Me.lbl_game1b.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game1b.TabIndex = 55
        Me.lbl_game1b.Text = "21"
        Me.lbl_game1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_game2a
        '
        Me.lbl_game2a.BackColor = System.Drawing.Color.White
        Me.lbl_game2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game2a.Location = New System.Drawing.Point(352, 91)
        Me.lbl_game2a.Name = "lbl_game2a"
        Me.lbl_game2a.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game2a.TabIndex = 57
        Me.lbl_game2a.Text = "21"
        Me.lbl_game2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_game1a
        '
        Me.lbl_game1a.BackColor = System.Drawing.Color.White
        Me.lbl_game1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_game1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_game1a.Location = New System.Drawing.Point(309, 91)
        Me.lbl_game1a.Name = "lbl_game1a"
        Me.lbl_game1a.Size = New System.Drawing.Size(28, 20)
        Me.lbl_game1a.TabIndex = 54
        Me.lbl_game1a.Text = "21"
        Me.lbl_game1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmStatisticsSingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 370)
        Me.Controls.Add(Me.lbl_game2c)
        Me.Controls.Add(Me.lbl_game2b)
        Me.Controls.Add(Me.lbl_game2a)
        Me.Controls.Add(Me.lbl_game1c)
        Me.Controls.Add(Me.lbl_game1b)
        Me.Controls.Add(Me.lbl_game1a)
        Me.Controls.Add(Me.lbl_CurrentRanking2)
        Me.Controls.Add(Me.lbl_Country2)
        Me.Controls.Add(Me.Pic_Country2)
        Me.Controls.Add(Me.lbl_PlayerName2)
        Me.Controls.Add(Me.gbx_Picture2)
        Me.Controls.Add(Me.lbl_CurrentRanking1)
        Me.Controls.Add(Me.lbl_Country1)
        Me.Controls.Add(Me.Pic_Country1)
        Me.Controls.Add(Me.lbl_PlayerName1)
        Me.Controls.Add(Me.gbx_Picture1)
        Me.Controls.Add(Me.but_Close)
        Me.Controls.Add(Me.Panel_Statistics)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStatisticsSingle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Match Statistics"
        Me.Panel_Statistics.ResumeLayout(False)
        Me.Panel_Statistics.PerformLayout()
        CType(Me.Pic_Country2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture2.ResumeLayout(False)
        CType(Me.Pic_Player2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Country1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_Picture1.ResumeLayout(False)
        CType(Me.Pic_Player1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Statistics As System.Windows.Forms.Panel
    Friend WithEvents lbl_Statistics As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceError2 As System.Windows.Forms.Label
    Friend WithEvents lbl_serviceError1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceError As System.Windows.Forms.Label
    Friend WithEvents lbl_UnforcedError2 As System.Windows.Forms.Label
    Friend WithEvents lbl_UnforcedError1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_UnforcedError As System.Windows.Forms.Label
    Friend WithEvents lbl_OtherWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_OtherWin1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Other As System.Windows.Forms.Label
    Friend WithEvents lbl_ClearWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ClearWin1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Clear As System.Windows.Forms.Label
    Friend WithEvents lbl_NetWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_NetWin1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Net As System.Windows.Forms.Label
    Friend WithEvents lbl_SmashWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_SmashWin1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Smash As System.Windows.Forms.Label
    Friend WithEvents ln01 As System.Windows.Forms.Label
    Friend WithEvents but_Close As System.Windows.Forms.Button
    Friend WithEvents lbl_CurrentRanking2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Country2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName2 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_CurrentRanking1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Country1 As System.Windows.Forms.Label
    Friend WithEvents Pic_Country1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayerName1 As System.Windows.Forms.Label
    Friend WithEvents gbx_Picture1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Player1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_game2c As System.Windows.Forms.Label
    Friend WithEvents lbl_game1c As System.Windows.Forms.Label
    Friend WithEvents lbl_game2b As System.Windows.Forms.Label
    Friend WithEvents lbl_game1b As System.Windows.Forms.Label
    Friend WithEvents lbl_game2a As System.Windows.Forms.Label
    Friend WithEvents lbl_game1a As System.Windows.Forms.Label
End Class
