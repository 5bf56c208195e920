' Holds the controls and working state of a tournament window built with Windows Forms and
' DotNetBar controls. The window has five tab panels (organization, seed, draws, matches,
' winners), DataGridView grids with their column objects, day and header labels, a country picture
' box and a BackgroundWorker. Since the controls are declared WithEvents, other parts of the
' partial class can handle their events through Handles clauses. The constructor builds the
' controls through InitializeComponent, and Dispose releases the designer's component container
' before the base form's own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each TabItem is paired with the TabControlPanel declared just before it, giving five tabs in
    ''' all.
    ''' </summary>
    Friend WithEvents TabControl_Tournament As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel_Organization As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Organization As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_Seed As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Seed As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_Draws As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Draws As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_Matches As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Matches As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel_Winners As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Winners As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' The draws grid gets its four text columns from the fields that follow, so renaming one also
    ''' means changing the designer code that adds it to the grid.
    ''' </summary>
    Friend WithEvents lst_Draws As System.Windows.Forms.DataGridView
    Friend WithEvents DrawsEvent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrawsSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrawsType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrawsFill As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The match grid mixes column kinds: text for No through Score, image columns for the two
    ''' flags and Statistics, and a button column for PlayMode, so a click handler has to check
    ''' which column was hit.
    ''' </summary>
    Friend WithEvents lst_Match As System.Windows.Forms.DataGridView
    Friend WithEvents PanelExMain As System.Windows.Forms.Panel
    Friend WithEvents lbl_Day6 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day1 As System.Windows.Forms.Label
    ''' <summary>
    ''' but_Play is a DotNetBar PanelEx, not a Button, so any click logic hangs off panel events.
    ''' </summary>
    Friend WithEvents but_Play As DevComponents.DotNetBar.PanelEx
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Draw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Player1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents vs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Player2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Score As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Statistics As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PlayMode As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Fillin As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Being WithEvents, the BackgroundWorker's DoWork and completion events can be wired here by
    ''' Handles clauses, and the work then runs off the UI thread.
    ''' </summary>
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents lbl_TournamentName As System.Windows.Forms.Label
    Friend WithEvents Pic_Country As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Host As System.Windows.Forms.Label
    Friend WithEvents lbl_Level As System.Windows.Forms.Label
    Friend WithEvents lbl_Date As System.Windows.Forms.Label
    Friend WithEvents lst_Seeds As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lst_Winner As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Form-level state shared by the methods of this partial class; none of it is set in this
    ''' part.
    ''' </summary>
    Private lTournamentID As Integer
    ''' <summary>
    ''' One V_Tournaments instance is created with the form and lasts for the form's lifetime.
    ''' </summary>
    Private Tournament As New V_Tournaments
    Private frm As frmInProgress
    Private RoundName As String = ""
    Private sc1 As Integer
    Private sc2 As Integer
    ''' <summary>
    ''' In VB an upper bound of 10 gives eleven elements, 0 to 10, for a, b, c and d, while pts(7)
    ''' has eight.
    ''' </summary>
    Private a(10) As Integer
    Private b(10) As Integer
    Private c(10) As Integer
    Private d(10) As Integer
    Private pts(7) As Integer
    ''' <summary>
    ''' Keeping a single Random for the form stops repeated new instances from being seeded close
    ''' together and giving the same sequences.
    ''' </summary>
    Private ran As New Random

    Private WinMDID, WinMSID, WinWDID, WinWSID, WinXDID As Integer
    Private Playing As Boolean
    Private CompletedDate As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not when the finalizer
        ' runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
