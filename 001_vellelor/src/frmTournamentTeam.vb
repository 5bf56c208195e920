' Declares the controls and private state of a Windows Forms form, with no methods of its own.
' Because the class is partial, these members merge with its other partial declarations. Every
' control field is Friend WithEvents, so any Handles clause on it follows the field when it is
' reassigned. Most controls come in groups that share a numeric suffix and an a/b variant.
' Alongside them sit a winners tab, a winners grid and a background worker, and the closing Dim
' fields hold tournament, score and team-pick state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_22a As System.Windows.Forms.Label
    ''' <summary>
    ''' Each numbered group holds two picture boxes, two score labels and two plain labels, one of
    ''' each for its a side and its b side, so a change to one side usually needs the matching
    ''' change to the other.
    ''' </summary>
    Friend WithEvents flag_20b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_20a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Score labels are separate from the name labels, so a score can be updated without touching
    ''' the text beside it.
    ''' </summary>
    Friend WithEvents lbl_Score20b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score20a As System.Windows.Forms.Label
    Friend WithEvents lbl_20b As System.Windows.Forms.Label
    Friend WithEvents lbl_20a As System.Windows.Forms.Label
    Friend WithEvents flag_19b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_19a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score19b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score19a As System.Windows.Forms.Label
    Friend WithEvents lbl_19b As System.Windows.Forms.Label
    Friend WithEvents lbl_19a As System.Windows.Forms.Label
    Friend WithEvents flag_18b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_18a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score18b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score18a As System.Windows.Forms.Label
    Friend WithEvents lbl_18b As System.Windows.Forms.Label
    Friend WithEvents lbl_18a As System.Windows.Forms.Label
    Friend WithEvents flag_23b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_23a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score23b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score23a As System.Windows.Forms.Label
    Friend WithEvents lbl_23b As System.Windows.Forms.Label
    Friend WithEvents lbl_23a As System.Windows.Forms.Label
    Friend WithEvents flag_21b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_21a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score21b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score21a As System.Windows.Forms.Label
    Friend WithEvents lbl_21b As System.Windows.Forms.Label
    Friend WithEvents lbl_21a As System.Windows.Forms.Label
    Friend WithEvents flag_17b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_17a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score17b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score17a As System.Windows.Forms.Label
    Friend WithEvents lbl_17b As System.Windows.Forms.Label
    Friend WithEvents lbl_17a As System.Windows.Forms.Label
    Friend WithEvents flag_13b As System.Windows.Forms.PictureBox
    Friend WithEvents flag_13a As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score13b As System.Windows.Forms.Label
    Friend WithEvents lbl_Score13a As System.Windows.Forms.Label
    Friend WithEvents lbl_13b As System.Windows.Forms.Label
    Friend WithEvents lbl_13a As System.Windows.Forms.Label
    Friend WithEvents ln1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents h33 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabControlPanel_Winners As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_Winners As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' Its DoWork handler runs off the UI thread, so any control above must be updated from
    ''' ProgressChanged or RunWorkerCompleted, or through Invoke.
    ''' </summary>
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel_Right As System.Windows.Forms.Panel
    Friend WithEvents Panel_Bottom As System.Windows.Forms.Panel
    Friend WithEvents Pic_Cup As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The image column's cells expect Image values, not file paths or strings.
    ''' </summary>
    Friend WithEvents lst_Winner As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zone As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, and this one starts at 0 until it is
    ''' assigned.
    ''' </summary>
    Dim lTournamentID As Integer

    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Dim Playing As Boolean
    ''' <summary>
    ''' In VB.NET both names take the As Integer type, and both start at 0.
    ''' </summary>
    Dim sc1, sc2 As Integer

    Dim WinnerPoint As Integer
    Dim LoserPoint As Integer

    ''' <summary>
    ''' Stays Nothing until it is assigned, so any use before then must check for Nothing.
    ''' </summary>
    Dim frm As frmInProgress

    ''' <summary>
    ''' All four names are arrays of TeamSD, declared without bounds, so each stays Nothing until a
    ''' ReDim or an assignment gives it elements.
    ''' </summary>
    Dim SingleA(), SingleB(), DoubleA(), DoubleB() As TeamSD
    ''' <summary>
    ''' These pick arrays are separate from the arrays above, so filling one set leaves the other
    ''' unchanged.
    ''' </summary>
    Dim SingleAPick(), SingleBPick(), DoubleAPick(), DoubleBPick() As TeamSD

    ''' <summary>
    ''' All three are Integer and start at 0, which is also a valid first array index.
    ''' </summary>
    Dim TeamASeed, TeamBSeed, TeamIndex As Integer

End Class
