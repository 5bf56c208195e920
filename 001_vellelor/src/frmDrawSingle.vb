' The DesignerGenerated attribute marks this class as maintained by the Windows Forms designer, so
' hand edits to these declarations can be overwritten when the form is reopened in the designer.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDrawSingle
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Holds non-control components so they can be disposed along with the form; it stays Nothing
	''' until something assigns it.
	''' </summary>
	Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to each label's events through Handles clauses, and Friend
    ''' makes every label reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents sc124 As System.Windows.Forms.Label
    Friend WithEvents sc123 As System.Windows.Forms.Label
    Friend WithEvents sc72 As System.Windows.Forms.Label
    Friend WithEvents sc71 As System.Windows.Forms.Label
    Friend WithEvents sc70 As System.Windows.Forms.Label
    Friend WithEvents sc69 As System.Windows.Forms.Label
    Friend WithEvents sc68 As System.Windows.Forms.Label
    Friend WithEvents sc67 As System.Windows.Forms.Label
    Friend WithEvents sc66 As System.Windows.Forms.Label
    Friend WithEvents sc65 As System.Windows.Forms.Label
    Friend WithEvents sc104 As System.Windows.Forms.Label
    Friend WithEvents sc103 As System.Windows.Forms.Label
    Friend WithEvents sc102 As System.Windows.Forms.Label
    Friend WithEvents sc101 As System.Windows.Forms.Label
    Friend WithEvents sc100 As System.Windows.Forms.Label
    Friend WithEvents sc99 As System.Windows.Forms.Label
    Friend WithEvents sc98 As System.Windows.Forms.Label
    Friend WithEvents sc97 As System.Windows.Forms.Label
    Friend WithEvents sc116 As System.Windows.Forms.Label
    Friend WithEvents sc75 As System.Windows.Forms.Label
    Friend WithEvents sc74 As System.Windows.Forms.Label
    Friend WithEvents sc73 As System.Windows.Forms.Label
    Friend WithEvents sc80 As System.Windows.Forms.Label
    Friend WithEvents sc79 As System.Windows.Forms.Label
    Friend WithEvents sc78 As System.Windows.Forms.Label
    Friend WithEvents sc77 As System.Windows.Forms.Label
    Friend WithEvents sc76 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this Private; it starts as Nothing.
    ''' </summary>
    Dim levent As String
    ''' <summary>
    ''' Private as well; it reads 0 until assigned.
    ''' </summary>
    Dim lTournamentID As Integer

End Class
