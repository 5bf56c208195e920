' Holds the control fields of a Windows Forms form as a partial class, and the DesignerGenerated
' attribute marks it as a class the Visual Studio designer maintains. The controls are grouped by
' number from 119 to 127. The numbered groups have Label and PictureBox pairs with a and b
' suffixes, plus labels starting with sc and ln. Labels h60 to h63 are declared between groups of
' two numbers. Two private fields keep a string and an integer alongside the controls.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every control is declared WithEvents, so Handles clauses can bind to it; assigning a new
    ''' control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents sc119 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name119b As System.Windows.Forms.Label
    Friend WithEvents flag_119b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name119a As System.Windows.Forms.Label
    Friend WithEvents flag_119a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each h label is declared after the two ln labels that follow it, so the numbering moves on
    ''' by one h label for every two ln numbers.
    ''' </summary>
    Friend WithEvents h60 As System.Windows.Forms.Label
    Friend WithEvents ln120 As System.Windows.Forms.Label
    Friend WithEvents ln119 As System.Windows.Forms.Label
    Friend WithEvents sc122 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name122b As System.Windows.Forms.Label
    Friend WithEvents flag_122b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name122a As System.Windows.Forms.Label
    Friend WithEvents flag_122a As System.Windows.Forms.PictureBox
    Friend WithEvents sc121 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name121b As System.Windows.Forms.Label
    Friend WithEvents flag_121b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name121a As System.Windows.Forms.Label
    Friend WithEvents flag_121a As System.Windows.Forms.PictureBox
    Friend WithEvents h61 As System.Windows.Forms.Label
    Friend WithEvents ln122 As System.Windows.Forms.Label
    Friend WithEvents ln121 As System.Windows.Forms.Label
    Friend WithEvents sc124 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name124b As System.Windows.Forms.Label
    Friend WithEvents flag_124b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name124a As System.Windows.Forms.Label
    Friend WithEvents flag_124a As System.Windows.Forms.PictureBox
    Friend WithEvents sc123 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name123b As System.Windows.Forms.Label
    Friend WithEvents flag_123b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name123a As System.Windows.Forms.Label
    Friend WithEvents flag_123a As System.Windows.Forms.PictureBox
    Friend WithEvents h62 As System.Windows.Forms.Label
    Friend WithEvents ln124 As System.Windows.Forms.Label
    Friend WithEvents ln123 As System.Windows.Forms.Label
    Friend WithEvents sc126 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name126b As System.Windows.Forms.Label
    Friend WithEvents flag_126b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name126a As System.Windows.Forms.Label
    Friend WithEvents flag_126a As System.Windows.Forms.PictureBox
    Friend WithEvents sc125 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name125b As System.Windows.Forms.Label
    Friend WithEvents flag_125b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name125a As System.Windows.Forms.Label
    Friend WithEvents flag_125a As System.Windows.Forms.PictureBox
    Friend WithEvents h63 As System.Windows.Forms.Label
    Friend WithEvents ln126 As System.Windows.Forms.Label
    Friend WithEvents ln125 As System.Windows.Forms.Label
    Friend WithEvents sc127 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name127b As System.Windows.Forms.Label
    Friend WithEvents flag_127b As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Name127a As System.Windows.Forms.Label
    Friend WithEvents flag_127a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Number 127 is declared alone, without a second number or an h label after it.
    ''' </summary>
    Friend WithEvents ln127 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as Nothing, so code that reads it before it is assigned must allow for a null string.
    ''' </summary>
    Private levent As String
    ''' <summary>
    ''' Starts at 0 until it is assigned.
    ''' </summary>
    Private lTournamentID As Integer

End Class
