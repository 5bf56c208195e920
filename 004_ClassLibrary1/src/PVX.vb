''' <summary>
''' Stores and reads licensing data in the application settings slots A1 to A13. Most values pass
''' through a reversible character substitution (CodeString) before saving and are reversed
''' (DeCodeString) after loading. The Zapisi and Spremi writers code a value, assign a slot and
''' save. The readers decode inside Try blocks and return a fallback (0, False, today or 1801) when
''' a slot is empty or malformed. UpisivanjeProvjerakoda checks a five-group code against the name
''' and date hashes, so ZapisiClassNazivHash and ZapisiDatumHash must run first; a passing code is
''' stored with SpremiKod and read back by RegKey and RegKeyString.
''' </summary>
Public Class PVX

    Private dllAssem As System.Reflection.Assembly
    Private libClass As Object


    'pozicije u bazi
    Private Const pozKod As Integer = 168
    Private pozSh As Integer    'pozicija hasha naziva u bazi
    Private pozDh As Integer    'datuma
    Private Const pozVelNazFirme As Integer = 0 'za sada ovo nije u uporabi
    Private Const pozKodNazFirme As Integer = 3 'ni ovo
    Private Const pozDatumTicks As Integer = 141
    Private Const pozBrDana As Integer = 190
    Private Const pozBrPokretanja As Integer = 196
    Private Const pozServer As Integer = 206
    Private Const pozPrvi As Integer = 207
    Private Const pozcLIENT As Integer = 209

    'verzije programa
    Public verzije(4) As String

    ''' <summary>
    ''' Both strings hold the same 36 characters (digits and A to Z, each once) in different orders.
    ''' Coding maps a character's index in DKarakteri to the character at that index in Karakteri,
    ''' so decoding only round-trips while both stay permutations of the same set.
    ''' </summary>
    Private DKarakteri As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Private Karakteri As String = "ABCDE5678901234FGHIJKLMNOPQRSTUVWXYZ"
    ''' <summary>
    ''' XORed into every character code after substitution; CodeString and DeCodeString must use the
    ''' same value.
    ''' </summary>
    Private VerXOR As Integer = 33
    Private RegistryName As String = "Celefax"


    ''' <summary>
    ''' Shared strings returned as stored by vr, Hdt and Hfr.
    ''' </summary>
    Public Shared Hdatum As String = "xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx"
    Public Shared gtvr As String = "yyyyyyyyyyyyyyyyyyyyyyyyyyyyyyyy"
    Public Shared Hfirma As String = "qqqqqqqqqqqqqqqqqqqqqqqqqqqqqqqq"
    Public Shared Hdays As String = "QQQQ"
    Public Shared Hpokr As String = "WWWW"
    Public Shared HClient As String = "bbbbbbbbbbbbbbbbbbbbbbbbbbbbbbbb"
    Public Shared x1 As String = "1234567890123456789"
    Public Shared x2 As String = "1801Tortano"
    Public Shared x3 As String = "1801Tortano"


    Public Sub New()
        verzije(0) = "Trial"
        verzije(1) = "Single user"
        verzije(2) = "5 users"
        verzije(3) = "10 users"
        verzije(4) = "Corporate"
    End Sub


    Public Shared Function dfg() As String
        Return "Test version "
    End Function


    Public Shared Function HSclient() As String
        ' Now.Date has a zero time part, so each call appends "00:00:00" to A1, saves, and returns
        ' the longer string.
        My.Settings.A1 = My.Settings.A1 & Now.Date.TimeOfDay.ToString
        My.Settings.Save()
        Return My.Settings.A1

    End Function

    Public Shared Function vr() As String

        Return gtvr

    End Function

    Public Shared Function Hdt() As String

        Return Hdatum

    End Function

    Public Shared Function Hfr() As String

        Return Hfirma

    End Function
#Region " SKRIVENA  funkcija KODIRANJE"

    ''' <summary>
    ''' Default indexed property returning the Karakteri character at index k; k outside 0 to 35
    ''' makes Substring throw. KAsc is its inverse and gives -1 for a character not in the table.
    ''' </summary>
    Default Public ReadOnly Property KChr(ByVal k As Integer) As Char
        Get
            KChr = Karakteri.Substring(k, 1)
        End Get
    End Property

    Public ReadOnly Property KAsc(ByVal k As Char) As Integer
        Get
            KAsc = Karakteri.IndexOf(k)
        End Get
    End Property


    ''' <summary>
    ''' Same pair of lookups over DKarakteri, used on the plain-text side of the coding.
    ''' </summary>
    Public ReadOnly Property DChr(ByVal k As Integer) As Char
        Get
            DChr = DKarakteri.Substring(k, 1)
        End Get
    End Property

    Public ReadOnly Property DAsc(ByVal k As Char) As Integer
        Get
            DAsc = DKarakteri.IndexOf(k)
        End Get
    End Property

    ''' <summary>
    ''' Upper-cases the input, then for each character takes its DKarakteri index, picks the
    ''' Karakteri character at that index and XORs its code with 33. Any character other than a
    ''' digit or letter gives index -1 and KChr throws. Because x starts unset, empty input returns
    ''' Nothing.
    ''' </summary>
    Public Function CodeString(ByVal str As String)

        Dim i As Integer
        Dim kod As Integer
        Dim x As String

        str = str.ToUpper
        For i = 0 To str.Length - 1
            kod = Asc(KChr(DAsc(str.Substring(i, 1)))) Xor VerXOR

            x = x & Chr(kod)
        Next
        Return x

    End Function

    ''' <summary>
    ''' Reverses CodeString: XOR with 33 again (XOR undoes itself), find the result in Karakteri,
    ''' take the DKarakteri character at that index. Output is the upper-cased original; a character
    ''' CodeString could not produce makes DChr throw, which the readers below catch.
    ''' </summary>
    Public Function DeCodeString(ByVal str As String)
        Dim i As Integer
        Dim kod As Integer
        Dim x As String
        Dim y As String

        For i = 0 To str.Length - 1
            kod = Asc(str.Substring(i, 1)) Xor VerXOR
            x = Chr(kod)
            y = y & DChr(KAsc(Chr(kod)))
        Next
        Return y
    End Function
#End Region


#Region "Datum instalacije  DatumTicks"

    Public Function DatumTicks() As String
        Try
            Return DeCodeString(My.Settings.A1)
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Decoded A1 is converted to a Long for Date.FromBinary, so A1 must hold a date's binary form;
    ''' the time part is dropped and any failure, including an empty slot, gives today.
    ''' </summary>
    Public Function DatumInst() As Date

        Try
            Return Date.FromBinary(DeCodeString(My.Settings.A1)).Date

        Catch ex As Exception
            Return Now.Date
        End Try

    End Function

    ''' <summary>
    ''' A3 is written by ZapisiDatumHash and compared in UpisivanjeProvjerakoda.
    ''' </summary>
    Public Function DatumHash() As String
        Try
            Return DeCodeString(My.Settings.A3)
        Catch ex As Exception
            Return 0
        End Try

    End Function

#End Region

#Region "Client hash"

    ''' <summary>
    ''' A4 is written by SpremiClienthash.
    ''' </summary>
    Public Function ClientHash() As String
        Try
            Return DeCodeString(My.Settings.A4)
        Catch ex As Exception
            Return 0
        End Try

    End Function

#End Region


    ''' <summary>
    ''' A13 is written by ZapisiClassNazivHash.
    ''' </summary>
    Public Function NazivHash() As String
        Try

            Dim x As String = DeCodeString(My.Settings.A13)

            Return x
        Catch ex As Exception
            Return 0
        End Try


    End Function


    ''' <summary>
    ''' A5 holds the name length and A6 the name text. The text is passed through
    ''' oEncrypt.DecryptSHA and cut to that length; for example v = "12" keeps 12 characters. A
    ''' shorter result makes Substring throw, and "0" is returned.
    ''' </summary>
    Public Function NazivDekod() As String
        Try
            Dim v As String = DeCodeString(My.Settings.A5) 'duljina naziva,velicina
            Dim x As String = DeCodeString(My.Settings.A6) 'naziv
            Dim y As String
            y = oEncrypt.DecryptSHA(x)
            Return y.Substring(0, v)
        Catch ex As Exception
            Return 0
        End Try

    End Function


    Public Function RegKey() As String
        Try
            Return DeCodeString(My.Settings.A7)
        Catch ex As Exception
            Return 0
        End Try

    End Function


    ''' <summary>
    ''' Takes i = 0, 4, 8, 12, 16, so the decoded key needs at least 20 characters. These form five
    ''' four-character groups joined by dashes, with no dash after the last, giving 24 characters. A
    ''' shorter key throws and returns "0".
    ''' </summary>
    Public Function RegKeyString() As String
        Dim st As String
        Dim s As String
        Dim i As Integer
        Try
            st = DeCodeString(My.Settings.A7)
            s = ""
            For i = 0 To 16 Step 4
                s = s & st.Substring(i, 4)
                If i < 16 Then s = s & "-"

            Next
            Return s
        Catch ex As Exception
            Return 0
        End Try

    End Function

#Region "Preostali dani"

    ''' <summary>
    ''' Only the first two decoded characters are converted, so ZapisiPomocDana's padding matters:
    ''' "7" is stored as "07" and read back as 7.
    ''' </summary>
    Public Function BrojDana() As Integer
        Try
            Dim x As String = DeCodeString(My.Settings.A8)
            Return x.Substring(0, 2)

        Catch ex As Exception
            Return 0
        End Try

    End Function
#End Region

#Region "Broj pokretanja"

    ''' <summary>
    ''' A9 holds two count digits followed by two random digits; only the first two are read, e.g.
    ''' "0538" gives 5.
    ''' </summary>
    Public Function Brojpokretanja() As Integer
        Try
            Dim x As String = DeCodeString(My.Settings.A9)
            Return x.Substring(0, 2)

        Catch ex As Exception
            Return 0
        End Try

    End Function
#End Region

    ''' <summary>
    ''' The second and third characters form a two-digit number, e.g. "V05" gives 0 * 10 + 5 = 5,
    ''' returned as "5". A non-digit makes CInt throw, and nothing here catches it.
    ''' </summary>
    Public Function BrojLicenci(ByVal ver As String) As String
        Dim iiii As Integer
        iiii = CInt(ver.Substring(1, 1)) * 10 'verzija
        iiii = iiii + CInt(ver.Substring(2, 1)) 'verzija
        Return iiii
    End Function

    ''' <summary>
    ''' The second character's Karakteri index lz picks the layout. Each digit is the difference
    ''' between the KAsc of a character at a multiple of four and the KAsc of one of the first four
    ''' characters. With lz = 0, positions 4, 8 and 12 are compared with positions 0, 2 and 3. An lz
    ''' above 3 yields only the first difference.
    ''' </summary>
    Public Function Verzija(ByVal kod As String) As String
        Dim lz As Integer 'lokacija prvog znaka
        Dim d As Integer
        Dim verzW As String
        lz = KAsc(kod.Substring(1, 1))
        d = KAsc(kod.Substring(((lz + 1) * 4), 1)) - KAsc(kod.Substring(0, 1))
        verzW = d
        Select Case lz
            Case 0 'na pozicijama 3 i 4 
                d = KAsc(kod.Substring(((lz + 2) * 4), 1)) - KAsc(kod.Substring(2, 1))
                verzW = verzW & d

                d = KAsc(kod.Substring(((lz + 3) * 4), 1)) - KAsc(kod.Substring(3, 1))
                verzW = verzW & d
            Case 1 'na pozicijama 3 i 4 u kodu su kode
                d = KAsc(kod.Substring(((lz + 2) * 4), 1)) - KAsc(kod.Substring(2, 1))
                verzW = verzW & d

                d = KAsc(kod.Substring(((lz + 3) * 4), 1)) - KAsc(kod.Substring(3, 1))
                verzW = verzW & d

            Case 2 'na pozicijama 3 i 5 u kodu
                d = KAsc(kod.Substring(((lz + 2) * 4), 1)) - KAsc(kod.Substring(2, 1))
                verzW = verzW & d

                d = KAsc(kod.Substring(4, 1)) - KAsc(kod.Substring(3, 1))
                verzW = verzW & d

            Case 3 'na pozicijama 2 i 3 u kodu
                d = KAsc(kod.Substring(4, 1)) - KAsc(kod.Substring(2, 1))
                verzW = verzW & d

                d = Asc(kod.Substring(8, 1)) - Asc(kod.Substring(3, 1))

                d = KAsc(kod.Substring(8, 1)) - KAsc(kod.Substring(3, 1))
                verzW = verzW & d
        End Select
        Return verzW
    End Function


    ''' <summary>
    ''' True only when decoded A11 is exactly "SERVER", as ZapisiServer(True) writes it; "CLIENT",
    ''' an empty slot or bad data gives False.
    ''' </summary>
    Public Function Server() As Boolean
        Dim srv As String
        Try
            srv = DeCodeString(My.Settings.A11)
            If srv = "SERVER" Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' A12 is stored uncoded; 1801 is returned if reading or converting it fails.
    ''' </summary>
    Public Function PrviPut() As Integer
        Try
            Return My.Settings.A12
        Catch ex As Exception
            Return 1801
        End Try


    End Function
#Region "Upisivanje instalacijskog koda"


    Public Function UpisivanjeProvjerakoda(ByVal Prvi As String, ByVal drugi As String, ByVal treci As String, ByVal cetvrti As String, ByVal peti As String) As Boolean

        Dim ck(4) As String
        Dim kod As String = ""
        Dim dh As String
        Dim nh As String

        Dim RegL As Short
        Dim hash1 As Short
        Dim datum As Short

        ck(0) = Prvi.ToUpper
        ck(1) = drugi.ToUpper
        ck(2) = treci.ToUpper
        ck(3) = cetvrti.ToUpper
        ck(4) = peti.ToUpper

        ' Builds a 12-character kod from characters 1 to 3 of groups two to five. This runs
        ' outside the Try, so a group shorter than four characters throws to the caller.
        For i As Short = 1 To 4
            kod = kod & ck(i).Substring(1, 3)
        Next

        nh = NazivHash()
        dh = DatumHash()
        Try
            If Asc(Prvi.Substring(1, 1)) >= 48 Or Asc(Prvi.Substring(1, 1)) <= 51 Then

                If Asc(Prvi.Substring(0, 1)) >= 48 Or Asc(Prvi.Substring(1, 1)) <= 80 Then

                    ' The second character of the first group chooses which group's first
                    ' character is compared. Their character codes must differ by 2 or 3, e.g. "A"
                    ' against "C" gives 67 - 65 = 2. Other values skip this check.
                    Select Case Prvi.Substring(1, 1)
                        Case 0
                            datum = Asc(drugi.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If datum < 2 Or datum > 3 Then Return False
                        Case 1
                            datum = Asc(treci.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If datum < 2 Or datum > 3 Then Return False
                        Case 2
                            datum = Asc(cetvrti.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If datum < 2 Or datum > 3 Then Return False
                        Case 3
                            datum = Asc(peti.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If datum < 2 Or datum > 3 Then Return False
                    End Select


                    ' For i = 0, 2, ..., 10, six hex byte pairs are checked: the kod byte XOR the
                    ' name-hash byte must equal the date-hash byte. For example, 1F (31) XOR 0A
                    ' (10) = 21, so dh must hold "15". A non-hex pair or a hash shorter than 12
                    ' characters throws, and False is returned.
                    For i As Integer = 0 To 10 Step 2


                        RegL = "&H" & kod.Substring(i, 2)
                        hash1 = "&H" & nh.Substring(i, 2)
                        datum = "&H" & dh.Substring(i, 2)

                        If (RegL Xor hash1) <> datum Then Return False 'ne odgovara lokalnom broju


                    Next
                End If

            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        ' Stores all five groups whole, concatenated; RegKeyString later re-splits them into
        ' groups of four characters.
        SpremiKod(ck(0) & ck(1) & ck(2) & ck(3) & ck(4))
        Return True
    End Function

    ''' <summary>
    ''' No Try here, so a non-alphanumeric character makes CodeString throw to the caller.
    ''' </summary>
    Public Sub SpremiKod(ByVal ck As String)
        Dim treba As String
        treba = CodeString(ck)
        My.Settings.A7 = treba

        My.Settings.Save()

    End Sub
    Public Sub SpremiClienthash(ByVal ck As String)
        Dim treba As String
        treba = CodeString(ck)
        My.Settings.A4 = treba

        My.Settings.Save()

    End Sub

#End Region

    ''' <summary>
    ''' Writes the length and name slots read by NazivDekod; the empty Catch discards any failure.
    ''' </summary>
    Public Sub ZapisiPomocNaziv(ByVal vel As String, ByVal nazivkod As String)

        Try
            My.Settings.A5 = CodeString(vel)
            My.Settings.A6 = CodeString(nazivkod)
            My.Settings.Save()
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Only digits and letters survive CodeString; any other character, such as a minus sign,
    ''' throws, the empty Catch swallows it, and A1 keeps its old value.
    ''' </summary>
    Public Sub ZapisiPomocDatum(ByVal datumticks As String)
        datumticks = datumticks.ToUpper
        Try
            My.Settings.A1 = CodeString(datumticks)
            My.Settings.Save()
        Catch ex As Exception
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Pads a one-digit count to two digits ("7" becomes "07") and codes only that padded count
    ''' into A8.
    ''' </summary>
    Public Sub ZapisiPomocDana(ByVal BrojPreostalihDana As String)
        Try
            Dim kod As String
            Dim nizzzz As String
            If BrojPreostalihDana.Length < 2 Then BrojPreostalihDana = "0" & BrojPreostalihDana
            Randomize()
            nizzzz = BrojPreostalihDana & Int(10 * Rnd()) & Int(10 * Rnd())
            kod = CodeString(BrojPreostalihDana)
            My.Settings.A8 = kod
            My.Settings.Save()
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Pads the count to two digits and appends two random digits, e.g. "5" becomes "05" plus "38".
    ''' A count of 100 or more puts three digits in front, and Brojpokretanja sees only the first
    ''' two.
    ''' </summary>
    Public Sub ZapisiPomocPokretanja(ByVal BrojPreostalihPokretanja As String)
        Try
            Dim kod As String
            Dim nizzzz As String
            If BrojPreostalihPokretanja.Length < 2 Then BrojPreostalihPokretanja = "0" & BrojPreostalihPokretanja
            Randomize()
            nizzzz = BrojPreostalihPokretanja & Int(10 * Rnd()) & Int(10 * Rnd())
            kod = CodeString(nizzzz)
            My.Settings.A9 = kod
            My.Settings.Save()
        Catch ex As Exception
        Finally

        End Try

    End Sub


    ''' <summary>
    ''' Writes "SERVER" or "CLIENT" coded into A11 for Server to compare.
    ''' </summary>
    Public Sub ZapisiServer(ByVal Server As Boolean)
        Try

            Dim x As String
            Dim kod As String
            If Server = True Then
                x = "SERVER"
            Else
                x = "CLIENT"
            End If
            kod = CodeString(x)
            My.Settings.A11 = kod
            My.Settings.Save()
        Catch ex As Exception
        Finally

        End Try

    End Sub

    Public Sub ZapisiPrviput(ByVal prvi As Integer)
        Try
            My.Settings.A12 = prvi
            My.Settings.Save()
        Catch ex As Exception
        Finally

        End Try
    End Sub

#Region " NE  treba izmjeniti ovo je bio eksperiment prilikom postavljanja i pozivanja dll"

    ''' <summary>
    ''' For i = 0, 3, ..., 45 (16 steps), keeps characters i and i + 1 and drops every third,
    ''' turning 47 or more input characters into 32. This method does not call Save, so A13 is saved
    ''' only when another writer saves the settings.
    ''' </summary>
    Public Sub ZapisiClassNazivHash(ByVal sh As String)
        'ovo je pisano za eksperiment 
        Dim x As String = ""

        For i As Integer = 0 To 46 Step 3
            x = x & sh.Substring(i, 1) & sh.Substring(i + 1, 1)
        Next
        My.Settings.A13 = CodeString(x)
    End Sub
#End Region
    ''' <summary>
    ''' Same two-of-three selection as ZapisiClassNazivHash, stored coded in A3 without a Save call;
    ''' DatumHash reads it back for the code check.
    ''' </summary>
    Public Sub ZapisiDatumHash(ByVal dh As String)
        Dim x As String = ""

        For i As Integer = 0 To 46 Step 3
            x = x & dh.Substring(i, 1) & dh.Substring(i + 1, 1)
        Next
        My.Settings.A3 = CodeString(x)

    End Sub

End Class
