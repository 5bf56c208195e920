' A loader window that fades in while it is shown and fades out before it closes. Its labels are
' filled on load from shared text fields, so callers set those fields first. While the window
' fades in, a hidden Reports window is opened over a new dataset. A close by the user is held back
' until the fade-out has finished.
Imports System.ComponentModel
Imports System.Data.SqlClient


Public NotInheritable Class frmLoader


    ''' <summary>
    ''' Label2Text is shown in Label3 and Label3text in Label4.
    ''' </summary>
    Public Shared Label1Text As String
    Public Shared Label2Text As String
    Public Shared Label3text As String

    ''' <summary>
    ''' While this is False, a close by the user is cancelled and turned into a fade-out.
    ''' </summary>
    Public _moze As Boolean = False

    Private Shared m_instance As frmLoader

    ''' <summary>
    ''' Creates the form on first use; later calls bring the existing form to the front instead.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As frmLoader
        Get
            If m_instance Is Nothing Then
                m_instance = New frmLoader
            Else
                m_instance.Activate()
            End If
            Return m_instance
        End Get
    End Property

    Public Property moze() As Boolean
        Get
            Return _moze
        End Get
        Set(ByVal value As Boolean)
            _moze = value
        End Set
    End Property

    ''' <summary>
    ''' Clears the instance so the next call to Instance builds a new form.
    ''' </summary>
    Private Sub frmLoader_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_instance = Nothing
    End Sub

    Public Sub New()
        InitializeComponent()

    End Sub

    Private Sub frmLoader_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closes not started by the user pass straight through.
        If _moze OrElse e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Timer2.Enabled = False
        Label2.Text = My.Resources.Jezik.LoadingFinished
        ProgressBar1.Dispose()
        Timer1.Enabled = True

    End Sub

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label2.Text = My.Resources.Jezik.Loading
        Label1.Text = Label1Text
        Label3.Text = Label2Text
        Label4.Text = Label3text
        BorderGroup1.Text = My.Resources.Jezik.glavnaRegistred

    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Opacity = Me.Opacity + 0.01
        ' Fading in by 0.01 per tick reaches full opacity after about 100 ticks.
        If Me.Opacity = 1 Then
            Timer2.Enabled = False

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Me.Opacity = Me.Opacity - 0.01
        If Me.Opacity < 0.01 Then

            Timer1.Enabled = False
            ' Setting this lets the Close call below pass the FormClosing guard.
            _moze = True

            Me.Close()

        End If
    End Sub

    Private Sub frmLoader_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer2.Enabled = True
        Dim db As New VELLELOR.Data.VELLELOR_DatabaseDataSet

        Dim r As New Reports(db, -1, 1, "", "")
        r.Visible = False
        r.Show()

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub
End Class
