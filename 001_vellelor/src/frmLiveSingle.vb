' Holds the declarations for a Windows Forms window: its label, check box and grid-column control
' fields, plus string, integer, double and Boolean state fields for scores, players, energy and
' strategy. Dispose frees the component container only on an explicit dispose and then always
' hands off to the base form. The constructor calls InitializeComponent, and nothing else happens
' at construction. The public fields are open to any code holding the form, while the private ones
' are reachable only inside the class.
Imports MyGeneration.dOOdads

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose, not on finalization, and the
        ' Nothing check avoids a null reference when the container was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources are released even when
        ' disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind event handlers to them, and
    ''' assigning a new instance to a field moves those handlers to it; Friend exposes them to the
    ''' whole assembly.
    ''' </summary>
    Friend WithEvents lbl_Strategy3 As System.Windows.Forms.Label
    Friend WithEvents chk_strategy3 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Note As System.Windows.Forms.Label
    Friend WithEvents lbl_PickName As System.Windows.Forms.Label
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tournament As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents score12a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Player1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fillin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_Interval As System.Windows.Forms.Label
    Friend WithEvents lbl_Smash As System.Windows.Forms.Label
    Friend WithEvents ln01 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_SmashWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_SmashWin1 As System.Windows.Forms.Label
    Friend WithEvents lbl_NetWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_NetWin1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Net As System.Windows.Forms.Label
    Friend WithEvents lbl_Clear As System.Windows.Forms.Label
    Friend WithEvents lbl_ClearWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ClearWin1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_OtherWin2 As System.Windows.Forms.Label
    Friend WithEvents lbl_OtherWin1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Other As System.Windows.Forms.Label
    Friend WithEvents lbl_UnforcedError1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_UnforcedError As System.Windows.Forms.Label
    Friend WithEvents lbl_UnforcedError2 As System.Windows.Forms.Label
    Friend WithEvents lbl_serviceError1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceError As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceError2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Strategy As System.Windows.Forms.Label
    Friend WithEvents lbl_StrategyRate2 As System.Windows.Forms.Label
    Friend WithEvents lbl_StrategyRate1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Statistics As System.Windows.Forms.Label

#Region "A1 Public variables"
    ''' <summary>
    ''' With no initializers, these start as False, Nothing and 0 respectively.
    ''' </summary>
    Public LiveStatus As Boolean
    Public Score As String
    Public WinID As Integer

    ''' <summary>
    ''' These start as empty strings rather than Nothing, so comparing or concatenating them works
    ''' before any score is stored.
    ''' </summary>
    Public Score1 As String = ""
    Public Score2 As String = ""
    Public Score3 As String = ""

    ''' <summary>
    ''' All six integer score fields start at 0, as do the win and point counters below.
    ''' </summary>
    Public Score11 As Integer = 0
    Public Score12 As Integer = 0
    Public Score13 As Integer = 0
    Public Score21 As Integer = 0
    Public Score22 As Integer = 0
    Public Score23 As Integer = 0

    Public win1 As Integer = 0
    Public win2 As Integer = 0
    Public WinnerPoint As Integer = 0
    Public LoserPoint As Integer = 0

    Private lTournamentID As Integer
    Private lEvents As String
    Private lMatchID As Integer
    Private lGameID As Integer
    ''' <summary>
    ''' One Random instance is kept for the form's lifetime, so successive draws come from a single
    ''' sequence instead of reseeding each time.
    ''' </summary>
    Dim ran As New System.Random()

    Private lPlayerName1 As String
    Private lPlayerName2 As String
    Private lID1 As Integer
    Private lID2 As Integer

    Private LineUpID1 As Integer
    Private LineUpID2 As Integer

    Private lGameNo As Integer
    ''' <summary>
    ''' A VB bound of 10 gives 11 elements, indices 0 through 10, all starting at 0.
    ''' </summary>
    Private a(10) As Integer
    Private b(10) As Integer
    Private sc1 As Integer = 0
    Private sc2 As Integer = 0
    Private xSc1 As Integer = 0
    Private cct As Integer
    Private UserControlNo As Integer

    Private PickID As Integer
    Private PickName As String
    ''' <summary>
    ''' The energy and strategy values default to 0.0, and SetFinish and MatchFinish default to
    ''' False.
    ''' </summary>
    Private Energy1 As Double
    Private Energy2 As Double
    Private Strategy1 As Double
    Private Strategy2 As Double
    Private SetFinish As Boolean
    Private MatchFinish As Boolean
#End Region

#Region "A2 Sub/Function"
    ''' <summary>
    ''' ct is initialized explicitly to 0, and cct above gets the same default implicitly.
    ''' </summary>
    Private ct As Integer = 0
#End Region

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until assigned, so any code that touches them
    ''' should come after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
