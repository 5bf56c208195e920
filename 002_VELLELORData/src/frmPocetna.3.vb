' Puts translated text on the main form's menus, tabs, group boxes, navigator buttons, filter
' controls and status bar by reading each string from the Jezik resource class. Tooltips are set
' either through the pickers' own ToolTip property or through the shared ToolTip component. The
' form-level flags Izvjestaji, Izmjene, Brisanje, Dodavanje and Server decide which tooltip, and
' for the first four which icon, the status strip shows. The same flags, together with each edit
' button's Enabled state, pick the navigator tooltips. After the filter labels receive their text,
' the controls beside them are repositioned from the labels' Left and Width. All values are read
' when the method runs, so the result reflects the flags, button states and resource culture in
' effect at that moment.
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Win32

Partial Public Class frmPocetna
    Inherits Form

#Region "TRANSLATION"

    ''' <summary>
    ''' The method makes one straight pass. Calling it again does no harm, because every assignment
    ''' overwrites the previous text, tooltip or position rather than adding to it. Each computed
    ''' position is derived from a neighbouring control and never from the control's own earlier
    ''' position.
    ''' </summary>
    Private Sub KojiJezik()
#Region "Dodatni TooTips i Lables"
        ' Clears any message left on the status strip, so a language refresh starts with an empty
        ' message area.
        PorukaStripLabel.Text = ""
#Region "IZGUM"
        ' Each of the four permission flags chooses a matching pair: a tooltip saying the right is
        ' on or off, and an icon. The "_restr" image variants mark a withheld right. For example,
        ' with Izvjestaji False the report label gets ToolTipDozvolaIzvjestajOFF and
        ' documents_restr.
        If Izvjestaji = True Then
            IzvjestajLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaIzvjestajON
            IzvjestajLabel.Image = My.Resources.Resources.documents_16
        Else
            IzvjestajLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaIzvjestajOFF
            IzvjestajLabel.Image = My.Resources.Resources.documents_restr
        End If
        If Izmjene = True Then
            EditStripLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaIzmjeneON
            EditStripLabel.Image = My.Resources.Resources.edit2_16
        Else
            EditStripLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF
            EditStripLabel.Image = My.Resources.Resources.edit_restr
        End If
        If Brisanje = True Then
            DeleteStripLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaBrisanjeON
            DeleteStripLabel.Image = My.Resources.Resources.Delete
        Else
            DeleteStripLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaBrisanjeOFF
            DeleteStripLabel.Image = My.Resources.Resources.Delete_restr
        End If
        If Dodavanje = True Then
            AddStripLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaDodavanjeON
            AddStripLabel.Image = My.Resources.Resources.add3
        Else
            AddStripLabel.ToolTipText = My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF
            AddStripLabel.Image = My.Resources.Resources.add_restr
        End If
        ' Only the tooltip depends on Server here; the server label's image is left unchanged.
        If Server = True Then
            ServerLabel.ToolTipText = My.Resources.Jezik.ToolTipServerON
        Else
            ServerLabel.ToolTipText = My.Resources.Jezik.ToolTipServerOFF
        End If
#End Region

#End Region

#Region "GORNJI MENIJI"

        ' The menu captions below are one-to-one assignments, but some resource strings serve
        ' several controls. For example, Pomoc captions both the help menu and its first item.
        DatotekaMenuItem.Text = My.Resources.Jezik.Datoteka
        KrajMenuItem.Text = My.Resources.Jezik.Kraj
        OdjavaMenuItem.Text = My.Resources.Jezik.Odjava
        AdministracijaMenuItem.Text = My.Resources.Jezik.Administracija
        AdministracijaKorisnikaMenuItem.Text = My.Resources.Jezik.AdministracijaKorisnika
        KonekcijaNaServerMenuItem.Text = My.Resources.Jezik.KonekcijaNaServer
        OsnovniPodaciOTvrtciMenuItem.Text = My.Resources.Jezik.OsnovniPodaciOTvrtci
        KorisnickaPostavkeMenuItem.Text = My.Resources.Jezik.KorisnickePostavke
        PodesavanjaMenuItem.Text = My.Resources.Jezik.Podesavanje
        ClientKodToolStripMenuItem.Text = My.Resources.Jezik.ClientBrisanje
        MaticniPodaciMenuItem.Text = My.Resources.Jezik.MaticniPodaci
        InternoOsobljeMenuItem.Text = My.Resources.Jezik.AdresarDjelatnika
        DjelatnostiMenuItem.Text = My.Resources.Jezik.Djelatnost
        DrzavePartneraMenuItem.Text = My.Resources.Jezik.DrzavePartnera
        KategorijeMenuItem.Text = My.Resources.Jezik.KategorijeKontakata
        ProgramiiMenuItem.Text = My.Resources.Jezik.Programi
        IzvjestajiMenuItem.Text = My.Resources.Jezik.Izvjestaji
        PomocMenuItem.Text = My.Resources.Jezik.Pomoc
        Pomoc1MenuItem.Text = My.Resources.Jezik.Pomoc
        OProgramuMenuItem.Text = My.Resources.Jezik.Oprogramu
        ' DrugaVerzija decides whether this menu item reads BuyProgram or License. Only the
        ' caption changes; the item itself is the same in both cases.
        If DrugaVerzija = True Then
            BuyProgramToolStripMenuItem.Text = My.Resources.Jezik.BuyProgram
        Else
            BuyProgramToolStripMenuItem.Text = My.Resources.Jezik.License
        End If
        IalredyToolStripMenuItem.Text = My.Resources.Jezik.IAlready
        KontaktiZaPeriodMenuItem.Text = My.Resources.Jezik.KontaktiZaPeriod
        AdresarPartneraMenuItem.Text = My.Resources.Jezik.AdresarPartnera
        PopisKontakataToolStripMenuItem.Text = My.Resources.Jezik.PopisKontakata
        NeobavljeniKontaktiToolStripMenuItem.Text = My.Resources.Jezik.NeobavljeniKontakti
#End Region

#Region "NAVIGATOR TEXT"
        EditMenu.Text = My.Resources.Jezik.ToolTipEdit
        NoviMenu.Text = My.Resources.Jezik.ToolTipDodaj
        OpenEmailMenu.Text = My.Resources.Jezik.OtvoriEmail
        OpenMenu.Text = My.Resources.Jezik.OtvoriBrowser

#End Region

#Region "GLAVNI TABOVI"
        ' Tab captions and tab tooltips can come from different strings. The partner tab shows
        ' AdresarPartnera as its caption and Partneri as its tooltip, while the contacts tab uses
        ' Kontakti for both.
        PartneriTabPage.Text = My.Resources.Jezik.AdresarPartnera
        SlijedeKontaktiTabPage.Text = My.Resources.Jezik.Kontakti
        tbpKontakti.Text = My.Resources.Jezik.KontaktiDetaljno
        tbpSlijedeKontakti.Text = My.Resources.Jezik.PregledKontakata
        SlijedeKontaktiTabPage.ToolTipText = My.Resources.Jezik.Kontakti
        PartneriTabPage.ToolTipText = My.Resources.Jezik.Partneri
#End Region

#Region "TAB KONTAKTI"

        ' The caption is built by joining two translated words with a slash. With resource strings
        ' A and B it reads "A/B".
        gbxKupDob.Text = My.Resources.Jezik.Kupac + "/" + My.Resources.Jezik.Dobavljac
        gbxNazivProjekta.Text = My.Resources.Jezik.NazivProjekta
        gbxKategorija.Text = My.Resources.Jezik.Kategorija
        gbxProgram.Text = My.Resources.Jezik.Program
        gbxPartner.Text = My.Resources.Jezik.Partner
        gbxPratiDjelatnik.Text = My.Resources.Jezik.PratiDjelatnik
        gbxDSK.Text = My.Resources.Jezik.DatumSljedeceg
        gbxDZK.Text = My.Resources.Jezik.DatumZadnjeg
        gbxDanado.Text = My.Resources.Jezik.DanaDo

#Region "TOOLTIPS"
        ' These text boxes get their hints through the shared ToolTip component, which keeps one
        ' hint per control. A later SetToolTip on the same control replaces the earlier hint.
        ToolTip.SetToolTip(txtDanaDo, My.Resources.Jezik.ToolTipDanaDo)
        ToolTip.SetToolTip(txtIDkontakta, My.Resources.Jezik.IDpodatka)
        ToolTip.SetToolTip(txtNazivProjekta, My.Resources.Jezik.viewToolTipNazivProjekta)
        ToolTip.SetToolTip(txtKategorija, My.Resources.Jezik.viewToolTipKategorija)
        ToolTip.SetToolTip(txtProgram, My.Resources.Jezik.viewToolTipProgram)
        ToolTip.SetToolTip(txtPartner, My.Resources.Jezik.viewToolTipNazivTvrtke)
        ToolTip.SetToolTip(txtPartnerUlica, My.Resources.Jezik.viewToolTipUlica)
        ToolTip.SetToolTip(txtPartnerPostBroj, My.Resources.Jezik.viewToolTipPostanskiBroj)
        ToolTip.SetToolTip(txtPartnerGrad, My.Resources.Jezik.viewToolTipGrad)
        ToolTip.SetToolTip(txtPartnerDrzava, My.Resources.Jezik.viewToolTipDrzava)
        ToolTip.SetToolTip(txtDSK, My.Resources.Jezik.viewtooltipDSK)
        ToolTip.SetToolTip(txtDZK, My.Resources.Jezik.viewToolTipDZK)
        ToolTip.SetToolTip(txtPratiDjelatnik, My.Resources.Jezik.ToolTipPratiDjelatnik)
#End Region

#Region "NAVIGATOR KONTAKTI"
        ' IIf is an ordinary function, so both resource strings are looked up before the choice is
        ' made. The result comes back as Object and is converted to String on assignment.
        ' Dodavanje alone decides which text the add button shows.
        navKontaktiDodaj.ToolTipText = IIf(Dodavanje = True, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        ' The nested IIf gives the plain edit hint whenever the button is enabled; otherwise it
        ' falls back to the Izmjene flag. Enabled False with Izmjene True gives ToolTipEdit, and
        ' Enabled False with Izmjene False gives ToolTipDozvolaIzmjeneOFF. Because Enabled is read
        ' now, the hint does not follow later changes to the button until this method runs again.
        navKontaktiEdit.ToolTipText = IIf(navKontaktiEdit.Enabled = True, My.Resources.Jezik.ToolTipEdit, IIf(Izmjene = True, My.Resources.Jezik.ToolTipEdit, My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF))
        navKontakti_btnMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navKontakti_btnMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navKontakti_btnMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navKontakti_btnMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navKontakti_txtTrazilica.ToolTipText = My.Resources.Jezik.ToolTipTrazilica
        navKontakti_btnSearch.ToolTipText = My.Resources.Jezik.ToolTipTrazi
        navKontakti_txtPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navKontakti_lblCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        IToolStripMenuItem.Text = My.Resources.Jezik.ID
        ProjToolStripMenuItem.Text = My.Resources.Jezik.NazivProjekta
        navKontakti_btnDatumKontakta.ToolTipText = My.Resources.Jezik.ToolTipDatumKontakta
        navKontakti_Reports.ToolTipText = My.Resources.Jezik.Izvjestaji
        navKontaktiSort.ToolTipText = My.Resources.Jezik.ToolTipSortKontakti
        ' Like the customer/supplier group caption, this menu text joins two translated words with
        ' a slash, and its tooltip comes from a separate resource.
        navKontaktiMaticni.Text = My.Resources.Jezik.Kategorija + "/" + My.Resources.Jezik.Programi
        navKontaktiMaticni.ToolTipText = My.Resources.Jezik.ToolTipUrediKatProg
        navKontaktiReportKontaktizaPeriod.Text = My.Resources.Jezik.KontaktiZaPeriod
        navKontaktiReportPopisKontakata.Text = My.Resources.Jezik.PopisKontakata
        navKontaktiRReportNeobavljeniKontakti.Text = My.Resources.Jezik.NeobavljeniKontakti
        navKontaktiProgram.Text = My.Resources.Jezik.Programi
        navKontaktiKategorije.Text = My.Resources.Jezik.KategorijeKontakata
#End Region

#End Region

#Region "TAB KONTAKT OSOBE"

        ' These captions are tied to the BorderGroup numbers, so the pairing of number and
        ' resource string must match the field each group box frames on the contact-person tab.
        BorderGroup10.Text = My.Resources.Jezik.Telefon
        BorderGroup11.Text = My.Resources.Jezik.Fax
        BorderGroup12.Text = My.Resources.Jezik.Mobitel
        BorderGroup13.Text = My.Resources.Jezik.email
        BorderGroup14.Text = My.Resources.Jezik.Napomena
        ' BorderGroup9 uses KontaktOsoba2, the same string that BorderGroup1 receives on the
        ' partner contact-person panel.
        BorderGroup9.Text = My.Resources.Jezik.KontaktOsoba2

#Region "TOOLTIPS"

        ToolTip.SetToolTip(lbxOsobeKontakti, My.Resources.Jezik.ToolTipOsobeLista)
        ToolTip.SetToolTip(txtOsobaKontakt, My.Resources.Jezik.viewKontaktOsobaTitPol)
        ToolTip.SetToolTip(txtOsobaTel, My.Resources.Jezik.viewToolTipTelefon)
        ToolTip.SetToolTip(txtOsobaFax, My.Resources.Jezik.viewToolTipFax)
        ToolTip.SetToolTip(txtOsobaMob, My.Resources.Jezik.viewToolTipMobitel)
        ToolTip.SetToolTip(txtOsobaEmail, My.Resources.Jezik.viewToolTipEmailKonOsoba)
        ToolTip.SetToolTip(txtOKNapomena, My.Resources.Jezik.viewToolTipNapomenaKonOsoba)

        ' The contact-person navigator follows the same pattern as the contacts navigator.
        ' Dodavanje decides the add hint, and the enabled state and then Izmjene decide the edit
        ' hint.
        navOsobeKontakti_lblOsobeKontakti.Text = My.Resources.Jezik.KontaktOsoba
        navOsobeKontakti_btnAddNew.ToolTipText = IIf(Dodavanje = True, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        navOsobeKontaktiEdit.ToolTipText = IIf(navOsobeKontaktiEdit.Enabled = True, My.Resources.Jezik.ToolTipEdit, IIf(Izmjene = True, My.Resources.Jezik.ToolTipEdit, My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF))
        navOsobeKontakti_btnMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navOsobeKontakti_btnMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navOsobeKontakti_btnMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navOsobeKontakti_btnMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navOsobeKontakti_txtPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navOsobeKontakti_lblCount.ToolTipText = My.Resources.Jezik.ToolTipCount

#End Region

#End Region

#Region "TAB BILJESKA KONTAKTA"

        BorderGroup17.Text = My.Resources.Jezik.Datum
        BorderGroup16.Text = My.Resources.Jezik.BiljeskeKontakti
#Region "TOOLTIPS"
        ToolTip.SetToolTip(lbxBiljeske, My.Resources.Jezik.ToolTipListaBiljeski)
        ' These two date pickers expose their own ToolTip property, so their hints are assigned
        ' directly rather than through the shared ToolTip component.
        PocetniDateTimePickerEx.ToolTip = My.Resources.Jezik.PocetniToolTip
        KrajnjiDateTimePickerEx.ToolTip = My.Resources.Jezik.KrajnjiToolTip
        ToolTip.SetToolTip(DanaKComboBox, My.Resources.Jezik.DanaToolTip)
        ToolTip.SetToolTip(txtBiljeskaDatum, My.Resources.Jezik.viewToolTipDatum)
        ToolTip.SetToolTip(txtBiljeskaKontakta, My.Resources.Jezik.viewToolTipBiljeska)
        navBiljeske_lblBiljeske.Text = My.Resources.Jezik.BiljeskeKontakti
        navBiljeske_btnAddNew.ToolTipText = IIf(Dodavanje = True, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        ' Unlike the other edit buttons, the notes edit button gets ToolTipEdit without any check
        ' of its Enabled state or of Izmjene. It therefore never shows the restricted-edit text.
        navBiljeskeEdit.ToolTipText = My.Resources.Jezik.ToolTipEdit
        navBiljeske_btnMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navBiljeske_btnMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navBiljeske_btnMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navBiljeske_btnMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navBiljeske_txtPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navBiljeske_lblCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        navBiljeske_cbxFilter.ToolTipText = My.Resources.Jezik.ToolTipFilterBiljeski
        navBiljeskeDatumBiljeskeKontaktaFilter.Text = My.Resources.Jezik.DatumBiljeskeKontakta
#End Region
#End Region

#Region "TAB PARTNER"

        gbxNazivFirme.Text = My.Resources.Jezik.NazivFirme
        gbxVlasnikObrta.Text = My.Resources.Jezik.VlasnikObrta
        gbxNapomenaPartnera.Text = My.Resources.Jezik.Napomena
        gbxPorezniBroj.Text = My.Resources.Jezik.PorezniBroj
        gbxTelPartnera.Text = My.Resources.Jezik.Telefon
        gbxFaxPartnera.Text = My.Resources.Jezik.Fax
        gbxWeb.Text = My.Resources.Jezik.Web
        gbxEmailPartnera.Text = My.Resources.Jezik.email
        gbxAdresa.Text = My.Resources.Jezik.Adresa
        gbxDjelatnost.Text = My.Resources.Jezik.Djelatnost

        ' The partner edit hint uses the same choice as the other edit buttons: an enabled button
        ' always shows ToolTipEdit, and a disabled one shows either ToolTipEdit or the restricted
        ' text depending on Izmjene.
        navPartnerEdit.ToolTipText = IIf(navPartnerEdit.Enabled = True, My.Resources.Jezik.ToolTipEdit, IIf(Izmjene = True, My.Resources.Jezik.ToolTipEdit, My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF))
        navPartner_btnMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navPartner_btnMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navPartner_btnMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navPartner_btnMovePrevius.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        ' The partner add hint depends on Dodavanje only, and the button's Enabled state is not
        ' consulted.
        navPartnerAddNew.ToolTipText = IIf(Dodavanje = True, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        navPartner_txtPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navPartner_btnSearch.ToolTipText = My.Resources.Jezik.ToolTipTrazi
        navPartner_txtTrazilica.ToolTipText = My.Resources.Jezik.ToolTipPartnerTrazilica
        navPartner_lblCount.ToolTipText = My.Resources.Jezik.ToolTipCount

        navPartnerLabel.Text = My.Resources.Jezik.Partneri
        navPartner_cbxReport.ToolTipText = My.Resources.Jezik.Izvjestaji
        navPartnerSort.ToolTipText = My.Resources.Jezik.ToolTipSortPartner

        AdresarPartneraToolStripMenuItem.Text = My.Resources.Jezik.AdresarPartnera
        ImenikKontaktOsobaToolStripMenuItem.Text = My.Resources.Jezik.ImenikKontaktOsoba

        ImenikKontaktosobaMenuItem1.Text = My.Resources.Jezik.ImenikKontaktOsoba
        ' The company-name and surname search items each have a pair of match-mode items. Both
        ' pairs reuse the shared PocinjeSa and Sadrzi strings, so the two groups read identically.
        navPartner_SearchPrezime.Text = My.Resources.Jezik.KontaktOsobePrezime
        navPartner_SearchTvrtka.Text = My.Resources.Jezik.NazivFirme

        navPartner_TvrtkaStartsWith.Text = My.Resources.Jezik.PocinjeSa
        navPartner_TvrtkaKonteins.Text = My.Resources.Jezik.Sadrzi
        navPartner_PrezimeStartswith.Text = My.Resources.Jezik.PocinjeSa
        navPartner_PrezimeKonteins.Text = My.Resources.Jezik.Sadrzi
#End Region

#Region "KONTKT OSOBE PARTNERA"

        BorderGroup6.Text = My.Resources.Jezik.Napomena
        BorderGroup3.Text = My.Resources.Jezik.Mobitel
        BorderGroup2.Text = My.Resources.Jezik.Telefon
        BorderGroup4.Text = My.Resources.Jezik.Fax
        BorderGroup5.Text = My.Resources.Jezik.email

        ' TextBox9 gets the same person-name hint as the contact tab's person field, so both
        ' contact-person panels describe that field the same way.
        ToolTip.SetToolTip(TextBox9, My.Resources.Jezik.viewKontaktOsobaTitPol)
        ToolTip.SetToolTip(txtPKTelBr, My.Resources.Jezik.viewToolTipTelefon)
        ToolTip.SetToolTip(txtPKFax, My.Resources.Jezik.viewToolTipFax)
        ToolTip.SetToolTip(txtPKGSMBr, My.Resources.Jezik.viewToolTipMobitel)
        ToolTip.SetToolTip(txtPKEmail, My.Resources.Jezik.viewToolTipEmailKonOsoba)
        ToolTip.SetToolTip(txtPKNapomena, My.Resources.Jezik.viewToolTipNapomenaKonOsoba)
        ToolTip.SetToolTip(lbxPartnerKontaktOsoba, My.Resources.Jezik.viewToolTipListaOsoba)

#End Region

#Region "NAVIGATOR PARTNER KONTAKT OSOBE"

        navPartnerKontaktOsobeLabel.Text = My.Resources.Jezik.KontaktOsoba
        BorderGroup1.Text = My.Resources.Jezik.KontaktOsoba2
        navPartnerKontaktOsobeCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        navPartnerKontaktOsobeMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navPartnerKontaktOsobeMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navPartnerKontaktOsobeMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navPartnerKontaktOsobeMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        ' The partner contact-person navigator repeats the permission pattern: Dodavanje decides
        ' the add hint, and Enabled and then Izmjene decide the edit hint.
        navPartnerKontaktOsobeAddNew.ToolTipText = IIf(Dodavanje = True, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        navPartnerKontaktOsobeEdit.ToolTipText = IIf(navPartnerKontaktOsobeEdit.Enabled = True, My.Resources.Jezik.ToolTipEdit, IIf(Izmjene = True, My.Resources.Jezik.ToolTipEdit, My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF))
        navPartnerKontaktOsobePosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navPartnerKontaktOsobeLabel.Text = My.Resources.Jezik.KontaktOsoba

#End Region

#Region "FILTER TAB KONTAKTI"

        ' The filter buttons and labels get their captions before any positions are computed,
        ' because the positions that follow read the labels' Width.
        fltIDKontaktaButton.Text = My.Resources.Jezik.FilterIDKontakta
        fltKategorijaButton.Text = My.Resources.Jezik.Kategorija
        fltProgramButton.Text = My.Resources.Jezik.Program
        fltPartnerButton.Text = My.Resources.Jezik.Partner
        fltNazivProjektaButton.Text = My.Resources.Jezik.NazivProjekta
        fltDSKButton.Text = My.Resources.Jezik.DatumSljedeceg
        fltDZKButton.Text = My.Resources.Jezik.DatumZadnjeg
        lblPocevsiDZK.Text = My.Resources.Jezik.PocevsiOd
        ' The picker is placed 3 pixels to the right of the label's right edge. With the label at
        ' Left 10 and Width 60, the picker lands at Left 73. Because the label text is set first,
        ' any width change caused by the new text is counted.
        FilterDatumZadnjegKontaktaDateTimePickerEx.Left = lblPocevsiDZK.Left + lblPocevsiDZK.Width + 3

        lblKrozPeriodDZK.Text = My.Resources.Jezik.KrozPeriodOd
        lblDanaDZK.Text = My.Resources.Jezik.Dana.ToLower
        ' The layout is chained with a 3-pixel gap at each step: the days combo follows the period
        ' label, then the "days" label follows the combo. With the label at Left 10 and Width 90,
        ' the combo goes to 103; with a combo Width of 50, the "days" label goes to 156. The order
        ' matters, because the second position reads the first.
        DanaZComboBox.Left = lblKrozPeriodDZK.Left + lblKrozPeriodDZK.Width + 3
        lblDanaDZK.Left = DanaZComboBox.Left + DanaZComboBox.Width + 3
        ' The next-contact row does not measure its own labels. It copies texts and Left values
        ' from the last-contact row, so both rows stay aligned, and the last-contact row must be
        ' laid out before these lines.
        lblPocevsiDSK.Text = lblPocevsiDZK.Text
        FilterDatumSljedecegKontaktaDateTimePickerEx.Left = FilterDatumZadnjegKontaktaDateTimePickerEx.Left
        lblKrozPeriodDSK.Text = lblKrozPeriodDZK.Text
        lblDanaDSK.Text = lblDanaDZK.Text
        DanaSComboBox.Left = DanaZComboBox.Left
        lblDanaDSK.Left = lblDanaDZK.Left

        ' These filter captions reuse the general field-name strings rather than filter-specific
        ' ones.
        fltDrzavaButton.Text = My.Resources.Jezik.Drzava
        fltPostBrojButton.Text = My.Resources.Jezik.PostanskiBroj
        fltGradButton.Text = My.Resources.Jezik.Grad
        fltPratiDjelatnikButton.Text = My.Resources.Jezik.PratiDjelatnik
        fltDatumBiljButton.Text = My.Resources.Jezik.DatumBiljeskeKontakata
        lblPocevsiBilj.Text = My.Resources.Jezik.PocevsiOd
        ' The same 3-pixel rule places the notes start picker. The end picker then takes the start
        ' picker's Left so the two stack in one column, whatever the width of the end label.
        BKPocetniDateTimePickerEx.Left = lblPocevsiBilj.Left + lblPocevsiBilj.Width + 3
        lblKrajnjiBilj.Text = My.Resources.Jezik.Do1
        BKKrajnjiDateTimePickerEx.Left = BKPocetniDateTimePickerEx.Left
        lblKrozPeriodBilj.Text = My.Resources.Jezik.KrozPeriodOd
        lblDanaBilj.Text = My.Resources.Jezik.Dana.ToLower
        ' This uses the same chaining as the last-contact period row: the combo follows the period
        ' label, and the "days" label follows the combo.
        BKDanaComboBox.Left = lblKrozPeriodBilj.Left + lblKrozPeriodBilj.Width + 3
        lblDanaBilj.Left = BKDanaComboBox.Left + BKDanaComboBox.Width + 3
        fltBiljeskaButton.Text = My.Resources.Jezik.Biljeska
        rbtLikeBilj.Text = My.Resources.Jezik.Likee
        rbtExactBilj.Text = My.Resources.Jezik.Exactt
        ' The exact-match option sits 10 pixels past the right edge of the like option, so its
        ' place follows the width of the translated like text.
        rbtExactBilj.Left = rbtLikeBilj.Left + rbtLikeBilj.Width + 10

        ' The two other like/exact pairs reuse the notes pair's translated texts. Each exact
        ' button is then placed 10 pixels from its own like button, so every pair is spaced by its
        ' own text width.
        rbtExactKontPost.Text = rbtExactBilj.Text
        rbtExactPartPost.Text = rbtExactBilj.Text
        rbtLikeKontPost.Text = rbtLikeBilj.Text
        rbtLikePartPost.Text = rbtLikeBilj.Text
        rbtExactPartPost.Left = rbtLikePartPost.Left + rbtLikePartPost.Width + 10
        rbtExactKontPost.Left = rbtLikeKontPost.Left + rbtLikeKontPost.Width + 10
        fltNeupisaniKButton.Text = My.Resources.Jezik.BezSlijedecegKontakta
        fltNeobavljeniKButton.Text = My.Resources.Jezik.NeobavljeniKontakti
        FiltrirajButtonn.ToolTipText = My.Resources.Jezik.ToolTipFiltriranjePokreni
        UgasiSveFiltereButton.ToolTipText = My.Resources.Jezik.UgasiSveFiltere
        ' These hints go through the pickers' and combos' own properties and the shared component.
        ' Several are assigned again further down with the same strings, which leaves each control
        ' with the same single hint.
        FilterDatumZadnjegKontaktaDateTimePickerEx.ToolTip = My.Resources.Jezik.FilterDatumZadnjegKontaktaToolTip
        FilterDatumSljedecegKontaktaDateTimePickerEx.ToolTip = My.Resources.Jezik.FilterDatumSlijedecegKontaktaToolTip
        ToolTip.SetToolTip(DanaZComboBox, My.Resources.Jezik.DanaZToolTip)
        ToolTip.SetToolTip(DanaSComboBox, My.Resources.Jezik.DanaSToolTip)
        ToolTip.SetToolTip(FilterDjelatnikComboBox, My.Resources.Jezik.FilterPratiDjelatnikToolTip)
        ToolTip.SetToolTip(FilterPartnerComboBox, My.Resources.Jezik.FilterPartnerToolTip)
        ToolTip.SetToolTip(FilterDrzavaComboBox, My.Resources.Jezik.FilterDrzavaToolTip)
        ToolTip.SetToolTip(FilterGradComboBox, My.Resources.Jezik.FilterGradToolTip)
        ToolTip.SetToolTip(FilterPostanskiBrojTextBox, My.Resources.Jezik.FilterPostanskiBrojToolTip)
        BKKrajnjiDateTimePickerEx.ToolTip = My.Resources.Jezik.KrajnjiBKToolTip
        BKPocetniDateTimePickerEx.ToolTip = My.Resources.Jezik.PocetniBKToolTip
        ToolTip.SetToolTip(BKDanaComboBox, My.Resources.Jezik.BrojDanaBKToolTip)
        ToolTip.SetToolTip(rbtLikeBilj, My.Resources.Jezik.LikeTekstToolTip)
        ToolTip.SetToolTip(rbtExactBilj, My.Resources.Jezik.ExactTekstToolTip)
        FilterDatumZadnjegKontaktaDateTimePickerEx.ToolTip = My.Resources.Jezik.FilterDatumZadnjegKontaktaToolTip
        ToolTip.SetToolTip(DanaZComboBox, My.Resources.Jezik.DanaZToolTip)
        ToolTip.SetToolTip(FilterNazivProjektaComboBox, My.Resources.Jezik.FilterNazivProjektaToolTip)
        ToolTip.SetToolTip(FilterProgramComboBox, My.Resources.Jezik.FilterProgramToolTip)
        ToolTip.SetToolTip(FilterKategorijaComboBox, My.Resources.Jezik.FilterKategorijaToolTip)
        ToolTip.SetToolTip(FilterDjelatnikComboBox, My.Resources.Jezik.FilterPratiDjelatnikToolTip)
        ToolTip.SetToolTip(FilterPartnerComboBox, My.Resources.Jezik.FilterPartnerToolTip)
        ToolTip.SetToolTip(FilterDrzavaComboBox, My.Resources.Jezik.FilterDrzavaToolTip)
        ToolTip.SetToolTip(FilterGradComboBox, My.Resources.Jezik.FilterGradToolTip)
        ToolTip.SetToolTip(FilterPostanskiBrojTextBox, My.Resources.Jezik.FilterPostanskiBrojToolTip)

        ToolTip.SetToolTip(FilterBiljeskaTextBox, My.Resources.Jezik.ToolTipFilterBiljeske)

#End Region

#Region "FILTER TAB PARTNERI"

        ' The partner filter buttons reuse the general field-name strings, such as Djelatnost,
        ' Drzava and Grad.
        btnFilterDjelatnost.Text = My.Resources.Jezik.Djelatnost
        btnFilterDobavljac.Text = My.Resources.Jezik.Dobavljac
        btnFilterDrzava.Text = My.Resources.Jezik.Drzava
        btnFilterGrad.Text = My.Resources.Jezik.Grad
        btnFilterKupac.Text = My.Resources.Jezik.Kupac
        btnFilterObrt.Text = My.Resources.Jezik.Obrt
        btnFilterPostBroj.Text = My.Resources.Jezik.PostanskiBroj
        btnFilterIDPartnera.Text = My.Resources.Jezik.IDPartnera

        ' The check boxes share their captions with the matching Obrt, Kupac and Dobavljac filter
        ' buttons.
        FilterObrtCheckBox.Text = My.Resources.Jezik.Obrt
        FilterKupacCheckBox.Text = My.Resources.Jezik.Kupac
        FilterDobavljacCheckBox.Text = My.Resources.Jezik.Dobavljac
        ' The filter panel title is upper-cased using the current culture's casing rules.
        FIlteriNazivLabel.Text = My.Resources.Jezik.FilterKontakata.ToUpper
#End Region

#Region "TOOLTIPS"
        ' The partner detail fields reuse the same viewToolTip strings as the matching contact-tab
        ' fields, such as street, city, country and postal code, so both tabs describe those
        ' fields identically.
        ToolTip.SetToolTip(txtNazivFirme, My.Resources.Jezik.viewToolTipNazivTvrtke)
        ToolTip.SetToolTip(txtVlasnikObrta, My.Resources.Jezik.viewToolTipVlasnikObrta)
        ToolTip.SetToolTip(txtPorezniBroj, My.Resources.Jezik.viewToolTipPorezniBroj)
        ToolTip.SetToolTip(txtUlicaKbr, My.Resources.Jezik.viewToolTipUlica)
        ToolTip.SetToolTip(TextBox6, My.Resources.Jezik.viewToolTipGrad)
        ToolTip.SetToolTip(TextBox7, My.Resources.Jezik.viewToolTipDrzava)
        ToolTip.SetToolTip(txtPostanskiBroj, My.Resources.Jezik.viewToolTipPostanskiBroj)
        ToolTip.SetToolTip(txtTelBr1, My.Resources.Jezik.viewToolTipTelefon)
        ToolTip.SetToolTip(txtFaxBr1, My.Resources.Jezik.viewToolTipFax)
        ToolTip.SetToolTip(txtWeb, My.Resources.Jezik.viewToolTipWeb)
        ToolTip.SetToolTip(txtEmail, My.Resources.Jezik.viewToolTipEmail)
        ToolTip.SetToolTip(txtDjelatnostDodOpis, My.Resources.Jezik.viewToolTipOpisdjelatnosti)
        ToolTip.SetToolTip(TextBox8, My.Resources.Jezik.viewToolTipDjelatnost)

        ToolTip.SetToolTip(txtPartnerNapomena, My.Resources.Jezik.viewToolTipNapomena)

#End Region

#Region "FILTER TAB BILJESKI"

        ' These partner-side filter controls reuse the country, city and postal-code hints of the
        ' contact filters. Only the activity combo gets a hint of its own.
        ToolTip.SetToolTip(FilterDjelatnostPComboBox, My.Resources.Jezik.FilterDjelatnostToolTip)
        ToolTip.SetToolTip(FilterDrzavaPComboBox, My.Resources.Jezik.FilterDrzavaToolTip)
        ToolTip.SetToolTip(FilterGradPComboBox, My.Resources.Jezik.FilterGradToolTip)
        ToolTip.SetToolTip(FilterPostanskiBrojPTextBox, My.Resources.Jezik.FilterPostanskiBrojToolTip)

#End Region

#Region "STATUS BAR"
        ' Each of the three combo boxes gets its own employee-filter hint. The labels beside them
        ' are captioned with OdabraniDjelatnik, TotalKontakata, NeobavljeniKontakti and
        ' BezSlijedecegKontakta.
        ToolTip.SetToolTip(ComboBox1, My.Resources.Jezik.ToolTipFiltrDjelNeobavljeni)
        ToolTip.SetToolTip(ComboBox2, My.Resources.Jezik.ToolTipFiltrDjelNeplanirane)
        ToolTip.SetToolTip(ComboBox3, My.Resources.Jezik.ToolTipFiltrDjel)
        lblSKPratiKontakt.Text = My.Resources.Jezik.OdabraniDjelatnik
        lblSKSviDjelatnici.Text = My.Resources.Jezik.TotalKontakata
        lblSKNeobavljeni.Text = My.Resources.Jezik.NeobavljeniKontakti
        lblSKNeplanirani.Text = My.Resources.Jezik.BezSlijedecegKontakta
        Label3.Text = My.Resources.Jezik.FiltriraniDjelatnici
#End Region

    End Sub

#End Region

End Class
