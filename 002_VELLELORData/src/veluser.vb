Imports CrystalDecisions.CrystalReports.Engine

Public Class veluser

    Private rprt As ReportDocument

    ''' <summary>
    ''' On load, styles the form, fetches a report from Dokumenti.SoftReportUserRAda, sets its
    ''' parameter 1 to the company name and sends page 1 straight to the printer.
    ''' </summary>
    Private Sub veluser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call oFont.Oboji(Me)


        Dim reportPath As New Dokumenti()
        Dim rptDocument As ReportDocument
        Dim crPara As New CrystalDecisions.Shared.ParameterFields
        Dim crParameter As New CrystalDecisions.Shared.ParameterField


        rptDocument = reportPath.SoftReportUserRAda()

        Dim params As Controls.clsForm_Params = New Controls.clsForm_Params
        Dim ul As String = ""
        params.ParamId = "A2"
        params.SkipUsers = False
        params.AppendFields(ul & Date.Now.ToShortDateString & "//" & Date.Now.ToLongTimeString)
        params.AppendFields(ul & oUser.KorisnickoIme)

        rprt = rptDocument
        ' The sixth character of RegNo picks a prefix for the company name; any letter other than
        ' P, B or K adds no parameter, and a RegNo shorter than six characters throws.
        Select Case clsConfig.RegNo.Substring(5, 1)
            Case "P"
                Call params.AddParam(crParameter, crPara, rprt, 1, clsConfig.NazivFirme)
            Case "B"
                Call params.AddParam(crParameter, crPara, rprt, 1, "fo " & clsConfig.NazivFirme)
            Case "K"
                Call params.AddParam(crParameter, crPara, rprt, 1, "ss " & clsConfig.NazivFirme)
        End Select

        rprt = rptDocument


        ' One copy, uncollated, from page 1 to page 1 on the report's printer.
        rprt.PrintToPrinter(1, False, 1, 1)


    End Sub
End Class
