Imports vellelor.bcmwee
Imports System.Data.OleDb
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    Private Tournament As New V_Tournaments
    Private RoundName As String = ""
    Private ran As New Random
    ''' <summary>
    ''' VB bounds are inclusive: 11 entries, indices 0 to 10.
    ''' </summary>
    Dim a(10) As Integer
    Dim b(10) As Integer
    Private CountryIDWin(4) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even when components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
