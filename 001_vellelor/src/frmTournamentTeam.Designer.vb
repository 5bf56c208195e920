Partial Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTournamentTeam))
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl_TournamentTeam = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_Organization = New DevComponents.DotNetBar.TabControlPanel
        Me.lbl_Date = New System.Windows.Forms.Label
        Me.lbl_Host = New System.Windows.Forms.Label
        Me.lbl_Level = New System.Windows.Forms.Label
        Me.lbl_TournamentName = New System.Windows.Forms.Label
        Me.Pic_Country = New System.Windows.Forms.PictureBox
        Me.TabItem_Organization = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Seed = New DevComponents.DotNetBar.TabControlPanel
        Me.TabControl_Teams = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel_TeamPlayers = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Players = New System.Windows.Forms.DataGridView
        Me.PlayerNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.PlayerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayInSingle = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PlayInDouble = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabItem_TeamPlayers = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_DoubleLineUp = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_TeamDoubleLineUp = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_DoubleLineUp = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_SingleLineUp = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_TeamSingleLineUp = New System.Windows.Forms.DataGridView
        Me.TeamLineUpSingleNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.TeamLineUpSingleName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleRank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleTeamRank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamLineUpSingleCondition = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_SingleLineUp = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.lst_Seeds = New System.Windows.Forms.DataGridView
        Me.TabItem_Seed = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Group = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_GroupD = New System.Windows.Forms.DataGridView
        Me.GroupDTeam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.GroupDMatchPlay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDMatchWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDMatchLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDGameWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDGameLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDPointWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDPointLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupDScore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lst_GroupC = New System.Windows.Forms.DataGridView
        Me.GroupCTeam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.GroupCMatchPlay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCMatchWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCMatchLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCGameWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCGameLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCPointWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCPointLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupCScore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lst_GroupB = New System.Windows.Forms.DataGridView
        Me.GroupBTeam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.GroupBMatchPlay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBMatchWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBMatchLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBGameWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBGameLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBPointWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBPointLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBScore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lst_GroupA = New System.Windows.Forms.DataGridView
        Me.GroupATeam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAFlag = New System.Windows.Forms.DataGridViewImageColumn
        Me.GroupAPlay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupALost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAGameWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAGameLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAPointWin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAPointLost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupAScore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabItem_Group = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Matches = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Match = New System.Windows.Forms.DataGridView
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Round = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamEvents = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Player1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.vs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Player2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Score = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Statistics = New System.Windows.Forms.DataGridViewImageColumn
        Me.PlayMode = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Fillin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelExMain = New System.Windows.Forms.Panel
        Me.lbl_Day7 = New System.Windows.Forms.Label
        Me.but_Play = New DevComponents.DotNetBar.PanelEx
        Me.lbl_Day6 = New System.Windows.Forms.Label
        Me.lbl_Day5 = New System.Windows.Forms.Label
        Me.lbl_Day4 = New System.Windows.Forms.Label
        Me.lbl_Day3 = New System.Windows.Forms.Label
        Me.lbl_Day2 = New System.Windows.Forms.Label
        Me.lbl_Day1 = New System.Windows.Forms.Label
        Me.TabItem_Matches = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Knockout = New DevComponents.DotNetBar.TabControlPanel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.h33 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ln1 = New System.Windows.Forms.Label
        Me.lbl_Final = New System.Windows.Forms.Label
        Me.lbl_Semi = New System.Windows.Forms.Label
        Me.lbl_Quarter = New System.Windows.Forms.Label
        Me.flag_16b = New System.Windows.Forms.PictureBox
        Me.flag_16a = New System.Windows.Forms.PictureBox
        Me.lbl_Score16b = New System.Windows.Forms.Label
        Me.lbl_Score16a = New System.Windows.Forms.Label
        Me.lbl_16b = New System.Windows.Forms.Label
        Me.lbl_16a = New System.Windows.Forms.Label
        Me.flag_15b = New System.Windows.Forms.PictureBox
        Me.flag_15a = New System.Windows.Forms.PictureBox
        Me.lbl_Score15b = New System.Windows.Forms.Label
        Me.lbl_Score15a = New System.Windows.Forms.Label
        Me.lbl_15b = New System.Windows.Forms.Label
        Me.lbl_15a = New System.Windows.Forms.Label
        Me.flag_14b = New System.Windows.Forms.PictureBox
        Me.flag_14a = New System.Windows.Forms.PictureBox
        Me.lbl_Score14b = New System.Windows.Forms.Label
        Me.lbl_Score14a = New System.Windows.Forms.Label
        Me.lbl_14b = New System.Windows.Forms.Label
        Me.lbl_14a = New System.Windows.Forms.Label
        Me.flag_22b = New System.Windows.Forms.PictureBox
        Me.flag_22a = New System.Windows.Forms.PictureBox
        Me.lbl_Score22b = New System.Windows.Forms.Label
        Me.lbl_Score22a = New System.Windows.Forms.Label
        Me.lbl_22b = New System.Windows.Forms.Label
        Me.lbl_22a = New System.Windows.Forms.Label
        Me.flag_20b = New System.Windows.Forms.PictureBox
        Me.flag_20a = New System.Windows.Forms.PictureBox
        Me.lbl_Score20b = New System.Windows.Forms.Label
        Me.lbl_Score20a = New System.Windows.Forms.Label
        Me.lbl_20b = New System.Windows.Forms.Label
        Me.lbl_20a = New System.Windows.Forms.Label
        Me.flag_19b = New System.Windows.Forms.PictureBox
        Me.flag_19a = New System.Windows.Forms.PictureBox
        Me.lbl_Score19b = New System.Windows.Forms.Label
        Me.lbl_Score19a = New System.Windows.Forms.Label
        Me.lbl_19b = New System.Windows.Forms.Label
        Me.lbl_19a = New System.Windows.Forms.Label
        Me.flag_18b = New System.Windows.Forms.PictureBox
        Me.flag_18a = New System.Windows.Forms.PictureBox
        Me.lbl_Score18b = New System.Windows.Forms.Label
        Me.lbl_Score18a = New System.Windows.Forms.Label
        Me.lbl_18b = New System.Windows.Forms.Label
        Me.lbl_18a = New System.Windows.Forms.Label
        Me.flag_23b = New System.Windows.Forms.PictureBox
        Me.flag_23a = New System.Windows.Forms.PictureBox
        Me.lbl_Score23b = New System.Windows.Forms.Label
        Me.lbl_Score23a = New System.Windows.Forms.Label
        Me.lbl_23b = New System.Windows.Forms.Label
        Me.lbl_23a = New System.Windows.Forms.Label
        Me.flag_21b = New System.Windows.Forms.PictureBox
        Me.flag_21a = New System.Windows.Forms.PictureBox
        Me.lbl_Score21b = New System.Windows.Forms.Label
        Me.lbl_Score21a = New System.Windows.Forms.Label
        Me.lbl_21b = New System.Windows.Forms.Label
        Me.lbl_21a = New System.Windows.Forms.Label
        Me.flag_17b = New System.Windows.Forms.PictureBox
        Me.flag_17a = New System.Windows.Forms.PictureBox
        Me.lbl_Score17b = New System.Windows.Forms.Label
        Me.lbl_Score17a = New System.Windows.Forms.Label
        Me.lbl_17b = New System.Windows.Forms.Label
        Me.lbl_17a = New System.Windows.Forms.Label
        Me.flag_13b = New System.Windows.Forms.PictureBox
        Me.flag_13a = New System.Windows.Forms.PictureBox
        Me.lbl_Score13b = New System.Windows.Forms.Label
        Me.lbl_Score13a = New System.Windows.Forms.Label
        Me.lbl_13b = New System.Windows.Forms.Label
        Me.lbl_13a = New System.Windows.Forms.Label
        Me.lbl_PlayOffs = New System.Windows.Forms.Label
        Me.ln0 = New System.Windows.Forms.Label
        Me.TabItem_Knockout = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel_Winners = New DevComponents.DotNetBar.TabControlPanel
        Me.lst_Winner = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel_Right = New System.Windows.Forms.Panel
        Me.Panel_Bottom = New System.Windows.Forms.Panel
        Me.Pic_Cup = New System.Windows.Forms.PictureBox
        Me.TabItem_Winners = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Worker = New System.ComponentModel.BackgroundWorker
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Flag = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Zone = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.TabControl_TournamentTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_TournamentTeam.SuspendLayout()
        Me.TabControlPanel_Organization.SuspendLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Seed.SuspendLayout()
        CType(Me.TabControl_Teams, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Teams.SuspendLayout()
        Me.TabControlPanel_TeamPlayers.SuspendLayout()
        CType(Me.lst_Players, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_DoubleLineUp.SuspendLayout()
        CType(Me.lst_TeamDoubleLineUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_SingleLineUp.SuspendLayout()
        CType(Me.lst_TeamSingleLineUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_Seeds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Group.SuspendLayout()
        CType(Me.lst_GroupD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_GroupC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_GroupB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lst_GroupA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Matches.SuspendLayout()
        CType(Me.lst_Match, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExMain.SuspendLayout()
        Me.TabControlPanel_Knockout.SuspendLayout()
        CType(Me.flag_16b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_16a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_15b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_15a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_14b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_14a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_22a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_20a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_19a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_18a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_23a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_21a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_17b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_17a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_13b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_13a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel_Winners.SuspendLayout()
        CType(Me.lst_Winner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Right.SuspendLayout()
        Me.Panel_Bottom.SuspendLayout()
        CType(Me.Pic_Cup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_TournamentTeam
        '
        Me.TabControl_TournamentTeam.CanReorderTabs = False
        Me.TabControl_TournamentTeam.Controls.Add(Me.TabControlPanel_Seed)
        Me.TabControl_TournamentTeam.Controls.Add(Me.TabControlPanel_Organization)
        Me.TabControl_TournamentTeam.Controls.Add(Me.TabControlPanel_Group)
        Me.TabControl_TournamentTeam.Controls.Add(Me.TabControlPanel_Matches)
        Me.TabControl_TournamentTeam.Controls.Add(Me.TabControlPanel_Knockout)
        Me.TabControl_TournamentTeam.Controls.Add(Me.TabControlPanel_Winners)
        Me.TabControl_TournamentTeam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_TournamentTeam.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_TournamentTeam.Name = "TabControl_TournamentTeam"
        Me.TabControl_TournamentTeam.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_TournamentTeam.SelectedTabIndex = 0
        Me.TabControl_TournamentTeam.Size = New System.Drawing.Size(796, 509)
        Me.TabControl_TournamentTeam.Style = DevComponents.DotNetBar.eTabStripStyle.OneNote
        Me.TabControl_TournamentTeam.TabIndex = 0
        Me.TabControl_TournamentTeam.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_TournamentTeam.Tabs.Add(Me.TabItem_Organization)
        Me.TabControl_TournamentTeam.Tabs.Add(Me.TabItem_Seed)
        Me.TabControl_TournamentTeam.Tabs.Add(Me.TabItem_Group)
        Me.TabControl_TournamentTeam.Tabs.Add(Me.TabItem_Knockout)
        Me.TabControl_TournamentTeam.Tabs.Add(Me.TabItem_Matches)
        Me.TabControl_TournamentTeam.Tabs.Add(Me.TabItem_Winners)
        '
        'TabControlPanel_Organization
        '
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_Date)
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_Host)
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_Level)
        Me.TabControlPanel_Organization.Controls.Add(Me.lbl_TournamentName)
        Me.TabControlPanel_Organization.Controls.Add(Me.Pic_Country)
        Me.TabControlPanel_Organization.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Organization.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Organization.Name = "TabControlPanel_Organization"
        Me.TabControlPanel_Organization.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Organization.Size = New System.Drawing.Size(796, 484)
        Me.TabControlPanel_Organization.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Organization.Style.BackColor2.Color = System.Drawing.Color.Beige
        Me.TabControlPanel_Organization.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Organization.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Organization.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Organization.Style.GradientAngle = 90
        Me.TabControlPanel_Organization.TabIndex = 1
        Me.TabControlPanel_Organization.TabItem = Me.TabItem_Organization
        Me.TabControlPanel_Organization.UseCustomStyle = True
        '
        'lbl_Date
        '
        Me.lbl_Date.AutoSize = True
        Me.lbl_Date.BackColor = System.Drawing.Color.White
        Me.lbl_Date.Location = New System.Drawing.Point(14, 114)
        Me.lbl_Date.Name = "lbl_Date"
        Me.lbl_Date.Size = New System.Drawing.Size(28, 13)
        Me.lbl_Date.TabIndex = 18
        Me.lbl_Date.Text = "date"
        '
        'lbl_Host
        '
        Me.lbl_Host.AutoSize = True
        Me.lbl_Host.BackColor = System.Drawing.Color.White
        Me.lbl_Host.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Host.Location = New System.Drawing.Point(14, 100)
        Me.lbl_Host.Name = "lbl_Host"
        Me.lbl_Host.Size = New System.Drawing.Size(78, 14)
        Me.lbl_Host.TabIndex = 17
        Me.lbl_Host.Text = "City, Country"
        '
        'lbl_Level
        '
        Me.lbl_Level.AutoSize = True
        Me.lbl_Level.BackColor = System.Drawing.Color.White
        Me.lbl_Level.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Level.ForeColor = System.Drawing.Color.Firebrick
        Me.lbl_Level.Location = New System.Drawing.Point(13, 33)
        Me.lbl_Level.Name = "lbl_Level"
        Me.lbl_Level.Size = New System.Drawing.Size(91, 16)
        Me.lbl_Level.TabIndex = 16
        Me.lbl_Level.Text = "(SuperSeries)"
        '
        'lbl_TournamentName
        '
        Me.lbl_TournamentName.AutoSize = True
        Me.lbl_TournamentName.BackColor = System.Drawing.Color.White
        Me.lbl_TournamentName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TournamentName.Location = New System.Drawing.Point(12, 12)
        Me.lbl_TournamentName.Name = "lbl_TournamentName"
        Me.lbl_TournamentName.Size = New System.Drawing.Size(180, 24)
        Me.lbl_TournamentName.TabIndex = 15
        Me.lbl_TournamentName.Text = "Tournament Name"
        '
        'Pic_Country
        '
        Me.Pic_Country.BackColor = System.Drawing.Color.White
        Me.Pic_Country.Location = New System.Drawing.Point(16, 69)
        Me.Pic_Country.Name = "Pic_Country"
        Me.Pic_Country.Size = New System.Drawing.Size(47, 28)
        Me.Pic_Country.TabIndex = 14
        Me.Pic_Country.TabStop = False
        '
        'TabItem_Organization
        '
        Me.TabItem_Organization.AttachedControl = Me.TabControlPanel_Organization
        Me.TabItem_Organization.Name = "TabItem_Organization"
        Me.TabItem_Organization.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Organization.Text = "Organization"
        '
        'TabControlPanel_Seed
        '
        Me.TabControlPanel_Seed.Controls.Add(Me.TabControl_Teams)
        Me.TabControlPanel_Seed.Controls.Add(Me.lst_Seeds)
        Me.TabControlPanel_Seed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Seed.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Seed.Name = "TabControlPanel_Seed"
        Me.TabControlPanel_Seed.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Seed.Size = New System.Drawing.Size(796, 484)
        Me.TabControlPanel_Seed.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Seed.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Seed.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Seed.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Seed.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Seed.Style.GradientAngle = 90
        Me.TabControlPanel_Seed.TabIndex = 2
        Me.TabControlPanel_Seed.TabItem = Me.TabItem_Seed
        '
        'TabControl_Teams
        '
        Me.TabControl_Teams.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabControl_Teams.CanReorderTabs = False
        Me.TabControl_Teams.Controls.Add(Me.TabControlPanel_TeamPlayers)
        Me.TabControl_Teams.Controls.Add(Me.TabControlPanel_DoubleLineUp)
        Me.TabControl_Teams.Controls.Add(Me.TabControlPanel_SingleLineUp)
        Me.TabControl_Teams.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Teams.Location = New System.Drawing.Point(303, 1)
        Me.TabControl_Teams.Name = "TabControl_Teams"
        Me.TabControl_Teams.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl_Teams.SelectedTabIndex = 0
        Me.TabControl_Teams.Size = New System.Drawing.Size(492, 482)
        Me.TabControl_Teams.Style = DevComponents.DotNetBar.eTabStripStyle.RoundHeader
        Me.TabControl_Teams.TabIndex = 3
        Me.TabControl_Teams.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl_Teams.Tabs.Add(Me.TabItem_TeamPlayers)
        Me.TabControl_Teams.Tabs.Add(Me.TabItem_SingleLineUp)
        Me.TabControl_Teams.Tabs.Add(Me.TabItem_DoubleLineUp)
        '
        'TabControlPanel_TeamPlayers
        '
        Me.TabControlPanel_TeamPlayers.Controls.Add(Me.lst_Players)
        Me.TabControlPanel_TeamPlayers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_TeamPlayers.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_TeamPlayers.Name = "TabControlPanel_TeamPlayers"
        Me.TabControlPanel_TeamPlayers.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_TeamPlayers.Size = New System.Drawing.Size(490, 455)
        Me.TabControlPanel_TeamPlayers.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabControlPanel_TeamPlayers.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TabControlPanel_TeamPlayers.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_TeamPlayers.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_TeamPlayers.Style.GradientAngle = 90
        Me.TabControlPanel_TeamPlayers.TabIndex = 1
        Me.TabControlPanel_TeamPlayers.TabItem = Me.TabItem_TeamPlayers
        '
        'lst_Players
        '
        Me.lst_Players.AllowUserToAddRows = False
        Me.lst_Players.AllowUserToDeleteRows = False
        Me.lst_Players.AllowUserToResizeColumns = False
        Me.lst_Players.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkKhaki
        Me.lst_Players.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lst_Players.BackgroundColor = System.Drawing.Color.White
        Me.lst_Players.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_Players.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Players.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Players.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.lst_Players.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Players.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerNo, Me.PlayerFlag, Me.PlayerName, Me.PlayInSingle, Me.PlayInDouble})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Players.DefaultCellStyle = DataGridViewCellStyle3
        Me.lst_Players.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Players.EnableHeadersVisualStyles = False
        Me.lst_Players.Location = New System.Drawing.Point(1, 1)
        Me.lst_Players.MultiSelect = False
        Me.lst_Players.Name = "lst_Players"
        Me.lst_Players.ReadOnly = True
        Me.lst_Players.RowHeadersWidth = 4
        Me.lst_Players.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Players.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Players.Size = New System.Drawing.Size(488, 453)
        Me.lst_Players.TabIndex = 0
        '
        'PlayerNo
        '
        Me.PlayerNo.HeaderText = "No"
        Me.PlayerNo.Name = "PlayerNo"
        Me.PlayerNo.ReadOnly = True
        Me.PlayerNo.Width = 38
        '
        'PlayerFlag
        '
        Me.PlayerFlag.HeaderText = ""
        Me.PlayerFlag.Name = "PlayerFlag"
        Me.PlayerFlag.ReadOnly = True
        Me.PlayerFlag.Width = 32
        '
        'PlayerName
        '
        Me.PlayerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlayerName.HeaderText = "Player Name"
        Me.PlayerName.Name = "PlayerName"
        Me.PlayerName.ReadOnly = True
        Me.PlayerName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PlayerName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PlayInSingle
        '
        Me.PlayInSingle.HeaderText = "Play In Single"
        Me.PlayInSingle.Name = "PlayInSingle"
        Me.PlayInSingle.ReadOnly = True
        Me.PlayInSingle.Width = 55
        '
        'PlayInDouble
        '
        Me.PlayInDouble.HeaderText = "Play In Double"
        Me.PlayInDouble.Name = "PlayInDouble"
        Me.PlayInDouble.ReadOnly = True
        Me.PlayInDouble.Width = 55
        '
        'TabItem_TeamPlayers
        '
        Me.TabItem_TeamPlayers.AttachedControl = Me.TabControlPanel_TeamPlayers
        Me.TabItem_TeamPlayers.Name = "TabItem_TeamPlayers"
        Me.TabItem_TeamPlayers.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_TeamPlayers.Text = "Players"
        '
        'TabControlPanel_DoubleLineUp
        '
        Me.TabControlPanel_DoubleLineUp.Controls.Add(Me.lst_TeamDoubleLineUp)
        Me.TabControlPanel_DoubleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_DoubleLineUp.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_DoubleLineUp.Name = "TabControlPanel_DoubleLineUp"
        Me.TabControlPanel_DoubleLineUp.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_DoubleLineUp.Size = New System.Drawing.Size(490, 455)
        Me.TabControlPanel_DoubleLineUp.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabControlPanel_DoubleLineUp.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TabControlPanel_DoubleLineUp.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_DoubleLineUp.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_DoubleLineUp.Style.GradientAngle = 90
        Me.TabControlPanel_DoubleLineUp.TabIndex = 3
        Me.TabControlPanel_DoubleLineUp.TabItem = Me.TabItem_DoubleLineUp
        '
        'lst_TeamDoubleLineUp
        '
        Me.lst_TeamDoubleLineUp.AllowUserToAddRows = False
        Me.lst_TeamDoubleLineUp.AllowUserToDeleteRows = False
        Me.lst_TeamDoubleLineUp.AllowUserToResizeColumns = False
        Me.lst_TeamDoubleLineUp.AllowUserToResizeRows = False
        Me.lst_TeamDoubleLineUp.BackgroundColor = System.Drawing.Color.White
        Me.lst_TeamDoubleLineUp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_TeamDoubleLineUp.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_TeamDoubleLineUp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_TeamDoubleLineUp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.lst_TeamDoubleLineUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_TeamDoubleLineUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.lst_TeamDoubleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_TeamDoubleLineUp.EnableHeadersVisualStyles = False
        Me.lst_TeamDoubleLineUp.Location = New System.Drawing.Point(1, 1)
        Me.lst_TeamDoubleLineUp.MultiSelect = False
        Me.lst_TeamDoubleLineUp.Name = "lst_TeamDoubleLineUp"
        Me.lst_TeamDoubleLineUp.ReadOnly = True
        Me.lst_TeamDoubleLineUp.RowHeadersWidth = 4
        Me.lst_TeamDoubleLineUp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_TeamDoubleLineUp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_TeamDoubleLineUp.Size = New System.Drawing.Size(488, 453)
        Me.lst_TeamDoubleLineUp.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 38
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 32
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "World Ranking"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 57
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "Team Ranking"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 57
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Performance"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 82
        '
        'TabItem_DoubleLineUp
        '
        Me.TabItem_DoubleLineUp.AttachedControl = Me.TabControlPanel_DoubleLineUp
        Me.TabItem_DoubleLineUp.Name = "TabItem_DoubleLineUp"
        Me.TabItem_DoubleLineUp.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_DoubleLineUp.Text = "Double LineUp"
        '
        'TabControlPanel_SingleLineUp
        '
        Me.TabControlPanel_SingleLineUp.Controls.Add(Me.lst_TeamSingleLineUp)
        Me.TabControlPanel_SingleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_SingleLineUp.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_SingleLineUp.Name = "TabControlPanel_SingleLineUp"
        Me.TabControlPanel_SingleLineUp.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_SingleLineUp.Size = New System.Drawing.Size(490, 455)
        Me.TabControlPanel_SingleLineUp.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabControlPanel_SingleLineUp.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TabControlPanel_SingleLineUp.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_SingleLineUp.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_SingleLineUp.Style.GradientAngle = 90
        Me.TabControlPanel_SingleLineUp.TabIndex = 2
        Me.TabControlPanel_SingleLineUp.TabItem = Me.TabItem_SingleLineUp
        '
        'lst_TeamSingleLineUp
        '
        Me.lst_TeamSingleLineUp.AllowUserToAddRows = False
        Me.lst_TeamSingleLineUp.AllowUserToDeleteRows = False
        Me.lst_TeamSingleLineUp.AllowUserToResizeColumns = False
        Me.lst_TeamSingleLineUp.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.DarkKhaki
        Me.lst_TeamSingleLineUp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.lst_TeamSingleLineUp.BackgroundColor = System.Drawing.Color.White
        Me.lst_TeamSingleLineUp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_TeamSingleLineUp.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_TeamSingleLineUp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.DarkKhaki
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_TeamSingleLineUp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.lst_TeamSingleLineUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_TeamSingleLineUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamLineUpSingleNo, Me.TeamLineUpSingleFlag, Me.TeamLineUpSingleName, Me.TeamLineUpSingleRank, Me.TeamLineUpSingleTeamRank, Me.TeamLineUpSingleCondition})
        Me.lst_TeamSingleLineUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_TeamSingleLineUp.EnableHeadersVisualStyles = False
        Me.lst_TeamSingleLineUp.Location = New System.Drawing.Point(1, 1)
        Me.lst_TeamSingleLineUp.MultiSelect = False
        Me.lst_TeamSingleLineUp.Name = "lst_TeamSingleLineUp"
        Me.lst_TeamSingleLineUp.ReadOnly = True
        Me.lst_TeamSingleLineUp.RowHeadersWidth = 4
        Me.lst_TeamSingleLineUp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_TeamSingleLineUp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_TeamSingleLineUp.Size = New System.Drawing.Size(488, 453)
        Me.lst_TeamSingleLineUp.TabIndex = 0
        '
        'TeamLineUpSingleNo
        '
        Me.TeamLineUpSingleNo.HeaderText = "No"
        Me.TeamLineUpSingleNo.Name = "TeamLineUpSingleNo"
        Me.TeamLineUpSingleNo.ReadOnly = True
        Me.TeamLineUpSingleNo.Width = 38
        '
        'TeamLineUpSingleFlag
        '
        Me.TeamLineUpSingleFlag.HeaderText = ""
        Me.TeamLineUpSingleFlag.Name = "TeamLineUpSingleFlag"
        Me.TeamLineUpSingleFlag.ReadOnly = True
        Me.TeamLineUpSingleFlag.Width = 32
        '
        'TeamLineUpSingleName
        '
        Me.TeamLineUpSingleName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamLineUpSingleName.HeaderText = "Name"
        Me.TeamLineUpSingleName.Name = "TeamLineUpSingleName"
        Me.TeamLineUpSingleName.ReadOnly = True
        Me.TeamLineUpSingleName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TeamLineUpSingleName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TeamLineUpSingleRank
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TeamLineUpSingleRank.DefaultCellStyle = DataGridViewCellStyle10
        Me.TeamLineUpSingleRank.HeaderText = "World Ranking"
        Me.TeamLineUpSingleRank.Name = "TeamLineUpSingleRank"
        Me.TeamLineUpSingleRank.ReadOnly = True
        Me.TeamLineUpSingleRank.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TeamLineUpSingleRank.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TeamLineUpSingleRank.Width = 57
        '
        'TeamLineUpSingleTeamRank
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TeamLineUpSingleTeamRank.DefaultCellStyle = DataGridViewCellStyle11
        Me.TeamLineUpSingleTeamRank.HeaderText = "Team Ranking"
        Me.TeamLineUpSingleTeamRank.Name = "TeamLineUpSingleTeamRank"
        Me.TeamLineUpSingleTeamRank.ReadOnly = True
        Me.TeamLineUpSingleTeamRank.Width = 57
        '
        'TeamLineUpSingleCondition
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TeamLineUpSingleCondition.DefaultCellStyle = DataGridViewCellStyle12
        Me.TeamLineUpSingleCondition.HeaderText = "Performance"
        Me.TeamLineUpSingleCondition.Name = "TeamLineUpSingleCondition"
        Me.TeamLineUpSingleCondition.ReadOnly = True
        Me.TeamLineUpSingleCondition.Width = 82
        '
        'TabItem_SingleLineUp
        '
        Me.TabItem_SingleLineUp.AttachedControl = Me.TabControlPanel_SingleLineUp
        Me.TabItem_SingleLineUp.Name = "TabItem_SingleLineUp"
        Me.TabItem_SingleLineUp.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_SingleLineUp.Text = "Single LineUp"
        '
        'lst_Seeds
        '
        Me.lst_Seeds.AllowUserToAddRows = False
        Me.lst_Seeds.AllowUserToDeleteRows = False
        Me.lst_Seeds.AllowUserToResizeColumns = False
        Me.lst_Seeds.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.MediumAquamarine
        Me.lst_Seeds.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.lst_Seeds.BackgroundColor = System.Drawing.Color.White
        Me.lst_Seeds.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Seeds.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Aquamarine
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Seeds.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.lst_Seeds.ColumnHeadersHeight = 18
        Me.lst_Seeds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lst_Seeds.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Flag, Me.DataGridViewTextBoxColumn3, Me.Zone})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.MediumAquamarine
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Seeds.DefaultCellStyle = DataGridViewCellStyle15
        Me.lst_Seeds.Dock = System.Windows.Forms.DockStyle.Left
        Me.lst_Seeds.EnableHeadersVisualStyles = False
        Me.lst_Seeds.Location = New System.Drawing.Point(1, 1)
        Me.lst_Seeds.MultiSelect = False
        Me.lst_Seeds.Name = "lst_Seeds"
        Me.lst_Seeds.ReadOnly = True
        Me.lst_Seeds.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Seeds.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.lst_Seeds.RowHeadersWidth = 4
        Me.lst_Seeds.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Seeds.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lst_Seeds.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Seeds.Size = New System.Drawing.Size(302, 482)
        Me.lst_Seeds.TabIndex = 2
        '
        'TabItem_Seed
        '
        Me.TabItem_Seed.AttachedControl = Me.TabControlPanel_Seed
        Me.TabItem_Seed.Name = "TabItem_Seed"
        Me.TabItem_Seed.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Seed.Text = "Seeded / Teams"
        '
        'TabControlPanel_Group
        '
        Me.TabControlPanel_Group.Controls.Add(Me.lst_GroupD)
        Me.TabControlPanel_Group.Controls.Add(Me.lst_GroupC)
        Me.TabControlPanel_Group.Controls.Add(Me.lst_GroupB)
        Me.TabControlPanel_Group.Controls.Add(Me.lst_GroupA)
        Me.TabControlPanel_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Group.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Group.Name = "TabControlPanel_Group"
        Me.TabControlPanel_Group.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Group.Size = New System.Drawing.Size(796, 484)
        Me.TabControlPanel_Group.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Group.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_Group.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Group.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Group.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Group.Style.GradientAngle = 90
        Me.TabControlPanel_Group.TabIndex = 3
        Me.TabControlPanel_Group.TabItem = Me.TabItem_Group
        Me.TabControlPanel_Group.UseCustomStyle = True
        '
        'lst_GroupD
        '
        Me.lst_GroupD.AllowUserToAddRows = False
        Me.lst_GroupD.AllowUserToDeleteRows = False
        Me.lst_GroupD.AllowUserToResizeColumns = False
        Me.lst_GroupD.AllowUserToResizeRows = False
        Me.lst_GroupD.BackgroundColor = System.Drawing.Color.White
        Me.lst_GroupD.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_GroupD.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.lst_GroupD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_GroupD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupDTeam, Me.GroupDFlag, Me.GroupDMatchPlay, Me.GroupDMatchWin, Me.GroupDMatchLost, Me.GroupDGameWin, Me.GroupDGameLost, Me.GroupDPointWin, Me.GroupDPointLost, Me.GroupDScore})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_GroupD.DefaultCellStyle = DataGridViewCellStyle18
        Me.lst_GroupD.EnableHeadersVisualStyles = False
        Me.lst_GroupD.Location = New System.Drawing.Point(12, 385)
        Me.lst_GroupD.MultiSelect = False
        Me.lst_GroupD.Name = "lst_GroupD"
        Me.lst_GroupD.ReadOnly = True
        Me.lst_GroupD.RowHeadersWidth = 4
        Me.lst_GroupD.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_GroupD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_GroupD.Size = New System.Drawing.Size(725, 95)
        Me.lst_GroupD.TabIndex = 4
        '
        'GroupDTeam
        '
        Me.GroupDTeam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GroupDTeam.FillWeight = 181.8182!
        Me.GroupDTeam.HeaderText = "G R O U P  -  D"
        Me.GroupDTeam.Name = "GroupDTeam"
        Me.GroupDTeam.ReadOnly = True
        '
        'GroupDFlag
        '
        Me.GroupDFlag.HeaderText = ""
        Me.GroupDFlag.Name = "GroupDFlag"
        Me.GroupDFlag.ReadOnly = True
        Me.GroupDFlag.Width = 32
        '
        'GroupDMatchPlay
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDMatchPlay.DefaultCellStyle = DataGridViewCellStyle19
        Me.GroupDMatchPlay.HeaderText = "Matches Play"
        Me.GroupDMatchPlay.Name = "GroupDMatchPlay"
        Me.GroupDMatchPlay.ReadOnly = True
        Me.GroupDMatchPlay.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroupDMatchPlay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupDMatchPlay.Width = 60
        '
        'GroupDMatchWin
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDMatchWin.DefaultCellStyle = DataGridViewCellStyle20
        Me.GroupDMatchWin.HeaderText = "Matches Win"
        Me.GroupDMatchWin.Name = "GroupDMatchWin"
        Me.GroupDMatchWin.ReadOnly = True
        Me.GroupDMatchWin.Width = 60
        '
        'GroupDMatchLost
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDMatchLost.DefaultCellStyle = DataGridViewCellStyle21
        Me.GroupDMatchLost.HeaderText = "Matches Lost"
        Me.GroupDMatchLost.Name = "GroupDMatchLost"
        Me.GroupDMatchLost.ReadOnly = True
        Me.GroupDMatchLost.Width = 60
        '
        'GroupDGameWin
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDGameWin.DefaultCellStyle = DataGridViewCellStyle22
        Me.GroupDGameWin.HeaderText = "Games Win"
        Me.GroupDGameWin.Name = "GroupDGameWin"
        Me.GroupDGameWin.ReadOnly = True
        Me.GroupDGameWin.Width = 60
        '
        'GroupDGameLost
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDGameLost.DefaultCellStyle = DataGridViewCellStyle23
        Me.GroupDGameLost.HeaderText = "Games Lost"
        Me.GroupDGameLost.Name = "GroupDGameLost"
        Me.GroupDGameLost.ReadOnly = True
        Me.GroupDGameLost.Width = 60
        '
        'GroupDPointWin
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDPointWin.DefaultCellStyle = DataGridViewCellStyle24
        Me.GroupDPointWin.HeaderText = "Points Win"
        Me.GroupDPointWin.Name = "GroupDPointWin"
        Me.GroupDPointWin.ReadOnly = True
        Me.GroupDPointWin.Width = 60
        '
        'GroupDPointLost
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDPointLost.DefaultCellStyle = DataGridViewCellStyle25
        Me.GroupDPointLost.HeaderText = "Points Lost"
        Me.GroupDPointLost.Name = "GroupDPointLost"
        Me.GroupDPointLost.ReadOnly = True
        Me.GroupDPointLost.Width = 60
        '
        'GroupDScore
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupDScore.DefaultCellStyle = DataGridViewCellStyle26
        Me.GroupDScore.HeaderText = "Total Scores"
        Me.GroupDScore.Name = "GroupDScore"
        Me.GroupDScore.ReadOnly = True
        Me.GroupDScore.Width = 50
        '
        'lst_GroupC
        '
        Me.lst_GroupC.AllowUserToAddRows = False
        Me.lst_GroupC.AllowUserToDeleteRows = False
        Me.lst_GroupC.AllowUserToResizeColumns = False
        Me.lst_GroupC.AllowUserToResizeRows = False
        Me.lst_GroupC.BackgroundColor = System.Drawing.Color.White
        Me.lst_GroupC.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_GroupC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.lst_GroupC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_GroupC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupCTeam, Me.GroupCFlag, Me.GroupCMatchPlay, Me.GroupCMatchWin, Me.GroupCMatchLost, Me.GroupCGameWin, Me.GroupCGameLost, Me.GroupCPointWin, Me.GroupCPointLost, Me.GroupCScore})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_GroupC.DefaultCellStyle = DataGridViewCellStyle28
        Me.lst_GroupC.EnableHeadersVisualStyles = False
        Me.lst_GroupC.Location = New System.Drawing.Point(12, 258)
        Me.lst_GroupC.MultiSelect = False
        Me.lst_GroupC.Name = "lst_GroupC"
        Me.lst_GroupC.ReadOnly = True
        Me.lst_GroupC.RowHeadersWidth = 4
        Me.lst_GroupC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_GroupC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_GroupC.Size = New System.Drawing.Size(725, 95)
        Me.lst_GroupC.TabIndex = 3
        '
        'GroupCTeam
        '
        Me.GroupCTeam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GroupCTeam.FillWeight = 181.8182!
        Me.GroupCTeam.HeaderText = "G R O U P  -  C"
        Me.GroupCTeam.Name = "GroupCTeam"
        Me.GroupCTeam.ReadOnly = True
        '
        'GroupCFlag
        '
        Me.GroupCFlag.HeaderText = ""
        Me.GroupCFlag.Name = "GroupCFlag"
        Me.GroupCFlag.ReadOnly = True
        Me.GroupCFlag.Width = 32
        '
        'GroupCMatchPlay
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCMatchPlay.DefaultCellStyle = DataGridViewCellStyle29
        Me.GroupCMatchPlay.HeaderText = "Matches Play"
        Me.GroupCMatchPlay.Name = "GroupCMatchPlay"
        Me.GroupCMatchPlay.ReadOnly = True
        Me.GroupCMatchPlay.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroupCMatchPlay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupCMatchPlay.Width = 60
        '
        'GroupCMatchWin
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCMatchWin.DefaultCellStyle = DataGridViewCellStyle30
        Me.GroupCMatchWin.HeaderText = "Matches Win"
        Me.GroupCMatchWin.Name = "GroupCMatchWin"
        Me.GroupCMatchWin.ReadOnly = True
        Me.GroupCMatchWin.Width = 60
        '
        'GroupCMatchLost
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCMatchLost.DefaultCellStyle = DataGridViewCellStyle31
        Me.GroupCMatchLost.HeaderText = "Matches Lost"
        Me.GroupCMatchLost.Name = "GroupCMatchLost"
        Me.GroupCMatchLost.ReadOnly = True
        Me.GroupCMatchLost.Width = 60
        '
        'GroupCGameWin
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCGameWin.DefaultCellStyle = DataGridViewCellStyle32
        Me.GroupCGameWin.HeaderText = "Games Win"
        Me.GroupCGameWin.Name = "GroupCGameWin"
        Me.GroupCGameWin.ReadOnly = True
        Me.GroupCGameWin.Width = 60
        '
        'GroupCGameLost
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCGameLost.DefaultCellStyle = DataGridViewCellStyle33
        Me.GroupCGameLost.HeaderText = "Games Lost"
        Me.GroupCGameLost.Name = "GroupCGameLost"
        Me.GroupCGameLost.ReadOnly = True
        Me.GroupCGameLost.Width = 60
        '
        'GroupCPointWin
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCPointWin.DefaultCellStyle = DataGridViewCellStyle34
        Me.GroupCPointWin.HeaderText = "Points Win"
        Me.GroupCPointWin.Name = "GroupCPointWin"
        Me.GroupCPointWin.ReadOnly = True
        Me.GroupCPointWin.Width = 60
        '
        'GroupCPointLost
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCPointLost.DefaultCellStyle = DataGridViewCellStyle35
        Me.GroupCPointLost.HeaderText = "Points Lost"
        Me.GroupCPointLost.Name = "GroupCPointLost"
        Me.GroupCPointLost.ReadOnly = True
        Me.GroupCPointLost.Width = 60
        '
        'GroupCScore
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupCScore.DefaultCellStyle = DataGridViewCellStyle36
        Me.GroupCScore.HeaderText = "Total Scores"
        Me.GroupCScore.Name = "GroupCScore"
        Me.GroupCScore.ReadOnly = True
        Me.GroupCScore.Width = 50
        '
        'lst_GroupB
        '
        Me.lst_GroupB.AllowUserToAddRows = False
        Me.lst_GroupB.AllowUserToDeleteRows = False
        Me.lst_GroupB.AllowUserToResizeColumns = False
        Me.lst_GroupB.AllowUserToResizeRows = False
        Me.lst_GroupB.BackgroundColor = System.Drawing.Color.White
        Me.lst_GroupB.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_GroupB.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.lst_GroupB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_GroupB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupBTeam, Me.GroupBFlag, Me.GroupBMatchPlay, Me.GroupBMatchWin, Me.GroupBMatchLost, Me.GroupBGameWin, Me.GroupBGameLost, Me.GroupBPointWin, Me.GroupBPointLost, Me.GroupBScore})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_GroupB.DefaultCellStyle = DataGridViewCellStyle38
        Me.lst_GroupB.EnableHeadersVisualStyles = False
        Me.lst_GroupB.Location = New System.Drawing.Point(12, 133)
        Me.lst_GroupB.MultiSelect = False
        Me.lst_GroupB.Name = "lst_GroupB"
        Me.lst_GroupB.ReadOnly = True
        Me.lst_GroupB.RowHeadersWidth = 4
        Me.lst_GroupB.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_GroupB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_GroupB.Size = New System.Drawing.Size(725, 95)
        Me.lst_GroupB.TabIndex = 2
        '
        'GroupBTeam
        '
        Me.GroupBTeam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GroupBTeam.FillWeight = 181.8182!
        Me.GroupBTeam.HeaderText = "G R O U P  -  B"
        Me.GroupBTeam.Name = "GroupBTeam"
        Me.GroupBTeam.ReadOnly = True
        '
        'GroupBFlag
        '
        Me.GroupBFlag.HeaderText = ""
        Me.GroupBFlag.Name = "GroupBFlag"
        Me.GroupBFlag.ReadOnly = True
        Me.GroupBFlag.Width = 32
        '
        'GroupBMatchPlay
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBMatchPlay.DefaultCellStyle = DataGridViewCellStyle39
        Me.GroupBMatchPlay.HeaderText = "Matches Play"
        Me.GroupBMatchPlay.Name = "GroupBMatchPlay"
        Me.GroupBMatchPlay.ReadOnly = True
        Me.GroupBMatchPlay.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroupBMatchPlay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupBMatchPlay.Width = 60
        '
        'GroupBMatchWin
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBMatchWin.DefaultCellStyle = DataGridViewCellStyle40
        Me.GroupBMatchWin.HeaderText = "Matches Win"
        Me.GroupBMatchWin.Name = "GroupBMatchWin"
        Me.GroupBMatchWin.ReadOnly = True
        Me.GroupBMatchWin.Width = 60
        '
        'GroupBMatchLost
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBMatchLost.DefaultCellStyle = DataGridViewCellStyle41
        Me.GroupBMatchLost.HeaderText = "Matches Lost"
        Me.GroupBMatchLost.Name = "GroupBMatchLost"
        Me.GroupBMatchLost.ReadOnly = True
        Me.GroupBMatchLost.Width = 60
        '
        'GroupBGameWin
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBGameWin.DefaultCellStyle = DataGridViewCellStyle42
        Me.GroupBGameWin.HeaderText = "Games Win"
        Me.GroupBGameWin.Name = "GroupBGameWin"
        Me.GroupBGameWin.ReadOnly = True
        Me.GroupBGameWin.Width = 60
        '
        'GroupBGameLost
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBGameLost.DefaultCellStyle = DataGridViewCellStyle43
        Me.GroupBGameLost.HeaderText = "Games Lost"
        Me.GroupBGameLost.Name = "GroupBGameLost"
        Me.GroupBGameLost.ReadOnly = True
        Me.GroupBGameLost.Width = 60
        '
        'GroupBPointWin
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBPointWin.DefaultCellStyle = DataGridViewCellStyle44
        Me.GroupBPointWin.HeaderText = "Points Win"
        Me.GroupBPointWin.Name = "GroupBPointWin"
        Me.GroupBPointWin.ReadOnly = True
        Me.GroupBPointWin.Width = 60
        '
        'GroupBPointLost
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBPointLost.DefaultCellStyle = DataGridViewCellStyle45
        Me.GroupBPointLost.HeaderText = "Points Lost"
        Me.GroupBPointLost.Name = "GroupBPointLost"
        Me.GroupBPointLost.ReadOnly = True
        Me.GroupBPointLost.Width = 60
        '
        'GroupBScore
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupBScore.DefaultCellStyle = DataGridViewCellStyle46
        Me.GroupBScore.HeaderText = "Total Scores"
        Me.GroupBScore.Name = "GroupBScore"
        Me.GroupBScore.ReadOnly = True
        Me.GroupBScore.Width = 50
        '
        'lst_GroupA
        '
        Me.lst_GroupA.AllowUserToAddRows = False
        Me.lst_GroupA.AllowUserToDeleteRows = False
        Me.lst_GroupA.AllowUserToResizeColumns = False
        Me.lst_GroupA.AllowUserToResizeRows = False
        Me.lst_GroupA.BackgroundColor = System.Drawing.Color.White
        Me.lst_GroupA.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_GroupA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.lst_GroupA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_GroupA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupATeam, Me.GroupAFlag, Me.GroupAPlay, Me.GroupAWin, Me.GroupALost, Me.GroupAGameWin, Me.GroupAGameLost, Me.GroupAPointWin, Me.GroupAPointLost, Me.GroupAScore})
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.DarkCyan
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_GroupA.DefaultCellStyle = DataGridViewCellStyle48
        Me.lst_GroupA.EnableHeadersVisualStyles = False
        Me.lst_GroupA.Location = New System.Drawing.Point(12, 8)
        Me.lst_GroupA.MultiSelect = False
        Me.lst_GroupA.Name = "lst_GroupA"
        Me.lst_GroupA.ReadOnly = True
        Me.lst_GroupA.RowHeadersWidth = 4
        Me.lst_GroupA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_GroupA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_GroupA.Size = New System.Drawing.Size(725, 95)
        Me.lst_GroupA.TabIndex = 1
        '
        'GroupATeam
        '
        Me.GroupATeam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GroupATeam.FillWeight = 181.8182!
        Me.GroupATeam.HeaderText = "G R O U P  -  A"
        Me.GroupATeam.Name = "GroupATeam"
        Me.GroupATeam.ReadOnly = True
        '
        'GroupAFlag
        '
        Me.GroupAFlag.HeaderText = ""
        Me.GroupAFlag.Name = "GroupAFlag"
        Me.GroupAFlag.ReadOnly = True
        Me.GroupAFlag.Width = 32
        '
        'GroupAPlay
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAPlay.DefaultCellStyle = DataGridViewCellStyle49
        Me.GroupAPlay.HeaderText = "Matches Play"
        Me.GroupAPlay.Name = "GroupAPlay"
        Me.GroupAPlay.ReadOnly = True
        Me.GroupAPlay.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroupAPlay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupAPlay.Width = 60
        '
        'GroupAWin
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAWin.DefaultCellStyle = DataGridViewCellStyle50
        Me.GroupAWin.HeaderText = "Matches Win"
        Me.GroupAWin.Name = "GroupAWin"
        Me.GroupAWin.ReadOnly = True
        Me.GroupAWin.Width = 60
        '
        'GroupALost
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupALost.DefaultCellStyle = DataGridViewCellStyle51
        Me.GroupALost.HeaderText = "Matches Lost"
        Me.GroupALost.Name = "GroupALost"
        Me.GroupALost.ReadOnly = True
        Me.GroupALost.Width = 60
        '
        'GroupAGameWin
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAGameWin.DefaultCellStyle = DataGridViewCellStyle52
        Me.GroupAGameWin.HeaderText = "Games Win"
        Me.GroupAGameWin.Name = "GroupAGameWin"
        Me.GroupAGameWin.ReadOnly = True
        Me.GroupAGameWin.Width = 60
        '
        'GroupAGameLost
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAGameLost.DefaultCellStyle = DataGridViewCellStyle53
        Me.GroupAGameLost.HeaderText = "Games Lost"
        Me.GroupAGameLost.Name = "GroupAGameLost"
        Me.GroupAGameLost.ReadOnly = True
        Me.GroupAGameLost.Width = 60
        '
        'GroupAPointWin
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAPointWin.DefaultCellStyle = DataGridViewCellStyle54
        Me.GroupAPointWin.HeaderText = "Points Win"
        Me.GroupAPointWin.Name = "GroupAPointWin"
        Me.GroupAPointWin.ReadOnly = True
        Me.GroupAPointWin.Width = 60
        '
        'GroupAPointLost
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAPointLost.DefaultCellStyle = DataGridViewCellStyle55
        Me.GroupAPointLost.HeaderText = "Points Lost"
        Me.GroupAPointLost.Name = "GroupAPointLost"
        Me.GroupAPointLost.ReadOnly = True
        Me.GroupAPointLost.Width = 60
        '
        'GroupAScore
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GroupAScore.DefaultCellStyle = DataGridViewCellStyle56
        Me.GroupAScore.HeaderText = "Total Scores"
        Me.GroupAScore.Name = "GroupAScore"
        Me.GroupAScore.ReadOnly = True
        Me.GroupAScore.Width = 50
        '
        'TabItem_Group
        '
        Me.TabItem_Group.AttachedControl = Me.TabControlPanel_Group
        Me.TabItem_Group.Name = "TabItem_Group"
        Me.TabItem_Group.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Group.Text = "Group Stage"
        '
        'TabControlPanel_Matches
        '
        Me.TabControlPanel_Matches.Controls.Add(Me.lst_Match)
        Me.TabControlPanel_Matches.Controls.Add(Me.PanelExMain)
        Me.TabControlPanel_Matches.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Matches.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Matches.Name = "TabControlPanel_Matches"
        Me.TabControlPanel_Matches.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Matches.Size = New System.Drawing.Size(796, 484)
        Me.TabControlPanel_Matches.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.TabControlPanel_Matches.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabControlPanel_Matches.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Matches.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Matches.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Matches.Style.GradientAngle = 90
        Me.TabControlPanel_Matches.TabIndex = 5
        Me.TabControlPanel_Matches.TabItem = Me.TabItem_Matches
        '
        'lst_Match
        '
        Me.lst_Match.AllowUserToAddRows = False
        Me.lst_Match.AllowUserToDeleteRows = False
        Me.lst_Match.AllowUserToResizeRows = False
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.DarkSalmon
        Me.lst_Match.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle57
        Me.lst_Match.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lst_Match.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Match.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.Round, Me.TeamEvents, Me.Player1, Me.Flag1, Me.vs, Me.Flag2, Me.Player2, Me.Score, Me.Statistics, Me.PlayMode, Me.Fillin})
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.DarkSalmon
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Match.DefaultCellStyle = DataGridViewCellStyle58
        Me.lst_Match.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Match.Location = New System.Drawing.Point(1, 29)
        Me.lst_Match.MultiSelect = False
        Me.lst_Match.Name = "lst_Match"
        Me.lst_Match.ReadOnly = True
        Me.lst_Match.RowHeadersWidth = 4
        Me.lst_Match.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Match.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Match.Size = New System.Drawing.Size(794, 454)
        Me.lst_Match.TabIndex = 3
        '
        'No
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.No.DefaultCellStyle = DataGridViewCellStyle59
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.No.Width = 30
        '
        'Round
        '
        Me.Round.HeaderText = "Round"
        Me.Round.Name = "Round"
        Me.Round.ReadOnly = True
        Me.Round.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Round.Width = 75
        '
        'TeamEvents
        '
        Me.TeamEvents.HeaderText = "Events"
        Me.TeamEvents.Name = "TeamEvents"
        Me.TeamEvents.ReadOnly = True
        Me.TeamEvents.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TeamEvents.Width = 48
        '
        'Player1
        '
        Me.Player1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Player1.DefaultCellStyle = DataGridViewCellStyle60
        Me.Player1.FillWeight = 180.0!
        Me.Player1.HeaderText = ""
        Me.Player1.Name = "Player1"
        Me.Player1.ReadOnly = True
        Me.Player1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Flag1
        '
        Me.Flag1.HeaderText = ""
        Me.Flag1.Name = "Flag1"
        Me.Flag1.ReadOnly = True
        Me.Flag1.Width = 34
        '
        'vs
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.vs.DefaultCellStyle = DataGridViewCellStyle61
        Me.vs.HeaderText = ""
        Me.vs.Name = "vs"
        Me.vs.ReadOnly = True
        Me.vs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vs.Width = 25
        '
        'Flag2
        '
        Me.Flag2.HeaderText = ""
        Me.Flag2.Name = "Flag2"
        Me.Flag2.ReadOnly = True
        Me.Flag2.Width = 34
        '
        'Player2
        '
        Me.Player2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Player2.FillWeight = 180.0!
        Me.Player2.HeaderText = ""
        Me.Player2.Name = "Player2"
        Me.Player2.ReadOnly = True
        Me.Player2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Score
        '
        Me.Score.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Score.FillWeight = 130.0!
        Me.Score.HeaderText = "Score"
        Me.Score.Name = "Score"
        Me.Score.ReadOnly = True
        Me.Score.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Statistics
        '
        Me.Statistics.HeaderText = ""
        Me.Statistics.Name = "Statistics"
        Me.Statistics.ReadOnly = True
        Me.Statistics.Width = 22
        '
        'PlayMode
        '
        Me.PlayMode.HeaderText = "Play Mode"
        Me.PlayMode.Name = "PlayMode"
        Me.PlayMode.ReadOnly = True
        Me.PlayMode.Width = 75
        '
        'Fillin
        '
        Me.Fillin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Fillin.HeaderText = ""
        Me.Fillin.Name = "Fillin"
        Me.Fillin.ReadOnly = True
        Me.Fillin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PanelExMain
        '
        Me.PanelExMain.BackColor = System.Drawing.SystemColors.Control
        Me.PanelExMain.Controls.Add(Me.lbl_Day7)
        Me.PanelExMain.Controls.Add(Me.but_Play)
        Me.PanelExMain.Controls.Add(Me.lbl_Day6)
        Me.PanelExMain.Controls.Add(Me.lbl_Day5)
        Me.PanelExMain.Controls.Add(Me.lbl_Day4)
        Me.PanelExMain.Controls.Add(Me.lbl_Day3)
        Me.PanelExMain.Controls.Add(Me.lbl_Day2)
        Me.PanelExMain.Controls.Add(Me.lbl_Day1)
        Me.PanelExMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelExMain.Location = New System.Drawing.Point(1, 1)
        Me.PanelExMain.Name = "PanelExMain"
        Me.PanelExMain.Size = New System.Drawing.Size(794, 28)
        Me.PanelExMain.TabIndex = 2
        '
        'lbl_Day7
        '
        Me.lbl_Day7.AutoSize = True
        Me.lbl_Day7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day7.Location = New System.Drawing.Point(269, 6)
        Me.lbl_Day7.Name = "lbl_Day7"
        Me.lbl_Day7.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day7.TabIndex = 7
        Me.lbl_Day7.Text = "Day 7"
        '
        'but_Play
        '
        Me.but_Play.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.but_Play.Location = New System.Drawing.Point(328, 4)
        Me.but_Play.Name = "but_Play"
        Me.but_Play.Size = New System.Drawing.Size(80, 18)
        Me.but_Play.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Play.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.but_Play.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.but_Play.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.but_Play.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.but_Play.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.but_Play.Style.GradientAngle = 90
        Me.but_Play.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Play.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.but_Play.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.but_Play.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.but_Play.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.but_Play.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.but_Play.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.but_Play.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.but_Play.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.but_Play.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.but_Play.TabIndex = 6
        Me.but_Play.Text = "Start Match"
        '
        'lbl_Day6
        '
        Me.lbl_Day6.AutoSize = True
        Me.lbl_Day6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day6.Location = New System.Drawing.Point(226, 6)
        Me.lbl_Day6.Name = "lbl_Day6"
        Me.lbl_Day6.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day6.TabIndex = 5
        Me.lbl_Day6.Text = "Day 6"
        '
        'lbl_Day5
        '
        Me.lbl_Day5.AutoSize = True
        Me.lbl_Day5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day5.Location = New System.Drawing.Point(183, 6)
        Me.lbl_Day5.Name = "lbl_Day5"
        Me.lbl_Day5.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day5.TabIndex = 4
        Me.lbl_Day5.Text = "Day 5"
        '
        'lbl_Day4
        '
        Me.lbl_Day4.AutoSize = True
        Me.lbl_Day4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day4.Location = New System.Drawing.Point(140, 6)
        Me.lbl_Day4.Name = "lbl_Day4"
        Me.lbl_Day4.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day4.TabIndex = 3
        Me.lbl_Day4.Text = "Day 4"
        '
        'lbl_Day3
        '
        Me.lbl_Day3.AutoSize = True
        Me.lbl_Day3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day3.Location = New System.Drawing.Point(97, 6)
        Me.lbl_Day3.Name = "lbl_Day3"
        Me.lbl_Day3.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day3.TabIndex = 2
        Me.lbl_Day3.Text = "Day 3"
        '
        'lbl_Day2
        '
        Me.lbl_Day2.AutoSize = True
        Me.lbl_Day2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Day2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day2.Location = New System.Drawing.Point(54, 6)
        Me.lbl_Day2.Name = "lbl_Day2"
        Me.lbl_Day2.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day2.TabIndex = 1
        Me.lbl_Day2.Text = "Day 2"
        '
        'lbl_Day1
        '
        Me.lbl_Day1.AutoSize = True
        Me.lbl_Day1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Day1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Day1.Location = New System.Drawing.Point(11, 6)
        Me.lbl_Day1.Name = "lbl_Day1"
        Me.lbl_Day1.Size = New System.Drawing.Size(37, 15)
        Me.lbl_Day1.TabIndex = 0
        Me.lbl_Day1.Text = "Day 1"
        '
        'TabItem_Matches
        '
        Me.TabItem_Matches.AttachedControl = Me.TabControlPanel_Matches
        Me.TabItem_Matches.Name = "TabItem_Matches"
        Me.TabItem_Matches.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Matches.Text = "Matches"
        '
        'TabControlPanel_Knockout
        '
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label11)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label12)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label13)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label14)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label7)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label8)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label9)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label10)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label6)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label5)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label4)
        Me.TabControlPanel_Knockout.Controls.Add(Me.h33)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label3)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label2)
        Me.TabControlPanel_Knockout.Controls.Add(Me.Label1)
        Me.TabControlPanel_Knockout.Controls.Add(Me.ln1)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Final)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Semi)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Quarter)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_16b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_16a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score16b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score16a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_16b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_16a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_15b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_15a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score15b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score15a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_15b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_15a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_14b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_14a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score14b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score14a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_14b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_14a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_22b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_22a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score22b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score22a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_22b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_22a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_20b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_20a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score20b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score20a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_20b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_20a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_19b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_19a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score19b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score19a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_19b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_19a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_18b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_18a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score18b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score18a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_18b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_18a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_23b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_23a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score23b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score23a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_23b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_23a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_21b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_21a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score21b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score21a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_21b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_21a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_17b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_17a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score17b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score17a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_17b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_17a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_13b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.flag_13a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score13b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_Score13a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_13b)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_13a)
        Me.TabControlPanel_Knockout.Controls.Add(Me.lbl_PlayOffs)
        Me.TabControlPanel_Knockout.Controls.Add(Me.ln0)
        Me.TabControlPanel_Knockout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Knockout.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Knockout.Name = "TabControlPanel_Knockout"
        Me.TabControlPanel_Knockout.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Knockout.Size = New System.Drawing.Size(796, 484)
        Me.TabControlPanel_Knockout.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Knockout.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_Knockout.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Knockout.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Knockout.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Knockout.Style.GradientAngle = 90
        Me.TabControlPanel_Knockout.TabIndex = 4
        Me.TabControlPanel_Knockout.TabItem = Me.TabItem_Knockout
        Me.TabControlPanel_Knockout.UseCustomStyle = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(600, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 1)
        Me.Label11.TabIndex = 306
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(581, 351)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 1)
        Me.Label12.TabIndex = 305
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(581, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 1)
        Me.Label13.TabIndex = 304
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(599, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(1, 230)
        Me.Label14.TabIndex = 303
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(391, 351)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 1)
        Me.Label7.TabIndex = 302
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(377, 408)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 1)
        Me.Label8.TabIndex = 301
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(377, 293)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 1)
        Me.Label9.TabIndex = 300
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(390, 293)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(1, 115)
        Me.Label10.TabIndex = 299
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(391, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 1)
        Me.Label6.TabIndex = 298
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(377, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 1)
        Me.Label5.TabIndex = 297
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(377, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 1)
        Me.Label4.TabIndex = 296
        '
        'h33
        '
        Me.h33.BackColor = System.Drawing.SystemColors.Control
        Me.h33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h33.Location = New System.Drawing.Point(390, 64)
        Me.h33.Name = "h33"
        Me.h33.Size = New System.Drawing.Size(1, 115)
        Me.h33.TabIndex = 295
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(182, 418)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 1)
        Me.Label3.TabIndex = 294
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(182, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 1)
        Me.Label2.TabIndex = 293
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(182, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 1)
        Me.Label1.TabIndex = 292
        '
        'ln1
        '
        Me.ln1.BackColor = System.Drawing.SystemColors.Control
        Me.ln1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln1.Location = New System.Drawing.Point(182, 74)
        Me.ln1.Name = "ln1"
        Me.ln1.Size = New System.Drawing.Size(18, 1)
        Me.ln1.TabIndex = 291
        '
        'lbl_Final
        '
        Me.lbl_Final.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lbl_Final.AutoSize = True
        Me.lbl_Final.BackColor = System.Drawing.Color.White
        Me.lbl_Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Final.Location = New System.Drawing.Point(611, 7)
        Me.lbl_Final.Name = "lbl_Final"
        Me.lbl_Final.Size = New System.Drawing.Size(34, 13)
        Me.lbl_Final.TabIndex = 290
        Me.lbl_Final.Text = "Final"
        '
        'lbl_Semi
        '
        Me.lbl_Semi.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lbl_Semi.AutoSize = True
        Me.lbl_Semi.BackColor = System.Drawing.Color.White
        Me.lbl_Semi.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Semi.Location = New System.Drawing.Point(401, 7)
        Me.lbl_Semi.Name = "lbl_Semi"
        Me.lbl_Semi.Size = New System.Drawing.Size(34, 13)
        Me.lbl_Semi.TabIndex = 289
        Me.lbl_Semi.Text = "Semi"
        '
        'lbl_Quarter
        '
        Me.lbl_Quarter.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lbl_Quarter.AutoSize = True
        Me.lbl_Quarter.BackColor = System.Drawing.Color.White
        Me.lbl_Quarter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_Quarter.Location = New System.Drawing.Point(197, 7)
        Me.lbl_Quarter.Name = "lbl_Quarter"
        Me.lbl_Quarter.Size = New System.Drawing.Size(49, 13)
        Me.lbl_Quarter.TabIndex = 288
        Me.lbl_Quarter.Text = "Quarter"
        '
        'flag_16b
        '
        Me.flag_16b.BackColor = System.Drawing.Color.DimGray
        Me.flag_16b.Location = New System.Drawing.Point(5, 418)
        Me.flag_16b.Name = "flag_16b"
        Me.flag_16b.Size = New System.Drawing.Size(32, 20)
        Me.flag_16b.TabIndex = 287
        Me.flag_16b.TabStop = False
        '
        'flag_16a
        '
        Me.flag_16a.BackColor = System.Drawing.Color.DimGray
        Me.flag_16a.Location = New System.Drawing.Point(5, 399)
        Me.flag_16a.Name = "flag_16a"
        Me.flag_16a.Size = New System.Drawing.Size(32, 20)
        Me.flag_16a.TabIndex = 286
        Me.flag_16a.TabStop = False
        '
        'lbl_Score16b
        '
        Me.lbl_Score16b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score16b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score16b.Location = New System.Drawing.Point(160, 418)
        Me.lbl_Score16b.Name = "lbl_Score16b"
        Me.lbl_Score16b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score16b.TabIndex = 285
        Me.lbl_Score16b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score16a
        '
        Me.lbl_Score16a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score16a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score16a.Location = New System.Drawing.Point(160, 399)
        Me.lbl_Score16a.Name = "lbl_Score16a"
        Me.lbl_Score16a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score16a.TabIndex = 284
        Me.lbl_Score16a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_16b
        '
        Me.lbl_16b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_16b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_16b.Location = New System.Drawing.Point(36, 418)
        Me.lbl_16b.Name = "lbl_16b"
        Me.lbl_16b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_16b.TabIndex = 283
        Me.lbl_16b.Text = "B2"
        Me.lbl_16b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_16a
        '
        Me.lbl_16a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_16a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_16a.Location = New System.Drawing.Point(36, 399)
        Me.lbl_16a.Name = "lbl_16a"
        Me.lbl_16a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_16a.TabIndex = 282
        Me.lbl_16a.Text = "A3"
        Me.lbl_16a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_15b
        '
        Me.flag_15b.BackColor = System.Drawing.Color.DimGray
        Me.flag_15b.Location = New System.Drawing.Point(5, 303)
        Me.flag_15b.Name = "flag_15b"
        Me.flag_15b.Size = New System.Drawing.Size(32, 20)
        Me.flag_15b.TabIndex = 281
        Me.flag_15b.TabStop = False
        '
        'flag_15a
        '
        Me.flag_15a.BackColor = System.Drawing.Color.DimGray
        Me.flag_15a.Location = New System.Drawing.Point(5, 284)
        Me.flag_15a.Name = "flag_15a"
        Me.flag_15a.Size = New System.Drawing.Size(32, 20)
        Me.flag_15a.TabIndex = 280
        Me.flag_15a.TabStop = False
        '
        'lbl_Score15b
        '
        Me.lbl_Score15b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score15b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score15b.Location = New System.Drawing.Point(160, 303)
        Me.lbl_Score15b.Name = "lbl_Score15b"
        Me.lbl_Score15b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score15b.TabIndex = 279
        Me.lbl_Score15b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score15a
        '
        Me.lbl_Score15a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score15a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score15a.Location = New System.Drawing.Point(160, 284)
        Me.lbl_Score15a.Name = "lbl_Score15a"
        Me.lbl_Score15a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score15a.TabIndex = 278
        Me.lbl_Score15a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_15b
        '
        Me.lbl_15b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_15b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_15b.Location = New System.Drawing.Point(36, 303)
        Me.lbl_15b.Name = "lbl_15b"
        Me.lbl_15b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_15b.TabIndex = 277
        Me.lbl_15b.Text = "B3"
        Me.lbl_15b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_15a
        '
        Me.lbl_15a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_15a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_15a.Location = New System.Drawing.Point(36, 284)
        Me.lbl_15a.Name = "lbl_15a"
        Me.lbl_15a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_15a.TabIndex = 276
        Me.lbl_15a.Text = "A2"
        Me.lbl_15a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_14b
        '
        Me.flag_14b.BackColor = System.Drawing.Color.DimGray
        Me.flag_14b.Location = New System.Drawing.Point(5, 189)
        Me.flag_14b.Name = "flag_14b"
        Me.flag_14b.Size = New System.Drawing.Size(32, 20)
        Me.flag_14b.TabIndex = 275
        Me.flag_14b.TabStop = False
        '
        'flag_14a
        '
        Me.flag_14a.BackColor = System.Drawing.Color.DimGray
        Me.flag_14a.Location = New System.Drawing.Point(5, 170)
        Me.flag_14a.Name = "flag_14a"
        Me.flag_14a.Size = New System.Drawing.Size(32, 20)
        Me.flag_14a.TabIndex = 274
        Me.flag_14a.TabStop = False
        '
        'lbl_Score14b
        '
        Me.lbl_Score14b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score14b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score14b.Location = New System.Drawing.Point(160, 189)
        Me.lbl_Score14b.Name = "lbl_Score14b"
        Me.lbl_Score14b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score14b.TabIndex = 273
        Me.lbl_Score14b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score14a
        '
        Me.lbl_Score14a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score14a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score14a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score14a.Location = New System.Drawing.Point(160, 170)
        Me.lbl_Score14a.Name = "lbl_Score14a"
        Me.lbl_Score14a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score14a.TabIndex = 272
        Me.lbl_Score14a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_14b
        '
        Me.lbl_14b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_14b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_14b.Location = New System.Drawing.Point(36, 189)
        Me.lbl_14b.Name = "lbl_14b"
        Me.lbl_14b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_14b.TabIndex = 271
        Me.lbl_14b.Text = "D3"
        Me.lbl_14b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_14a
        '
        Me.lbl_14a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_14a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_14a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_14a.Location = New System.Drawing.Point(36, 170)
        Me.lbl_14a.Name = "lbl_14a"
        Me.lbl_14a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_14a.TabIndex = 270
        Me.lbl_14a.Text = "C2"
        Me.lbl_14a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_22b
        '
        Me.flag_22b.BackColor = System.Drawing.Color.Gray
        Me.flag_22b.Location = New System.Drawing.Point(404, 351)
        Me.flag_22b.Name = "flag_22b"
        Me.flag_22b.Size = New System.Drawing.Size(32, 20)
        Me.flag_22b.TabIndex = 269
        Me.flag_22b.TabStop = False
        '
        'flag_22a
        '
        Me.flag_22a.BackColor = System.Drawing.Color.Gray
        Me.flag_22a.Location = New System.Drawing.Point(404, 332)
        Me.flag_22a.Name = "flag_22a"
        Me.flag_22a.Size = New System.Drawing.Size(32, 20)
        Me.flag_22a.TabIndex = 268
        Me.flag_22a.TabStop = False
        '
        'lbl_Score22b
        '
        Me.lbl_Score22b.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_Score22b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score22b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score22b.Location = New System.Drawing.Point(559, 351)
        Me.lbl_Score22b.Name = "lbl_Score22b"
        Me.lbl_Score22b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score22b.TabIndex = 267
        Me.lbl_Score22b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score22a
        '
        Me.lbl_Score22a.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_Score22a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score22a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score22a.Location = New System.Drawing.Point(559, 332)
        Me.lbl_Score22a.Name = "lbl_Score22a"
        Me.lbl_Score22a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score22a.TabIndex = 266
        Me.lbl_Score22a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_22b
        '
        Me.lbl_22b.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_22b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_22b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_22b.Location = New System.Drawing.Point(435, 351)
        Me.lbl_22b.Name = "lbl_22b"
        Me.lbl_22b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_22b.TabIndex = 265
        Me.lbl_22b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_22a
        '
        Me.lbl_22a.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_22a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_22a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_22a.Location = New System.Drawing.Point(435, 332)
        Me.lbl_22a.Name = "lbl_22a"
        Me.lbl_22a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_22a.TabIndex = 264
        Me.lbl_22a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_20b
        '
        Me.flag_20b.BackColor = System.Drawing.Color.DimGray
        Me.flag_20b.Location = New System.Drawing.Point(200, 408)
        Me.flag_20b.Name = "flag_20b"
        Me.flag_20b.Size = New System.Drawing.Size(32, 20)
        Me.flag_20b.TabIndex = 263
        Me.flag_20b.TabStop = False
        '
        'flag_20a
        '
        Me.flag_20a.BackColor = System.Drawing.Color.DimGray
        Me.flag_20a.Location = New System.Drawing.Point(200, 389)
        Me.flag_20a.Name = "flag_20a"
        Me.flag_20a.Size = New System.Drawing.Size(32, 20)
        Me.flag_20a.TabIndex = 262
        Me.flag_20a.TabStop = False
        '
        'lbl_Score20b
        '
        Me.lbl_Score20b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score20b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score20b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score20b.Location = New System.Drawing.Point(355, 408)
        Me.lbl_Score20b.Name = "lbl_Score20b"
        Me.lbl_Score20b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score20b.TabIndex = 261
        Me.lbl_Score20b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score20a
        '
        Me.lbl_Score20a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score20a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score20a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score20a.Location = New System.Drawing.Point(355, 389)
        Me.lbl_Score20a.Name = "lbl_Score20a"
        Me.lbl_Score20a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score20a.TabIndex = 260
        Me.lbl_Score20a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_20b
        '
        Me.lbl_20b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_20b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_20b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_20b.Location = New System.Drawing.Point(231, 408)
        Me.lbl_20b.Name = "lbl_20b"
        Me.lbl_20b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_20b.TabIndex = 259
        Me.lbl_20b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_20a
        '
        Me.lbl_20a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_20a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_20a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_20a.Location = New System.Drawing.Point(231, 389)
        Me.lbl_20a.Name = "lbl_20a"
        Me.lbl_20a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_20a.TabIndex = 258
        Me.lbl_20a.Text = "D1"
        Me.lbl_20a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_19b
        '
        Me.flag_19b.BackColor = System.Drawing.Color.DimGray
        Me.flag_19b.Location = New System.Drawing.Point(200, 293)
        Me.flag_19b.Name = "flag_19b"
        Me.flag_19b.Size = New System.Drawing.Size(32, 20)
        Me.flag_19b.TabIndex = 257
        Me.flag_19b.TabStop = False
        '
        'flag_19a
        '
        Me.flag_19a.BackColor = System.Drawing.Color.DimGray
        Me.flag_19a.Location = New System.Drawing.Point(200, 274)
        Me.flag_19a.Name = "flag_19a"
        Me.flag_19a.Size = New System.Drawing.Size(32, 20)
        Me.flag_19a.TabIndex = 256
        Me.flag_19a.TabStop = False
        '
        'lbl_Score19b
        '
        Me.lbl_Score19b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score19b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score19b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score19b.Location = New System.Drawing.Point(355, 293)
        Me.lbl_Score19b.Name = "lbl_Score19b"
        Me.lbl_Score19b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score19b.TabIndex = 255
        Me.lbl_Score19b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score19a
        '
        Me.lbl_Score19a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score19a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score19a.Location = New System.Drawing.Point(355, 274)
        Me.lbl_Score19a.Name = "lbl_Score19a"
        Me.lbl_Score19a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score19a.TabIndex = 254
        Me.lbl_Score19a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_19b
        '
        Me.lbl_19b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_19b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_19b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_19b.Location = New System.Drawing.Point(231, 293)
        Me.lbl_19b.Name = "lbl_19b"
        Me.lbl_19b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_19b.TabIndex = 253
        Me.lbl_19b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_19a
        '
        Me.lbl_19a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_19a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_19a.Location = New System.Drawing.Point(231, 274)
        Me.lbl_19a.Name = "lbl_19a"
        Me.lbl_19a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_19a.TabIndex = 252
        Me.lbl_19a.Text = "C1"
        Me.lbl_19a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_18b
        '
        Me.flag_18b.BackColor = System.Drawing.Color.DimGray
        Me.flag_18b.Location = New System.Drawing.Point(200, 179)
        Me.flag_18b.Name = "flag_18b"
        Me.flag_18b.Size = New System.Drawing.Size(32, 20)
        Me.flag_18b.TabIndex = 251
        Me.flag_18b.TabStop = False
        '
        'flag_18a
        '
        Me.flag_18a.BackColor = System.Drawing.Color.DimGray
        Me.flag_18a.Location = New System.Drawing.Point(200, 160)
        Me.flag_18a.Name = "flag_18a"
        Me.flag_18a.Size = New System.Drawing.Size(32, 20)
        Me.flag_18a.TabIndex = 250
        Me.flag_18a.TabStop = False
        '
        'lbl_Score18b
        '
        Me.lbl_Score18b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score18b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score18b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score18b.Location = New System.Drawing.Point(355, 179)
        Me.lbl_Score18b.Name = "lbl_Score18b"
        Me.lbl_Score18b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score18b.TabIndex = 249
        Me.lbl_Score18b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score18a
        '
        Me.lbl_Score18a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score18a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score18a.Location = New System.Drawing.Point(355, 160)
        Me.lbl_Score18a.Name = "lbl_Score18a"
        Me.lbl_Score18a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score18a.TabIndex = 248
        Me.lbl_Score18a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_18b
        '
        Me.lbl_18b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_18b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_18b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_18b.Location = New System.Drawing.Point(231, 179)
        Me.lbl_18b.Name = "lbl_18b"
        Me.lbl_18b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_18b.TabIndex = 247
        Me.lbl_18b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_18a
        '
        Me.lbl_18a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_18a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_18a.Location = New System.Drawing.Point(231, 160)
        Me.lbl_18a.Name = "lbl_18a"
        Me.lbl_18a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_18a.TabIndex = 246
        Me.lbl_18a.Text = "B1"
        Me.lbl_18a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_23b
        '
        Me.flag_23b.BackColor = System.Drawing.Color.DimGray
        Me.flag_23b.Location = New System.Drawing.Point(614, 239)
        Me.flag_23b.Name = "flag_23b"
        Me.flag_23b.Size = New System.Drawing.Size(32, 20)
        Me.flag_23b.TabIndex = 245
        Me.flag_23b.TabStop = False
        '
        'flag_23a
        '
        Me.flag_23a.BackColor = System.Drawing.Color.DimGray
        Me.flag_23a.Location = New System.Drawing.Point(614, 220)
        Me.flag_23a.Name = "flag_23a"
        Me.flag_23a.Size = New System.Drawing.Size(32, 20)
        Me.flag_23a.TabIndex = 244
        Me.flag_23a.TabStop = False
        '
        'lbl_Score23b
        '
        Me.lbl_Score23b.BackColor = System.Drawing.Color.LavenderBlush
        Me.lbl_Score23b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score23b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score23b.Location = New System.Drawing.Point(769, 239)
        Me.lbl_Score23b.Name = "lbl_Score23b"
        Me.lbl_Score23b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score23b.TabIndex = 243
        Me.lbl_Score23b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score23a
        '
        Me.lbl_Score23a.BackColor = System.Drawing.Color.LavenderBlush
        Me.lbl_Score23a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score23a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score23a.Location = New System.Drawing.Point(769, 220)
        Me.lbl_Score23a.Name = "lbl_Score23a"
        Me.lbl_Score23a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score23a.TabIndex = 242
        Me.lbl_Score23a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_23b
        '
        Me.lbl_23b.BackColor = System.Drawing.Color.LavenderBlush
        Me.lbl_23b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_23b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_23b.Location = New System.Drawing.Point(645, 239)
        Me.lbl_23b.Name = "lbl_23b"
        Me.lbl_23b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_23b.TabIndex = 241
        Me.lbl_23b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_23a
        '
        Me.lbl_23a.BackColor = System.Drawing.Color.LavenderBlush
        Me.lbl_23a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_23a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_23a.Location = New System.Drawing.Point(645, 220)
        Me.lbl_23a.Name = "lbl_23a"
        Me.lbl_23a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_23a.TabIndex = 240
        Me.lbl_23a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_21b
        '
        Me.flag_21b.BackColor = System.Drawing.Color.Gray
        Me.flag_21b.Location = New System.Drawing.Point(404, 122)
        Me.flag_21b.Name = "flag_21b"
        Me.flag_21b.Size = New System.Drawing.Size(32, 20)
        Me.flag_21b.TabIndex = 239
        Me.flag_21b.TabStop = False
        '
        'flag_21a
        '
        Me.flag_21a.BackColor = System.Drawing.Color.Gray
        Me.flag_21a.Location = New System.Drawing.Point(404, 103)
        Me.flag_21a.Name = "flag_21a"
        Me.flag_21a.Size = New System.Drawing.Size(32, 20)
        Me.flag_21a.TabIndex = 238
        Me.flag_21a.TabStop = False
        '
        'lbl_Score21b
        '
        Me.lbl_Score21b.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_Score21b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score21b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score21b.Location = New System.Drawing.Point(559, 122)
        Me.lbl_Score21b.Name = "lbl_Score21b"
        Me.lbl_Score21b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score21b.TabIndex = 237
        Me.lbl_Score21b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score21a
        '
        Me.lbl_Score21a.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_Score21a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score21a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score21a.Location = New System.Drawing.Point(559, 103)
        Me.lbl_Score21a.Name = "lbl_Score21a"
        Me.lbl_Score21a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score21a.TabIndex = 236
        Me.lbl_Score21a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_21b
        '
        Me.lbl_21b.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_21b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_21b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_21b.Location = New System.Drawing.Point(435, 122)
        Me.lbl_21b.Name = "lbl_21b"
        Me.lbl_21b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_21b.TabIndex = 235
        Me.lbl_21b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_21a
        '
        Me.lbl_21a.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl_21a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_21a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_21a.Location = New System.Drawing.Point(435, 103)
        Me.lbl_21a.Name = "lbl_21a"
        Me.lbl_21a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_21a.TabIndex = 234
        Me.lbl_21a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_17b
        '
        Me.flag_17b.BackColor = System.Drawing.Color.DimGray
        Me.flag_17b.Location = New System.Drawing.Point(200, 64)
        Me.flag_17b.Name = "flag_17b"
        Me.flag_17b.Size = New System.Drawing.Size(32, 20)
        Me.flag_17b.TabIndex = 233
        Me.flag_17b.TabStop = False
        '
        'flag_17a
        '
        Me.flag_17a.BackColor = System.Drawing.Color.DimGray
        Me.flag_17a.Location = New System.Drawing.Point(200, 45)
        Me.flag_17a.Name = "flag_17a"
        Me.flag_17a.Size = New System.Drawing.Size(32, 20)
        Me.flag_17a.TabIndex = 232
        Me.flag_17a.TabStop = False
        '
        'lbl_Score17b
        '
        Me.lbl_Score17b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score17b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score17b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score17b.Location = New System.Drawing.Point(355, 64)
        Me.lbl_Score17b.Name = "lbl_Score17b"
        Me.lbl_Score17b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score17b.TabIndex = 231
        Me.lbl_Score17b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score17a
        '
        Me.lbl_Score17a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_Score17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score17a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score17a.Location = New System.Drawing.Point(355, 45)
        Me.lbl_Score17a.Name = "lbl_Score17a"
        Me.lbl_Score17a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score17a.TabIndex = 230
        Me.lbl_Score17a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_17b
        '
        Me.lbl_17b.BackColor = System.Drawing.Color.MintCream
        Me.lbl_17b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_17b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_17b.Location = New System.Drawing.Point(231, 64)
        Me.lbl_17b.Name = "lbl_17b"
        Me.lbl_17b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_17b.TabIndex = 229
        Me.lbl_17b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_17a
        '
        Me.lbl_17a.BackColor = System.Drawing.Color.MintCream
        Me.lbl_17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_17a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_17a.Location = New System.Drawing.Point(231, 45)
        Me.lbl_17a.Name = "lbl_17a"
        Me.lbl_17a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_17a.TabIndex = 228
        Me.lbl_17a.Text = "A1"
        Me.lbl_17a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flag_13b
        '
        Me.flag_13b.BackColor = System.Drawing.Color.DimGray
        Me.flag_13b.Location = New System.Drawing.Point(5, 74)
        Me.flag_13b.Name = "flag_13b"
        Me.flag_13b.Size = New System.Drawing.Size(32, 20)
        Me.flag_13b.TabIndex = 227
        Me.flag_13b.TabStop = False
        '
        'flag_13a
        '
        Me.flag_13a.BackColor = System.Drawing.Color.DimGray
        Me.flag_13a.Location = New System.Drawing.Point(5, 55)
        Me.flag_13a.Name = "flag_13a"
        Me.flag_13a.Size = New System.Drawing.Size(32, 20)
        Me.flag_13a.TabIndex = 226
        Me.flag_13a.TabStop = False
        '
        'lbl_Score13b
        '
        Me.lbl_Score13b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score13b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score13b.Location = New System.Drawing.Point(160, 74)
        Me.lbl_Score13b.Name = "lbl_Score13b"
        Me.lbl_Score13b.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score13b.TabIndex = 225
        Me.lbl_Score13b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score13a
        '
        Me.lbl_Score13a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_Score13a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score13a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score13a.Location = New System.Drawing.Point(160, 55)
        Me.lbl_Score13a.Name = "lbl_Score13a"
        Me.lbl_Score13a.Size = New System.Drawing.Size(22, 20)
        Me.lbl_Score13a.TabIndex = 224
        Me.lbl_Score13a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_13b
        '
        Me.lbl_13b.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_13b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_13b.Location = New System.Drawing.Point(36, 74)
        Me.lbl_13b.Name = "lbl_13b"
        Me.lbl_13b.Size = New System.Drawing.Size(125, 20)
        Me.lbl_13b.TabIndex = 223
        Me.lbl_13b.Text = "D2"
        Me.lbl_13b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_13a
        '
        Me.lbl_13a.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_13a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_13a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_13a.Location = New System.Drawing.Point(36, 55)
        Me.lbl_13a.Name = "lbl_13a"
        Me.lbl_13a.Size = New System.Drawing.Size(125, 20)
        Me.lbl_13a.TabIndex = 222
        Me.lbl_13a.Text = "C3"
        Me.lbl_13a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_PlayOffs
        '
        Me.lbl_PlayOffs.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lbl_PlayOffs.AutoSize = True
        Me.lbl_PlayOffs.BackColor = System.Drawing.Color.White
        Me.lbl_PlayOffs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_PlayOffs.Location = New System.Drawing.Point(12, 7)
        Me.lbl_PlayOffs.Name = "lbl_PlayOffs"
        Me.lbl_PlayOffs.Size = New System.Drawing.Size(54, 13)
        Me.lbl_PlayOffs.TabIndex = 23
        Me.lbl_PlayOffs.Text = "PlayOffs"
        '
        'ln0
        '
        Me.ln0.BackColor = System.Drawing.SystemColors.Control
        Me.ln0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln0.Location = New System.Drawing.Point(8, 22)
        Me.ln0.Name = "ln0"
        Me.ln0.Size = New System.Drawing.Size(770, 1)
        Me.ln0.TabIndex = 22
        '
        'TabItem_Knockout
        '
        Me.TabItem_Knockout.AttachedControl = Me.TabControlPanel_Knockout
        Me.TabItem_Knockout.Name = "TabItem_Knockout"
        Me.TabItem_Knockout.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Knockout.Text = "Knockout Stage"
        '
        'TabControlPanel_Winners
        '
        Me.TabControlPanel_Winners.Controls.Add(Me.lst_Winner)
        Me.TabControlPanel_Winners.Controls.Add(Me.Panel_Right)
        Me.TabControlPanel_Winners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel_Winners.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel_Winners.Name = "TabControlPanel_Winners"
        Me.TabControlPanel_Winners.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel_Winners.Size = New System.Drawing.Size(796, 484)
        Me.TabControlPanel_Winners.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel_Winners.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel_Winners.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel_Winners.Style.BorderColor.Color = System.Drawing.SystemColors.Highlight
        Me.TabControlPanel_Winners.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel_Winners.Style.GradientAngle = 90
        Me.TabControlPanel_Winners.TabIndex = 6
        Me.TabControlPanel_Winners.TabItem = Me.TabItem_Winners
        Me.TabControlPanel_Winners.UseCustomStyle = True
        '
        'lst_Winner
        '
        Me.lst_Winner.AllowUserToAddRows = False
        Me.lst_Winner.AllowUserToDeleteRows = False
        Me.lst_Winner.AllowUserToResizeColumns = False
        Me.lst_Winner.AllowUserToResizeRows = False
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.lst_Winner.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle62
        Me.lst_Winner.BackgroundColor = System.Drawing.Color.White
        Me.lst_Winner.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.Crimson
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.Crimson
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lst_Winner.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle63
        Me.lst_Winner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lst_Winner.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn9})
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lst_Winner.DefaultCellStyle = DataGridViewCellStyle64
        Me.lst_Winner.EnableHeadersVisualStyles = False
        Me.lst_Winner.Location = New System.Drawing.Point(21, 18)
        Me.lst_Winner.MultiSelect = False
        Me.lst_Winner.Name = "lst_Winner"
        Me.lst_Winner.ReadOnly = True
        Me.lst_Winner.RowHeadersWidth = 4
        Me.lst_Winner.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.lst_Winner.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lst_Winner.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lst_Winner.Size = New System.Drawing.Size(553, 124)
        Me.lst_Winner.TabIndex = 2
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn8.FillWeight = 181.8182!
        Me.DataGridViewTextBoxColumn8.HeaderText = ""
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 48
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn9.HeaderText = ""
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 355
        '
        'Panel_Right
        '
        Me.Panel_Right.BackColor = System.Drawing.Color.White
        Me.Panel_Right.Controls.Add(Me.Panel_Bottom)
        Me.Panel_Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_Right.Location = New System.Drawing.Point(671, 1)
        Me.Panel_Right.Name = "Panel_Right"
        Me.Panel_Right.Size = New System.Drawing.Size(124, 482)
        Me.Panel_Right.TabIndex = 0
        '
        'Panel_Bottom
        '
        Me.Panel_Bottom.Controls.Add(Me.Pic_Cup)
        Me.Panel_Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Bottom.Location = New System.Drawing.Point(0, 292)
        Me.Panel_Bottom.Name = "Panel_Bottom"
        Me.Panel_Bottom.Size = New System.Drawing.Size(124, 190)
        Me.Panel_Bottom.TabIndex = 0
        '
        'Pic_Cup
        '
        Me.Pic_Cup.Image = CType(resources.GetObject("Pic_Cup.Image"), System.Drawing.Image)
        Me.Pic_Cup.Location = New System.Drawing.Point(11, 18)
        Me.Pic_Cup.Name = "Pic_Cup"
        Me.Pic_Cup.Size = New System.Drawing.Size(104, 168)
        Me.Pic_Cup.TabIndex = 0
        Me.Pic_Cup.TabStop = False
        '
        'TabItem_Winners
        '
        Me.TabItem_Winners.AttachedControl = Me.TabControlPanel_Winners
        Me.TabItem_Winners.Name = "TabItem_Winners"
        Me.TabItem_Winners.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Default
        Me.TabItem_Winners.Text = "Winners"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SeedNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Seed"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 45
        '
        'Flag
        '
        Me.Flag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Flag.HeaderText = ""
        Me.Flag.Name = "Flag"
        Me.Flag.ReadOnly = True
        Me.Flag.Width = 32
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Name"
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn3.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Zone
        '
        Me.Zone.FillWeight = 80.0!
        Me.Zone.HeaderText = "Zone"
        Me.Zone.Name = "Zone"
        Me.Zone.ReadOnly = True
        Me.Zone.Width = 70
        '
        'frmTournamentTeam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 509)
        Me.Controls.Add(Me.TabControl_TournamentTeam)
        Me.Name = "frmTournamentTeam"
        Me.Text = "frmTournamentTeam"
        CType(Me.TabControl_TournamentTeam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_TournamentTeam.ResumeLayout(False)
        Me.TabControlPanel_Organization.ResumeLayout(False)
        Me.TabControlPanel_Organization.PerformLayout()
        CType(Me.Pic_Country, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Seed.ResumeLayout(False)
        CType(Me.TabControl_Teams, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Teams.ResumeLayout(False)
        Me.TabControlPanel_TeamPlayers.ResumeLayout(False)
        CType(Me.lst_Players, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_DoubleLineUp.ResumeLayout(False)
        CType(Me.lst_TeamDoubleLineUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_SingleLineUp.ResumeLayout(False)
        CType(Me.lst_TeamSingleLineUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_Seeds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Group.ResumeLayout(False)
        CType(Me.lst_GroupD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_GroupC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_GroupB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lst_GroupA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Matches.ResumeLayout(False)
        CType(Me.lst_Match, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExMain.ResumeLayout(False)
        Me.PanelExMain.PerformLayout()
        Me.TabControlPanel_Knockout.ResumeLayout(False)
        Me.TabControlPanel_Knockout.PerformLayout()
        CType(Me.flag_16b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_16a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_15a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_14a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_22a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_20a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_19a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_18a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_23a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_21a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_17a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_13a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel_Winners.ResumeLayout(False)
        CType(Me.lst_Winner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Right.ResumeLayout(False)
        Me.Panel_Bottom.ResumeLayout(False)
        CType(Me.Pic_Cup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
