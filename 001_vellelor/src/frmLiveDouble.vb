' Declares the controls and match state of a Windows Forms class: Friend WithEvents fields for
' labels, check boxes, a gradient track bar and data grid columns, plus public and private fields
' for scores, win counts, energy, strategy and finish flags. Public fields can be read and written
' by other classes, while private ones stay inside this partial class. The constructor runs
' InitializeComponent, and Dispose releases the components container on explicit disposal.
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call; from a finalizer, managed
        ' objects such as the container must not be touched. The Nothing check covers a form whose
        ' designer never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on both paths, after the container is released, so the form's own
        ' resources are freed either way.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods anywhere in this partial class attach with Handles clauses, and
    ''' assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lbl_defensive2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Type2 As System.Windows.Forms.Label
    Friend WithEvents bar_Type2 As GradientControls.ColorTrackBar
    Friend WithEvents lbl_Interval As System.Windows.Forms.Label
    Friend WithEvents lbl_PickName As System.Windows.Forms.Label
    Friend WithEvents lbl_Note As System.Windows.Forms.Label
    Friend WithEvents lbl_Strategy3 As System.Windows.Forms.Label
    Friend WithEvents chk_strategy3 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Strategy2 As System.Windows.Forms.Label
    Friend WithEvents chk_strategy2 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Strategy1 As System.Windows.Forms.Label
    Friend WithEvents chk_strategy1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Column objects are kept as fields so code can refer to a grid column directly rather than
    ''' looking it up.
    ''' </summary>
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tournament As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents score12a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Player1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Winner2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fillin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_Statistics As System.Windows.Forms.Label
    Friend WithEvents lbl_StrategyRate2 As System.Windows.Forms.Label
    Friend WithEvents lbl_StrategyRate1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Strategy As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Energy As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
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

    ''' <summary>
    ''' Public fields have no guard, so any caller holding the form can change them at any time.
    ''' </summary>
    Public LiveStatus As Boolean

    Public Score As String
    Public WinID As Integer
    Public Score1 As String = ""
    Public Score2 As String = ""
    Public Score3 As String = ""
    'lu diem cua cap A/ chua lay diem
    Public Score11 As Integer = 0
    Public Score12 As Integer = 0
    Public Score13 As Integer = 0
    Public Score21 As Integer = 0
    Public Score22 As Integer = 0
    Public Score23 As Integer = 0

    ''' <summary>
    ''' Win counts and point totals also start at zero per instance.
    ''' </summary>
    Public win1 As Integer = 0
    Public win2 As Integer = 0
    Public WinnerPoint As Integer = 0
    Public LoserPoint As Integer = 0


    Private lEvents As String
    Private lMatchID As Integer
    Private lGameID As Integer
    ''' <summary>
    ''' One Random is kept for the life of the form and reused. On .NET Framework, creating several
    ''' in quick succession can give them the same time-based seed and identical sequences.
    ''' </summary>
    Private ran As New Random   'xac xuat cong tron
    'xac dinh cac lineup ID 
    Private lID2 As Integer
    Private LineUpID1 As Integer
    Private LineUpID2 As Integer

    Private lGameNo As Integer
    ''' <summary>
    ''' In Visual Basic a(10) sets the upper bound, so each array has 11 elements indexed 0 through
    ''' 10.
    ''' </summary>
    Private a(10) As Integer
    Private b(10) As Integer
    Private sc1 As Integer = 0
    Private sc2 As Integer = 0
    Private xSc1 As Integer = 0

    Private UserControlNo As Integer
    Private PickID As Integer
    Private PickName As String

    ''' <summary>
    ''' These Double fields have no initialiser and start at 0.0.
    ''' </summary>
    Private Energy1 As Double
    Private Energy2 As Double
    Private Strategy1 As Double
    Private Strategy2 As Double
    Private cct As Integer

    ''' <summary>
    ''' Both flags start False because Boolean fields default to False.
    ''' </summary>
    Private SetFinish As Boolean
    Private MatchFinish As Boolean
    Private ct As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before anything uses the control fields; until then they hold
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
