' Localizes the contact list report by replacing its fixed label texts with strings from the Jezik
' resources each time the report loads. Load runs the base load and then PromjeniNazive, which
' finds text objects by name in Section1 and in the bilj and osobe subreports. It also rebuilds
' one subreport formula so that a boolean field shows localized words.
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class PopisKontakataReport

    Public Overrides Sub Load()
        ' Relabeling runs after the base load so that the localized texts are applied to the
        ' loaded report.
        MyBase.Load()
        PromjeniNazive(Me)
    End Sub
    Public Shared Sub PromjeniNazive(ByVal mojreport As PopisKontakataReport)
        Dim txt As TextObject
        ' Every object name used below must exist in the report and be a text object, since each
        ' lookup result is assigned to a TextObject.
        txt = mojreport.Section1.ReportObjects("ReportName")
        txt.Text = My.Resources.Jezik.PopisKontakata

        txt = mojreport.Section1.ReportObjects("Text26")
        ' Labels shown before a value get a colon appended to the resource text.
        txt.Text = My.Resources.Jezik.PrimjenjeniFilteri & ":"
        txt = mojreport.Section1.ReportObjects("Text4")
        txt.Text = My.Resources.Jezik.IDKontakta
        txt = mojreport.Section1.ReportObjects("Text2")
        txt.Text = My.Resources.Jezik.NazivProjekta
        txt = mojreport.Section1.ReportObjects("Text1")
        txt.Text = My.Resources.Jezik.Kategorija
        txt = mojreport.Section1.ReportObjects("Text15")
        txt.Text = My.Resources.Jezik.Program

        txt = mojreport.Section1.ReportObjects("Text18")
        txt.Text = My.Resources.Jezik.PratiDjelatnik


        txt = mojreport.Section1.ReportObjects("Text16")
        txt.Text = My.Resources.Jezik.ZadnjiKontakt
        txt = mojreport.Section1.ReportObjects("Text17")
        txt.Text = My.Resources.Jezik.SlijedeciKontakt
        txt = mojreport.Section1.ReportObjects("Text14")
        txt.Text = My.Resources.Jezik.DanaDo

        txt = mojreport.Section1.ReportObjects("Text3")
        txt.Text = My.Resources.Jezik.Napomena

        txt = mojreport.Section1.ReportObjects("Text19")
        txt.Text = My.Resources.Jezik.Partner & ":"

        ' ''bilj
        txt = mojreport.Subreports("bilj").ReportDefinition.ReportObjects("Text6")
        txt.Text = My.Resources.Jezik.Datum
        txt = mojreport.Subreports("bilj").ReportDefinition.ReportObjects("Text5")
        txt.Text = My.Resources.Jezik.BiljeskeKontakti
        ' ''bilj

        ' ''osobe
        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text14")
        ' Object names inside a subreport are looked up in that subreport's own ReportDefinition,
        ' so Text14 here is a different object from Text14 in Section1.
        txt.Text = My.Resources.Jezik.Napomena
        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text8")
        txt.Text = My.Resources.Jezik.email

        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text24")
        txt.Text = My.Resources.Jezik.KontaktOsoba2

        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text25")
        txt.Text = My.Resources.Jezik.Telefon
        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text26")
        txt.Text = My.Resources.Jezik.Mobitel
        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text27")
        txt.Text = My.Resources.Jezik.Fax
        txt = mojreport.Subreports("osobe").ReportDefinition.ReportObjects("Text28")
        txt.Text = My.Resources.Jezik.Aktivna

        ' The formula is replaced with Crystal syntax. WhileReadingRecords evaluates it for each
        ' record, and Chr(34) wraps each resource string in quotes. As a result, iif shows
        ' TrueString when Aktivna is true and FalseString otherwise.
        Dim fld1 As FormulaFieldDefinition = mojreport.Subreports("osobe").DataDefinition.FormulaFields("UnboundString1")
        fld1.Text = "WhileReadingRecords;" & vbLf & _
                        "iif({vievOsobeKontaktiKontakti.Aktivna}," & Chr(34) & My.Resources.Jezik.TrueString & Chr(34) & ", " & Chr(34) & My.Resources.Jezik.FalseString & Chr(34) & ")"
        ' ''osobe
    End Sub
End Class
