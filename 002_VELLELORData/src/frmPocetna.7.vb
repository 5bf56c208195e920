' Keeps the contact-note date filter's start date, end date and day-count box in step, then reruns
' contact filtering. Toggling the filter seeds the start from the current note's date, or today,
' and sets the end to the start plus the day count. The helpers then recompute the end from the
' day count, or the day count from the end.
Imports System.Data.SqlClient
Imports VELLELOR.BaznePodatkak
Imports Kontrole

Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    Private Sub FilterDatumBiljeskiKontakta_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles navBiljeskeDatumBiljeskeKontaktaFilter.CheckedChanged
        fltDatumBiljButton.Checked = navBiljeskeDatumBiljeskeKontaktaFilter.Checked
        KontaktiPozicijaFiltriranja()

        BKDanaComboBox.SelectedIndex = 0
        If bsBiljeske.Count > 0 Then
            ' The date text is converted implicitly, so an unparsable value throws here.
            BKPocetniDateTimePickerEx.Datum = txtBiljeskaDatum.Text

        Else
            BKPocetniDateTimePickerEx.Datum = Now.Date
        End If
        ' The day text is converted to a number implicitly. For example, a start of 1 March with
        ' "7" gives an end of 8 March.
        BKKrajnjiDateTimePickerEx.Datum = BKPocetniDateTimePickerEx.Datum.AddDays(BKDanaComboBox.Text)

        AddHandler BKKrajnjiDateTimePickerEx.DatumChanged, AddressOf BKKrajnjiDateTimePickerBiljeske_ValueChanged
        AddHandler BKDanaComboBox.Leave, AddressOf Select_DatumaBiljeskiKontakti
        AddHandler BKPocetniDateTimePickerEx.DatumChanged, AddressOf Select_DatumaBiljeskiKontakti
        AddHandler BKDanaComboBox.SelectedIndexChanged, AddressOf Select_DatumaBiljeskiKontakti

        ' Each AddHandler is followed at once by the matching RemoveHandler, so these lines leave
        ' the number of subscriptions unchanged.
        RemoveHandler BKKrajnjiDateTimePickerEx.DatumChanged, AddressOf BKKrajnjiDateTimePickerBiljeske_ValueChanged
        RemoveHandler BKDanaComboBox.Leave, AddressOf Select_DatumaBiljeskiKontakti
        RemoveHandler BKPocetniDateTimePickerEx.DatumChanged, AddressOf Select_DatumaBiljeskiKontakti
        RemoveHandler BKDanaComboBox.SelectedIndexChanged, AddressOf Select_DatumaBiljeskiKontakti

        FiltriranjeKontakti(Me, e)
    End Sub
    Private Sub Select_DatumaBiljeskiKontakti(ByVal sender As Object, ByVal e As System.EventArgs) Handles BKDanaComboBox.Leave
        BKKrajnjiDateTimePickerEx.Datum = BKPocetniDateTimePickerEx.Datum.AddDays(BKDanaComboBox.Text)
    End Sub

    Private Sub BKKrajnjiDateTimePickerBiljeske_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This is the reverse of the end-date calculation: 1 March to 8 March writes "7".
        BKDanaComboBox.Text = DateDiff(DateInterval.Day, BKPocetniDateTimePickerEx.Datum, BKKrajnjiDateTimePickerEx.Datum)
    End Sub
End Class
