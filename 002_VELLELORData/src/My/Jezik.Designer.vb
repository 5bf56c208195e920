Namespace My.Resources

    ' Strongly typed access to Jezik.resx (the texts of every screen, in English).
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Jezik

        Private Shared resourceMan As Global.System.Resources.ResourceManager
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VELLELOR.Data.Jezik", GetType(Jezik).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property Administracija() As String
            Get
                Return ResourceManager.GetString("Administracija", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdministracijaKorisnika() As String
            Get
                Return ResourceManager.GetString("AdministracijaKorisnika", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Adresa() As String
            Get
                Return ResourceManager.GetString("Adresa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdresarDjelatnika() As String
            Get
                Return ResourceManager.GetString("AdresarDjelatnika", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdresarPartnera() As String
            Get
                Return ResourceManager.GetString("AdresarPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aktivna() As String
            Get
                Return ResourceManager.GetString("Aktivna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AutorSQL() As String
            Get
                Return ResourceManager.GetString("AutorSQL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AutorWind() As String
            Get
                Return ResourceManager.GetString("AutorWind", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BezSlijedecegKontakta() As String
            Get
                Return ResourceManager.GetString("BezSlijedecegKontakta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Biljeska() As String
            Get
                Return ResourceManager.GetString("Biljeska", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BiljeskeKontakti() As String
            Get
                Return ResourceManager.GetString("BiljeskeKontakti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BojaOkvira() As String
            Get
                Return ResourceManager.GetString("BojaOkvira", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BojaPocetna() As String
            Get
                Return ResourceManager.GetString("BojaPocetna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BojaPozadina() As String
            Get
                Return ResourceManager.GetString("BojaPozadina", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Boje() As String
            Get
                Return ResourceManager.GetString("Boje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Brisanje() As String
            Get
                Return ResourceManager.GetString("Brisanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Brisanje2() As String
            Get
                Return ResourceManager.GetString("Brisanje2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BrojDana() As String
            Get
                Return ResourceManager.GetString("BrojDana", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BrojDanaBKToolTip() As String
            Get
                Return ResourceManager.GetString("BrojDanaBKToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BuyProgram() As String
            Get
                Return ResourceManager.GetString("BuyProgram", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cf() As String
            Get
                Return ResourceManager.GetString("cf", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientBrisanje() As String
            Get
                Return ResourceManager.GetString("ClientBrisanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientIdentitet() As String
            Get
                Return ResourceManager.GetString("ClientIdentitet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientIdentitetToolTip() As String
            Get
                Return ResourceManager.GetString("ClientIdentitetToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientNaziv() As String
            Get
                Return ResourceManager.GetString("ClientNaziv", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientNazivToolTip() As String
            Get
                Return ResourceManager.GetString("ClientNazivToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientNoBase() As String
            Get
                Return ResourceManager.GetString("ClientNoBase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientNoClients() As String
            Get
                Return ResourceManager.GetString("ClientNoClients", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClientNoMulti() As String
            Get
                Return ResourceManager.GetString("ClientNoMulti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Configuration() As String
            Get
                Return ResourceManager.GetString("Configuration", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property configuration2() As String
            Get
                Return ResourceManager.GetString("configuration2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dana() As String
            Get
                Return ResourceManager.GetString("Dana", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DanaDo() As String
            Get
                Return ResourceManager.GetString("DanaDo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DanaSToolTip() As String
            Get
                Return ResourceManager.GetString("DanaSToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DanaToolTip() As String
            Get
                Return ResourceManager.GetString("DanaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DanaZToolTip() As String
            Get
                Return ResourceManager.GetString("DanaZToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Datoteka() As String
            Get
                Return ResourceManager.GetString("Datoteka", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Datum() As String
            Get
                Return ResourceManager.GetString("Datum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumBiljeskeKontakata() As String
            Get
                Return ResourceManager.GetString("DatumBiljeskeKontakata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumBiljeskeKontakta() As String
            Get
                Return ResourceManager.GetString("DatumBiljeskeKontakta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumIspisa() As String
            Get
                Return ResourceManager.GetString("DatumIspisa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumOsnivanja() As String
            Get
                Return ResourceManager.GetString("DatumOsnivanja", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumPoruka1() As String
            Get
                Return ResourceManager.GetString("DatumPoruka1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumPoruka2() As String
            Get
                Return ResourceManager.GetString("DatumPoruka2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumPoruka3() As String
            Get
                Return ResourceManager.GetString("DatumPoruka3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumSlijedecegToolTip() As String
            Get
                Return ResourceManager.GetString("DatumSlijedecegToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumSljedeceg() As String
            Get
                Return ResourceManager.GetString("DatumSljedeceg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumZadnjeg() As String
            Get
                Return ResourceManager.GetString("DatumZadnjeg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatumZadnjegToolTip() As String
            Get
                Return ResourceManager.GetString("DatumZadnjegToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Djelatnik() As String
            Get
                Return ResourceManager.GetString("Djelatnik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Djelatnost() As String
            Get
                Return ResourceManager.GetString("Djelatnost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DjelatnostDuplikat() As String
            Get
                Return ResourceManager.GetString("DjelatnostDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DjelatnostNijeNaListi() As String
            Get
                Return ResourceManager.GetString("DjelatnostNijeNaListi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DjelatnostOpis() As String
            Get
                Return ResourceManager.GetString("DjelatnostOpis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DjelatnostToolTip() As String
            Get
                Return ResourceManager.GetString("DjelatnostToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Do1() As String
            Get
                Return ResourceManager.GetString("Do1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dobavljac() As String
            Get
                Return ResourceManager.GetString("Dobavljac", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dodaj() As String
            Get
                Return ResourceManager.GetString("Dodaj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DodavanjeKategorijaNoDozvole() As String
            Get
                Return ResourceManager.GetString("DodavanjeKategorijaNoDozvole", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DodavanjeProgramNoDozvole() As String
            Get
                Return ResourceManager.GetString("DodavanjeProgramNoDozvole", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Drzava() As String
            Get
                Return ResourceManager.GetString("Drzava", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DrzavaDuplikat() As String
            Get
                Return ResourceManager.GetString("DrzavaDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DrzavaNijeNaListi() As String
            Get
                Return ResourceManager.GetString("DrzavaNijeNaListi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DrzavaSkraceno() As String
            Get
                Return ResourceManager.GetString("DrzavaSkraceno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DrzavaSkracenoDuplikat() As String
            Get
                Return ResourceManager.GetString("DrzavaSkracenoDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DrzaveGradovi() As String
            Get
                Return ResourceManager.GetString("DrzaveGradovi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DrzavePartnera() As String
            Get
                Return ResourceManager.GetString("DrzavePartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property email() As String
            Get
                Return ResourceManager.GetString("email", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EmailKrivo() As String
            Get
                Return ResourceManager.GetString("EmailKrivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EnterRegNO() As String
            Get
                Return ResourceManager.GetString("EnterRegNO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Exactt() As String
            Get
                Return ResourceManager.GetString("Exactt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExactTekstToolTip() As String
            Get
                Return ResourceManager.GetString("ExactTekstToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FalseString() As String
            Get
                Return ResourceManager.GetString("FalseString", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fax() As String
            Get
                Return ResourceManager.GetString("Fax", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fileOpen() As String
            Get
                Return ResourceManager.GetString("fileOpen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileWrong() As String
            Get
                Return ResourceManager.GetString("FileWrong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterDatumSlijedecegKontaktaToolTip() As String
            Get
                Return ResourceManager.GetString("FilterDatumSlijedecegKontaktaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterDatumZadnjegKontaktaToolTip() As String
            Get
                Return ResourceManager.GetString("FilterDatumZadnjegKontaktaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterDjelatnostToolTip() As String
            Get
                Return ResourceManager.GetString("FilterDjelatnostToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterDrzavaToolTip() As String
            Get
                Return ResourceManager.GetString("FilterDrzavaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterGradToolTip() As String
            Get
                Return ResourceManager.GetString("FilterGradToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Filteri() As String
            Get
                Return ResourceManager.GetString("Filteri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterIDKontakta() As String
            Get
                Return ResourceManager.GetString("FilterIDKontakta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterKategorijaToolTip() As String
            Get
                Return ResourceManager.GetString("FilterKategorijaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterKontakata() As String
            Get
                Return ResourceManager.GetString("FilterKontakata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterNazivProjektaToolTip() As String
            Get
                Return ResourceManager.GetString("FilterNazivProjektaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterPartnera() As String
            Get
                Return ResourceManager.GetString("FilterPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterPartnerToolTip() As String
            Get
                Return ResourceManager.GetString("FilterPartnerToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterPostanskiBrojToolTip() As String
            Get
                Return ResourceManager.GetString("FilterPostanskiBrojToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterPratiDjelatnikToolTip() As String
            Get
                Return ResourceManager.GetString("FilterPratiDjelatnikToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FilterProgramToolTip() As String
            Get
                Return ResourceManager.GetString("FilterProgramToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FiltriraniDjelatnici() As String
            Get
                Return ResourceManager.GetString("FiltriraniDjelatnici", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property glavnaRegistred() As String
            Get
                Return ResourceManager.GetString("glavnaRegistred", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Grad() As String
            Get
                Return ResourceManager.GetString("Grad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GradNijeNaListi() As String
            Get
                Return ResourceManager.GetString("GradNijeNaListi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IAlready() As String
            Get
                Return ResourceManager.GetString("IAlready", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ID() As String
            Get
                Return ResourceManager.GetString("ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDBiljeske() As String
            Get
                Return ResourceManager.GetString("IDBiljeske", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDKontakta() As String
            Get
                Return ResourceManager.GetString("IDKontakta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDOsobe() As String
            Get
                Return ResourceManager.GetString("IDOsobe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDPartnera() As String
            Get
                Return ResourceManager.GetString("IDPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDpodatka() As String
            Get
                Return ResourceManager.GetString("IDpodatka", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ime() As String
            Get
                Return ResourceManager.GetString("Ime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ImenikKontaktOsoba() As String
            Get
                Return ResourceManager.GetString("ImenikKontaktOsoba", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InstallDB() As String
            Get
                Return ResourceManager.GetString("InstallDB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Izlaz() As String
            Get
                Return ResourceManager.GetString("Izlaz", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Izvjestaji() As String
            Get
                Return ResourceManager.GetString("Izvjestaji", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JeSiLiSiguran() As String
            Get
                Return ResourceManager.GetString("JeSiLiSiguran", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kategorija() As String
            Get
                Return ResourceManager.GetString("Kategorija", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KategorijaDuplikat() As String
            Get
                Return ResourceManager.GetString("KategorijaDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KategorijaKontaktiDataGridViewToolTip() As String
            Get
                Return ResourceManager.GetString("KategorijaKontaktiDataGridViewToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KategorijaToolTip() As String
            Get
                Return ResourceManager.GetString("KategorijaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KategorijeKontakata() As String
            Get
                Return ResourceManager.GetString("KategorijeKontakata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KategorijeNijeNaListi() As String
            Get
                Return ResourceManager.GetString("KategorijeNijeNaListi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Klijent() As String
            Get
                Return ResourceManager.GetString("Klijent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KodKriv() As String
            Get
                Return ResourceManager.GetString("KodKriv", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KodPrihvacen() As String
            Get
                Return ResourceManager.GetString("KodPrihvacen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KonekcijaNaServer() As String
            Get
                Return ResourceManager.GetString("KonekcijaNaServer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontakOsobaNeaktivna() As String
            Get
                Return ResourceManager.GetString("KontakOsobaNeaktivna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kontakt() As String
            Get
                Return ResourceManager.GetString("Kontakt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kontakti() As String
            Get
                Return ResourceManager.GetString("Kontakti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktiDetaljno() As String
            Get
                Return ResourceManager.GetString("KontaktiDetaljno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktiDodavanje() As String
            Get
                Return ResourceManager.GetString("KontaktiDodavanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktiUredjivanje() As String
            Get
                Return ResourceManager.GetString("KontaktiUredjivanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktiZaPeriod() As String
            Get
                Return ResourceManager.GetString("KontaktiZaPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktOsoba() As String
            Get
                Return ResourceManager.GetString("KontaktOsoba", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktOsoba2() As String
            Get
                Return ResourceManager.GetString("KontaktOsoba2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktOsobaDuplikat() As String
            Get
                Return ResourceManager.GetString("KontaktOsobaDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktOsobaNova() As String
            Get
                Return ResourceManager.GetString("KontaktOsobaNova", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktOsobaUredivanje() As String
            Get
                Return ResourceManager.GetString("KontaktOsobaUredivanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KontaktOsobePrezime() As String
            Get
                Return ResourceManager.GetString("KontaktOsobePrezime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KorisnickePostavke() As String
            Get
                Return ResourceManager.GetString("KorisnickePostavke", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KorisnickoIme() As String
            Get
                Return ResourceManager.GetString("KorisnickoIme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KorisnickoIme_ImePrezime() As String
            Get
                Return ResourceManager.GetString("KorisnickoIme_ImePrezime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KorisnickoIme_koristeno() As String
            Get
                Return ResourceManager.GetString("KorisnickoIme_koristeno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KorisnickoIme_kratko() As String
            Get
                Return ResourceManager.GetString("KorisnickoIme_kratko", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KorisnikNeaktivan() As String
            Get
                Return ResourceManager.GetString("KorisnikNeaktivan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kraj() As String
            Get
                Return ResourceManager.GetString("Kraj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KrajnjiBKToolTip() As String
            Get
                Return ResourceManager.GetString("KrajnjiBKToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KrajnjiToolTip() As String
            Get
                Return ResourceManager.GetString("KrajnjiToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kreiraj() As String
            Get
                Return ResourceManager.GetString("Kreiraj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KriviFormat() As String
            Get
                Return ResourceManager.GetString("KriviFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KrozPeriodOd() As String
            Get
                Return ResourceManager.GetString("KrozPeriodOd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kupac() As String
            Get
                Return ResourceManager.GetString("Kupac", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KupnjaTekst() As String
            Get
                Return ResourceManager.GetString("KupnjaTekst", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property License() As String
            Get
                Return ResourceManager.GetString("License", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Likee() As String
            Get
                Return ResourceManager.GetString("Likee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LikeTekstToolTip() As String
            Get
                Return ResourceManager.GetString("LikeTekstToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Loading() As String
            Get
                Return ResourceManager.GetString("Loading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LoadingFinished() As String
            Get
                Return ResourceManager.GetString("LoadingFinished", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Logo() As String
            Get
                Return ResourceManager.GetString("Logo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MaticniPodaci() As String
            Get
                Return ResourceManager.GetString("MaticniPodaci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mobitel() As String
            Get
                Return ResourceManager.GetString("Mobitel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Napomena() As String
            Get
                Return ResourceManager.GetString("Napomena", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NazivFirme() As String
            Get
                Return ResourceManager.GetString("NazivFirme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NazivFrmPartner() As String
            Get
                Return ResourceManager.GetString("NazivFrmPartner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NazivProjekta() As String
            Get
                Return ResourceManager.GetString("NazivProjekta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NazivProjektaToolTip() As String
            Get
                Return ResourceManager.GetString("NazivProjektaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NazivServera() As String
            Get
                Return ResourceManager.GetString("NazivServera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NemaServera() As String
            Get
                Return ResourceManager.GetString("NemaServera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NeobavljeniKontakti() As String
            Get
                Return ResourceManager.GetString("NeobavljeniKontakti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ObavezniNo() As String
            Get
                Return ResourceManager.GetString("ObavezniNo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Obrt() As String
            Get
                Return ResourceManager.GetString("Obrt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OdabraniDjelatnik() As String
            Get
                Return ResourceManager.GetString("OdabraniDjelatnik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Odjava() As String
            Get
                Return ResourceManager.GetString("Odjava", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Oprogramu() As String
            Get
                Return ResourceManager.GetString("Oprogramu", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OsnovniPodaci() As String
            Get
                Return ResourceManager.GetString("OsnovniPodaci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OsnovniPodaciOTvrtci() As String
            Get
                Return ResourceManager.GetString("OsnovniPodaciOTvrtci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OtvoriBrowser() As String
            Get
                Return ResourceManager.GetString("OtvoriBrowser", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OtvoriEmail() As String
            Get
                Return ResourceManager.GetString("OtvoriEmail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Partner() As String
            Get
                Return ResourceManager.GetString("Partner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Partneri() As String
            Get
                Return ResourceManager.GetString("Partneri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PartnerKontaktOsobaToolTip() As String
            Get
                Return ResourceManager.GetString("PartnerKontaktOsobaToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PartnerNovi() As String
            Get
                Return ResourceManager.GetString("PartnerNovi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PartnerToolTip() As String
            Get
                Return ResourceManager.GetString("PartnerToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PartnerUredivanje() As String
            Get
                Return ResourceManager.GetString("PartnerUredivanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PartnetUpozorenje() As String
            Get
                Return ResourceManager.GetString("PartnetUpozorenje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PocetniBKToolTip() As String
            Get
                Return ResourceManager.GetString("PocetniBKToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PocetniToolTip() As String
            Get
                Return ResourceManager.GetString("PocetniToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PocevsiOd() As String
            Get
                Return ResourceManager.GetString("PocevsiOd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PocinjeSa() As String
            Get
                Return ResourceManager.GetString("PocinjeSa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PodaciNisuSnimljeni() As String
            Get
                Return ResourceManager.GetString("PodaciNisuSnimljeni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PodaciPristupaAplikaciji() As String
            Get
                Return ResourceManager.GetString("PodaciPristupaAplikaciji", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Podesavanje() As String
            Get
                Return ResourceManager.GetString("Podesavanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pohranjivanje() As String
            Get
                Return ResourceManager.GetString("Pohranjivanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Polje() As String
            Get
                Return ResourceManager.GetString("Polje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PoljeDjelatnik() As String
            Get
                Return ResourceManager.GetString("PoljeDjelatnik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PoljePartner() As String
            Get
                Return ResourceManager.GetString("PoljePartner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Polozaj() As String
            Get
                Return ResourceManager.GetString("Polozaj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pomoc() As String
            Get
                Return ResourceManager.GetString("Pomoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PopisKontakata() As String
            Get
                Return ResourceManager.GetString("PopisKontakata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PorezniBroj() As String
            Get
                Return ResourceManager.GetString("PorezniBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PostanskiBroj() As String
            Get
                Return ResourceManager.GetString("PostanskiBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PotvrdaPass() As String
            Get
                Return ResourceManager.GetString("PotvrdaPass", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PozivniBroj() As String
            Get
                Return ResourceManager.GetString("PozivniBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PozivniBrojGrada() As String
            Get
                Return ResourceManager.GetString("PozivniBrojGrada", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PratiDjelatnik() As String
            Get
                Return ResourceManager.GetString("PratiDjelatnik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PratiDjelatnikToolTip() As String
            Get
                Return ResourceManager.GetString("PratiDjelatnikToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PregledKontakata() As String
            Get
                Return ResourceManager.GetString("PregledKontakata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Prezime() As String
            Get
                Return ResourceManager.GetString("Prezime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Prijava() As String
            Get
                Return ResourceManager.GetString("Prijava", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrijavaKriva() As String
            Get
                Return ResourceManager.GetString("PrijavaKriva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrimjenjeniFilteri() As String
            Get
                Return ResourceManager.GetString("PrimjenjeniFilteri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Program() As String
            Get
                Return ResourceManager.GetString("Program", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProgramDuplikat() As String
            Get
                Return ResourceManager.GetString("ProgramDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Programi() As String
            Get
                Return ResourceManager.GetString("Programi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProgramiDataGridViewToolTip() As String
            Get
                Return ResourceManager.GetString("ProgramiDataGridViewToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProgramNijeNaListi() As String
            Get
                Return ResourceManager.GetString("ProgramNijeNaListi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProgramToolTip() As String
            Get
                Return ResourceManager.GetString("ProgramToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PuniNazivFirme() As String
            Get
                Return ResourceManager.GetString("PuniNazivFirme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Sadrzi() As String
            Get
                Return ResourceManager.GetString("Sadrzi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Server() As String
            Get
                Return ResourceManager.GetString("Server", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ServerToolTip() As String
            Get
                Return ResourceManager.GetString("ServerToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SileNije() As String
            Get
                Return ResourceManager.GetString("SileNije", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SlijedeciKontakt() As String
            Get
                Return ResourceManager.GetString("SlijedeciKontakt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SlijedeKontakti() As String
            Get
                Return ResourceManager.GetString("SlijedeKontakti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Strana() As String
            Get
                Return ResourceManager.GetString("Strana", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SviDjelatnici() As String
            Get
                Return ResourceManager.GetString("SviDjelatnici", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Telefon() As String
            Get
                Return ResourceManager.GetString("Telefon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Test() As String
            Get
                Return ResourceManager.GetString("Test", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipDjelatnost() As String
            Get
                Return ResourceManager.GetString("TipDjelatnost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipDrzava() As String
            Get
                Return ResourceManager.GetString("TipDrzava", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipDrzavaSkraceno() As String
            Get
                Return ResourceManager.GetString("TipDrzavaSkraceno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipGrad() As String
            Get
                Return ResourceManager.GetString("TipGrad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipKategorijaKontakti() As String
            Get
                Return ResourceManager.GetString("TipKategorijaKontakti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipNazivFirme() As String
            Get
                Return ResourceManager.GetString("TipNazivFirme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TipProgram() As String
            Get
                Return ResourceManager.GetString("TipProgram", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Titula() As String
            Get
                Return ResourceManager.GetString("Titula", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipAktivna() As String
            Get
                Return ResourceManager.GetString("ToolTipAktivna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipBiljeskaDatumPop() As String
            Get
                Return ResourceManager.GetString("ToolTipBiljeskaDatumPop", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipBiljeskaNapomenaPop() As String
            Get
                Return ResourceManager.GetString("ToolTipBiljeskaNapomenaPop", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipBiljeske() As String
            Get
                Return ResourceManager.GetString("ToolTipBiljeske", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipBrojBlokova() As String
            Get
                Return ResourceManager.GetString("ToolTipBrojBlokova", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipBrojStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipBrojStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipCount() As String
            Get
                Return ResourceManager.GetString("ToolTipCount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDanaDo() As String
            Get
                Return ResourceManager.GetString("ToolTipDanaDo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDatumBiljeske() As String
            Get
                Return ResourceManager.GetString("ToolTipDatumBiljeske", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDatumKontakta() As String
            Get
                Return ResourceManager.GetString("ToolTipDatumKontakta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDatumOsnivanja() As String
            Get
                Return ResourceManager.GetString("ToolTipDatumOsnivanja", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDjelatnostCombo() As String
            Get
                Return ResourceManager.GetString("ToolTipDjelatnostCombo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDjelatnostDodOpis() As String
            Get
                Return ResourceManager.GetString("ToolTipDjelatnostDodOpis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDjelatnostiLista() As String
            Get
                Return ResourceManager.GetString("ToolTipDjelatnostiLista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDobavljac() As String
            Get
                Return ResourceManager.GetString("ToolTipDobavljac", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDodaj() As String
            Get
                Return ResourceManager.GetString("ToolTipDodaj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDodavanjeNemaPart() As String
            Get
                Return ResourceManager.GetString("ToolTipDodavanjeNemaPart", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaBrisanjeOFF() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaBrisanjeOFF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaBrisanjeON() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaBrisanjeON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaDodavanjeOFF() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaDodavanjeOFF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaDodavanjeON() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaDodavanjeON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaIzmjeneOFF() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaIzmjeneOFF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaIzmjeneON() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaIzmjeneON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaIzvjestajOFF() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaIzvjestajOFF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDozvolaIzvjestajON() As String
            Get
                Return ResourceManager.GetString("ToolTipDozvolaIzvjestajON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDrzava() As String
            Get
                Return ResourceManager.GetString("ToolTipDrzava", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDrzava1() As String
            Get
                Return ResourceManager.GetString("ToolTipDrzava1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDrzavaCombo() As String
            Get
                Return ResourceManager.GetString("ToolTipDrzavaCombo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDrzavaLista() As String
            Get
                Return ResourceManager.GetString("ToolTipDrzavaLista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipDrzavaSkraceno() As String
            Get
                Return ResourceManager.GetString("ToolTipDrzavaSkraceno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipEdit() As String
            Get
                Return ResourceManager.GetString("ToolTipEdit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipEmail() As String
            Get
                Return ResourceManager.GetString("ToolTipEmail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipemailDjelatnika() As String
            Get
                Return ResourceManager.GetString("ToolTipemailDjelatnika", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipEmailKontaktOsobe() As String
            Get
                Return ResourceManager.GetString("ToolTipEmailKontaktOsobe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipEmailPartnera() As String
            Get
                Return ResourceManager.GetString("ToolTipEmailPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipExport() As String
            Get
                Return ResourceManager.GetString("ToolTipExport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFax() As String
            Get
                Return ResourceManager.GetString("ToolTipFax", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFaxKontaktOsobe() As String
            Get
                Return ResourceManager.GetString("ToolTipFaxKontaktOsobe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFaxPartnera() As String
            Get
                Return ResourceManager.GetString("ToolTipFaxPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFilterBiljeske() As String
            Get
                Return ResourceManager.GetString("ToolTipFilterBiljeske", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFilterBiljeski() As String
            Get
                Return ResourceManager.GetString("ToolTipFilterBiljeski", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFilterTextBiljeski() As String
            Get
                Return ResourceManager.GetString("ToolTipFilterTextBiljeski", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFiltrDjel() As String
            Get
                Return ResourceManager.GetString("ToolTipFiltrDjel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFiltrDjelNeobavljeni() As String
            Get
                Return ResourceManager.GetString("ToolTipFiltrDjelNeobavljeni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFiltrDjelNeplanirane() As String
            Get
                Return ResourceManager.GetString("ToolTipFiltrDjelNeplanirane", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFiltrDjelPeriod() As String
            Get
                Return ResourceManager.GetString("ToolTipFiltrDjelPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipFiltriranjePokreni() As String
            Get
                Return ResourceManager.GetString("ToolTipFiltriranjePokreni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipfltBrojDanaSK() As String
            Get
                Return ResourceManager.GetString("ToolTipfltBrojDanaSK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipfltDatumSK() As String
            Get
                Return ResourceManager.GetString("ToolTipfltDatumSK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipfltDjelatnik() As String
            Get
                Return ResourceManager.GetString("ToolTipfltDjelatnik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipfltNeobavljeni() As String
            Get
                Return ResourceManager.GetString("ToolTipfltNeobavljeni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipfltNeplanirani() As String
            Get
                Return ResourceManager.GetString("ToolTipfltNeplanirani", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipGrad() As String
            Get
                Return ResourceManager.GetString("ToolTipGrad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipGradCombo() As String
            Get
                Return ResourceManager.GetString("ToolTipGradCombo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipGradLista() As String
            Get
                Return ResourceManager.GetString("ToolTipGradLista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipIme() As String
            Get
                Return ResourceManager.GetString("ToolTipIme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipIme2() As String
            Get
                Return ResourceManager.GetString("ToolTipIme2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipJezik() As String
            Get
                Return ResourceManager.GetString("ToolTipJezik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipKategorijaLista() As String
            Get
                Return ResourceManager.GetString("ToolTipKategorijaLista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipKontaktOsobaPop() As String
            Get
                Return ResourceManager.GetString("ToolTipKontaktOsobaPop", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipKorisnickoIme() As String
            Get
                Return ResourceManager.GetString("ToolTipKorisnickoIme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipKratkiNaziv() As String
            Get
                Return ResourceManager.GetString("ToolTipKratkiNaziv", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipKupac() As String
            Get
                Return ResourceManager.GetString("ToolTipKupac", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipListaBiljeski() As String
            Get
                Return ResourceManager.GetString("ToolTipListaBiljeski", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipLogo() As String
            Get
                Return ResourceManager.GetString("ToolTipLogo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipMobitelKontaktOsobe() As String
            Get
                Return ResourceManager.GetString("ToolTipMobitelKontaktOsobe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipNapomenaOsobe() As String
            Get
                Return ResourceManager.GetString("ToolTipNapomenaOsobe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipNapomenaPartnera() As String
            Get
                Return ResourceManager.GetString("ToolTipNapomenaPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipNapomene() As String
            Get
                Return ResourceManager.GetString("ToolTipNapomene", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipNazivFirme() As String
            Get
                Return ResourceManager.GetString("ToolTipNazivFirme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipNazivGrada() As String
            Get
                Return ResourceManager.GetString("ToolTipNazivGrada", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipNazivServera() As String
            Get
                Return ResourceManager.GetString("ToolTipNazivServera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipObrisi() As String
            Get
                Return ResourceManager.GetString("ToolTipObrisi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipObrisiOff() As String
            Get
                Return ResourceManager.GetString("ToolTipObrisiOff", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipObrisiOffKontakt() As String
            Get
                Return ResourceManager.GetString("ToolTipObrisiOffKontakt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipObrt() As String
            Get
                Return ResourceManager.GetString("ToolTipObrt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipOdustani() As String
            Get
                Return ResourceManager.GetString("ToolTipOdustani", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipOsobeLista() As String
            Get
                Return ResourceManager.GetString("ToolTipOsobeLista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPartnerDuplikat() As String
            Get
                Return ResourceManager.GetString("ToolTipPartnerDuplikat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPartnerTrazilica() As String
            Get
                Return ResourceManager.GetString("ToolTipPartnerTrazilica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPolozaj() As String
            Get
                Return ResourceManager.GetString("ToolTipPolozaj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPorezniBroj() As String
            Get
                Return ResourceManager.GetString("ToolTipPorezniBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPorezniBroj1() As String
            Get
                Return ResourceManager.GetString("ToolTipPorezniBroj1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPostanskiBroj() As String
            Get
                Return ResourceManager.GetString("ToolTipPostanskiBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPotvrdaPass() As String
            Get
                Return ResourceManager.GetString("ToolTipPotvrdaPass", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPozivniBroj() As String
            Get
                Return ResourceManager.GetString("ToolTipPozivniBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPozivniBrojGrada() As String
            Get
                Return ResourceManager.GetString("ToolTipPozivniBrojGrada", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPratiDjelatnik() As String
            Get
                Return ResourceManager.GetString("ToolTipPratiDjelatnik", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrazno() As String
            Get
                Return ResourceManager.GetString("ToolTipPrazno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrethodnaStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipPrethodnaStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrethodni() As String
            Get
                Return ResourceManager.GetString("ToolTipPrethodni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrethodniBlok() As String
            Get
                Return ResourceManager.GetString("ToolTipPrethodniBlok", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrezime() As String
            Get
                Return ResourceManager.GetString("ToolTipPrezime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrezime2() As String
            Get
                Return ResourceManager.GetString("ToolTipPrezime2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPribliznoStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipPribliznoStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrint() As String
            Get
                Return ResourceManager.GetString("ToolTipPrint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipProgramLista() As String
            Get
                Return ResourceManager.GetString("ToolTipProgramLista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrvaStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipPrvaStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPrvi() As String
            Get
                Return ResourceManager.GetString("ToolTipPrvi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipPuniNazivTvrtke() As String
            Get
                Return ResourceManager.GetString("ToolTipPuniNazivTvrtke", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipRefresh() As String
            Get
                Return ResourceManager.GetString("ToolTipRefresh", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipServerOFF() As String
            Get
                Return ResourceManager.GetString("ToolTipServerOFF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipServerON() As String
            Get
                Return ResourceManager.GetString("ToolTipServerON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSlijedecaStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipSlijedecaStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSlijedeci() As String
            Get
                Return ResourceManager.GetString("ToolTipSlijedeci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSlijedeciBlok() As String
            Get
                Return ResourceManager.GetString("ToolTipSlijedeciBlok", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSnimi() As String
            Get
                Return ResourceManager.GetString("ToolTipSnimi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSnimiPromjene() As String
            Get
                Return ResourceManager.GetString("ToolTipSnimiPromjene", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSortKontakti() As String
            Get
                Return ResourceManager.GetString("ToolTipSortKontakti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSortPartner() As String
            Get
                Return ResourceManager.GetString("ToolTipSortPartner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipSQLEXP() As String
            Get
                Return ResourceManager.GetString("ToolTipSQLEXP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTelefon() As String
            Get
                Return ResourceManager.GetString("ToolTipTelefon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTelefonKontaktOsobe() As String
            Get
                Return ResourceManager.GetString("ToolTipTelefonKontaktOsobe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTelefonPartnera() As String
            Get
                Return ResourceManager.GetString("ToolTipTelefonPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tooltipTest() As String
            Get
                Return ResourceManager.GetString("tooltipTest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTitula() As String
            Get
                Return ResourceManager.GetString("ToolTipTitula", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTitulaVlasnika() As String
            Get
                Return ResourceManager.GetString("ToolTipTitulaVlasnika", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTrazi() As String
            Get
                Return ResourceManager.GetString("ToolTipTrazi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTrazilica() As String
            Get
                Return ResourceManager.GetString("ToolTipTrazilica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTraziServer() As String
            Get
                Return ResourceManager.GetString("ToolTipTraziServer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTrenutnaPozicija() As String
            Get
                Return ResourceManager.GetString("ToolTipTrenutnaPozicija", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipTrenutnaStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipTrenutnaStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipUlicaiKbr() As String
            Get
                Return ResourceManager.GetString("ToolTipUlicaiKbr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipUrediKatProg() As String
            Get
                Return ResourceManager.GetString("ToolTipUrediKatProg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipUserGroup() As String
            Get
                Return ResourceManager.GetString("ToolTipUserGroup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipVlasnikObrta() As String
            Get
                Return ResourceManager.GetString("ToolTipVlasnikObrta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipWeb() As String
            Get
                Return ResourceManager.GetString("ToolTipWeb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipWebPartnera() As String
            Get
                Return ResourceManager.GetString("ToolTipWebPartnera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipZadnjaStranica() As String
            Get
                Return ResourceManager.GetString("ToolTipZadnjaStranica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipZadnji() As String
            Get
                Return ResourceManager.GetString("ToolTipZadnji", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipZaporka() As String
            Get
                Return ResourceManager.GetString("ToolTipZaporka", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipZatvori() As String
            Get
                Return ResourceManager.GetString("ToolTipZatvori", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToolTipZoomFaktor() As String
            Get
                Return ResourceManager.GetString("ToolTipZoomFaktor", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotalKontakata() As String
            Get
                Return ResourceManager.GetString("TotalKontakata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TraziServer() As String
            Get
                Return ResourceManager.GetString("TraziServer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TrialPokretanjeGotovo() As String
            Get
                Return ResourceManager.GetString("TrialPokretanjeGotovo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TrialPreostalo() As String
            Get
                Return ResourceManager.GetString("TrialPreostalo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TrueString() As String
            Get
                Return ResourceManager.GetString("TrueString", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txBazaPostoji() As String
            Get
                Return ResourceManager.GetString("txBazaPostoji", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txChoose() As String
            Get
                Return ResourceManager.GetString("txChoose", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txErrorBrisanje() As String
            Get
                Return ResourceManager.GetString("txErrorBrisanje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txErrorDodaj() As String
            Get
                Return ResourceManager.GetString("txErrorDodaj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txErrorKreiranje() As String
            Get
                Return ResourceManager.GetString("txErrorKreiranje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txKreiramBazu() As String
            Get
                Return ResourceManager.GetString("txKreiramBazu", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txNemaServera() As String
            Get
                Return ResourceManager.GetString("txNemaServera", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property txTrazimSQL() As String
            Get
                Return ResourceManager.GetString("txTrazimSQL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UgasiSveFiltere() As String
            Get
                Return ResourceManager.GetString("UgasiSveFiltere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UlicaKbr() As String
            Get
                Return ResourceManager.GetString("UlicaKbr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserGroup() As String
            Get
                Return ResourceManager.GetString("UserGroup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewKontaktOsobaTitPol() As String
            Get
                Return ResourceManager.GetString("viewKontaktOsobaTitPol", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipBiljeska() As String
            Get
                Return ResourceManager.GetString("viewToolTipBiljeska", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipDatum() As String
            Get
                Return ResourceManager.GetString("viewToolTipDatum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipDjelatnost() As String
            Get
                Return ResourceManager.GetString("viewToolTipDjelatnost", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipDrzava() As String
            Get
                Return ResourceManager.GetString("viewToolTipDrzava", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewtooltipDSK() As String
            Get
                Return ResourceManager.GetString("viewtooltipDSK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipDZK() As String
            Get
                Return ResourceManager.GetString("viewToolTipDZK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipEmail() As String
            Get
                Return ResourceManager.GetString("viewToolTipEmail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipEmailKonOsoba() As String
            Get
                Return ResourceManager.GetString("viewToolTipEmailKonOsoba", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipFax() As String
            Get
                Return ResourceManager.GetString("viewToolTipFax", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipGrad() As String
            Get
                Return ResourceManager.GetString("viewToolTipGrad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipKategorija() As String
            Get
                Return ResourceManager.GetString("viewToolTipKategorija", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipListaOsoba() As String
            Get
                Return ResourceManager.GetString("viewToolTipListaOsoba", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipMobitel() As String
            Get
                Return ResourceManager.GetString("viewToolTipMobitel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipNapomena() As String
            Get
                Return ResourceManager.GetString("viewToolTipNapomena", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipNapomenaKonOsoba() As String
            Get
                Return ResourceManager.GetString("viewToolTipNapomenaKonOsoba", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipNazivProjekta() As String
            Get
                Return ResourceManager.GetString("viewToolTipNazivProjekta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipNazivTvrtke() As String
            Get
                Return ResourceManager.GetString("viewToolTipNazivTvrtke", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipOpisdjelatnosti() As String
            Get
                Return ResourceManager.GetString("viewToolTipOpisdjelatnosti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipPorezniBroj() As String
            Get
                Return ResourceManager.GetString("viewToolTipPorezniBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipPostanskiBroj() As String
            Get
                Return ResourceManager.GetString("viewToolTipPostanskiBroj", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipProgram() As String
            Get
                Return ResourceManager.GetString("viewToolTipProgram", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipTelefon() As String
            Get
                Return ResourceManager.GetString("viewToolTipTelefon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipUlica() As String
            Get
                Return ResourceManager.GetString("viewToolTipUlica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipVlasnikObrta() As String
            Get
                Return ResourceManager.GetString("viewToolTipVlasnikObrta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property viewToolTipWeb() As String
            Get
                Return ResourceManager.GetString("viewToolTipWeb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VlasnikFirme() As String
            Get
                Return ResourceManager.GetString("VlasnikFirme", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VlasnikObrta() As String
            Get
                Return ResourceManager.GetString("VlasnikObrta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Web() As String
            Get
                Return ResourceManager.GetString("Web", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ZadnjiKontakt() As String
            Get
                Return ResourceManager.GetString("ZadnjiKontakt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zaporka() As String
            Get
                Return ResourceManager.GetString("Zaporka", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zaporka_imePrezime() As String
            Get
                Return ResourceManager.GetString("Zaporka_imePrezime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zaporka_kratka() As String
            Get
                Return ResourceManager.GetString("Zaporka_kratka", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zaporka_krivo() As String
            Get
                Return ResourceManager.GetString("Zaporka_krivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zaporka_postoji() As String
            Get
                Return ResourceManager.GetString("Zaporka_postoji", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ZaporkaPromjena() As String
            Get
                Return ResourceManager.GetString("ZaporkaPromjena", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
