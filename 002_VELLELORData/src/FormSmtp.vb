Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine

Public Class FormSmtp


    Private Sub btnCencel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCencel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The load handler creates a blData and calls LoadData on the UI thread, so the form appears
    ''' only after LoadData returns.
    ''' </summary>
    Private Sub FormSmtp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim epName, epAddrLn1, epAddrLn2, epCity, epCntry, epPhone As String
        Dim opName, vpName, upName As String
        Dim pnName, nx As Integer


        Dim coData As blData
        coData = New blData

        coData.LoadData()

    End Sub


End Class
