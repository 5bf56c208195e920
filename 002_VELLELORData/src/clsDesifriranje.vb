Imports VELLELOR.Data.oEncrypt
Imports System.IO
''' <summary>
''' Reads and writes licence and registration data as fixed-offset bytes in the file Pomocni.dll
''' under direktorij; every method opens the file itself, and the readers return "0", 0, True or
''' today's date instead of throwing.
''' </summary>
Public Class clsDesifriranje
    ''' <summary>
    ''' Byte offsets into Pomocni.dll: 3 name-length digits at 0, 136 encrypted name bytes at 3, 25
    ''' tick digits at 141, 20 coded key characters at 168, day and launch digits at every second
    ''' byte from 190 and 196, server flag at 206, first-run byte at 207, and 16 client bytes every
    ''' third byte from 209.
    ''' </summary>
    Const pozKod As Integer = 168 'palete 19
    Dim pozSh As Integer
    Dim pozDh As Integer
    Const pozVelNazFirme As Integer = 0
    Const pozKodNazFirme As Integer = 3
    Const pozDatumTicks As Integer = 141
    Const pozBrDana As Integer = 190
    Const pozBrPokretanja As Integer = 196
    Const pozServer As Integer = 206
    Const pozPrvi As Integer = 207
    Const pozcLIENT As Integer = 209
    Const pozNazivHashClass As Integer = 9562
    Const pozDatumCashClass As Integer = 9628
    Const pozKombHashClass As Integer = 9694
    Const pozDanaClass As Integer = 9760
    Const pozPokretanjaClass As Integer = 9770
    Const pozKodClienta As Integer = 9780
    ''' <summary>
    ''' Indexed by the first digit that Verzija returns; see VerzijaString.
    ''' </summary>
    Public verzije() As String = {"Trial", "Single user", "5 users", "10 users", "Corporate"}
    ''' <summary>
    ''' The two tables have the same length; CodeString and DeCodeString map a character at index n
    ''' in one to index n in the other.
    ''' </summary>
    Dim DKarakteri As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Dim Karakteri As String = "ABCDE5678901234FGHIJKLMNOPQRSTUVWXYZ"
    Dim VerXOR As Short = 33
    Dim RegistryName As String = "Fendavel"
    Dim Datum(15) As Integer
    Dim Tvrtka(15) As Integer
    Dim NoviXOR(15) As String
    Dim kod12 As String
    Dim Kod(19) As String
    Dim v1 As String
    Dim v2 As String
    Dim v3 As String
    Dim pb As Integer = 48
    Dim zb As Integer = 57
    Dim pz As Integer = 65
    Dim zz As Integer = 90
    Dim _r As Integer

    Dim direktorij As String
    Public Enum GdjeClass As Integer
        FirmaHash
        DatumHash
        Kombinacija
        BrojDana
        BrojPokretanj
    End Enum
    ''' <summary>
    ''' Gives the character's index in Karakteri, or -1 if it is not there; Verzija builds its
    ''' digits from differences of these indexes.
    ''' </summary>
    Public ReadOnly Property KAsc(ByVal k As Char) As Integer
        Get
            Return Karakteri.IndexOf(k)
        End Get
    End Property
    ''' <summary>
    ''' Default property, so an instance indexed with an Integer returns a Karakteri character; an
    ''' index outside 0..35 throws.
    ''' </summary>
    Default Public ReadOnly Property KChr(ByVal k As Integer) As Char
        Get
            Return CChar(Karakteri.Substring(k, 1))
        End Get
    End Property
    Public ReadOnly Property DAsc(ByVal k As Char) As Integer
        Get
            Return DKarakteri.IndexOf(k)
        End Get
    End Property
    Public ReadOnly Property DChr(ByVal k As Integer) As Char
        Get
            Return CChar(DKarakteri.Substring(k, 1))
        End Get
    End Property
    ''' <summary>
    ''' Maps each character through DKarakteri, then Karakteri, then XOR 33, e.g. '0' is index 0,
    ''' becomes 'A' (65), and 65 Xor 33 = 96 is stored; any character outside DKarakteri gives index
    ''' -1 and Substring throws.
    ''' </summary>
    Public Function CodeString(ByVal str As String)
        str = str.ToUpper
        Dim newCharAsc As Integer
        Dim encStr As String
        For i As Integer = 0 To str.Length - 1
            newCharAsc = (Asc(KChr(DAsc(CChar(str.Substring(i, 1))))) Xor VerXOR)
            encStr = encStr & Chr(newCharAsc)
        Next
        Return encStr
    End Function
    ''' <summary>
    ''' Reverses CodeString: 96 Xor 33 = 65 is 'A', index 0 in Karakteri, giving '0'; empty input
    ''' returns Nothing because the return variable is never assigned.
    ''' </summary>
    Public Function DeCodeString(ByVal str As String)
        Dim newCharAsc As Integer
        Dim encStr As String
        Dim deCodedChar As String
        For i As Integer = 0 To str.Length - 1
            newCharAsc = Asc(str.Substring(i, 1)) Xor VerXOR
            encStr = Chr(newCharAsc)
            deCodedChar = DChr(KAsc(Chr(newCharAsc)))
            DeCodeString = DeCodeString & deCodedChar
        Next
    End Function
    ''' <summary>
    ''' Reads the 25 tick bytes and joins their decimal values, so bytes 6,3,8 give "638";
    ''' ZapisiPomocDatum stores each digit as its numeric value, so this rebuilds the written digit
    ''' string.
    ''' </summary>
    Public Function DatumTicks() As String
        Try
            Dim Datumnew As String = ""
            Dim newdatum As Integer
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 24
                br.BaseStream.Position = pozDatumTicks + i
                newdatum = br.ReadByte
                Datumnew &= newdatum
            Next i
            br.Close()
            fs.Close()
            Return Datumnew
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Same read as DatumTicks, with the digit string converted to a Long for DateTime.FromBinary;
    ''' any failure, including a missing file or a bad value, yields today's date.
    ''' </summary>
    Public Function DatumInst() As Date
        Try
            Dim Datumnew As String = ""
            Dim newdatum As Integer
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 24
                br.BaseStream.Position = pozDatumTicks + i
                newdatum = br.ReadByte
                Datumnew &= newdatum
            Next i
            br.Close()
            fs.Close()
            Dim dateinst As DateTime = DateTime.FromBinary(Datumnew)
            Return dateinst.Date

        Catch ex As Exception
            Return Now.Date
        End Try

    End Function
    ''' <summary>
    ''' MD5 of the tick digit string via oEncrypt; UpisivanjeProvjerakoda strips hyphens from the
    ''' result and reads hex pairs from it, and a failure returns "0".
    ''' </summary>
    Public Function DatumHash() As String
        Try
            Dim Datumnew As String = ""
            Dim newdatum As Integer
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 24
                br.BaseStream.Position = pozDatumTicks + i
                newdatum = br.ReadByte
                Datumnew &= newdatum
            Next i
            br.Close()
            fs.Close()
            Return oEncrypt.EncryptMD5(Datumnew)
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Builds 16 two-digit uppercase hex values from every third byte starting at pozcLIENT, joined
    ''' with hyphens, e.g. bytes 10 and 255 give "0A-FF"; it has no Try, so I/O errors reach the
    ''' caller.
    ''' </summary>
    Public Function ClientHash() As String
        Dim hexStr As String
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Dim brojevi As String = ""
        Dim cifra As Integer = 0
        For i As Short = 0 To 45 Step 3
            br.BaseStream.Position = pozcLIENT + i
            hexStr = Hex(br.BaseStream.ReadByte)
            ' Hex drops leading zeros, so single digits are padded to keep every group two
            ' characters wide.
            If hexStr.Length < 2 Then
                hexStr = "0" & hexStr
            End If
            brojevi += hexStr
            If i < 45 Then
                brojevi += "-"
            End If
        Next i

        br.Close()
        fs.Close()
        Return brojevi
    End Function
    ''' <summary>
    ''' MD5 of the 136 stored name bytes read as characters; the name must already have been written
    ''' by ZapisiPomocNaziv for the hash to match the one the code was made from.
    ''' </summary>
    Public Function NazivHash() As String
        Try
            Dim vel As Integer
            Dim nazivkod As String = ""
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 135 'svi su jednake duljine
                br.BaseStream.Position = pozKodNazFirme + i
                vel = br.ReadByte
                nazivkod += Chr(vel)
            Next i
            br.Close()
            fs.Close()
            Return oEncrypt.EncryptMD5(nazivkod)
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' The three length bytes hold one digit value each, so 0,4,2 becomes "042", and the decrypted
    ''' name is cut to 42 characters; a name shorter than the stored length throws and returns "0".
    ''' </summary>
    Public Function NazivDekod() As String
        Dim vel As Integer
        Dim velS As String
        Dim nazivkod As String
        Try
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 2 'svi su jednake duljine
                br.BaseStream.Position = pozVelNazFirme + i
                vel = br.ReadByte
                velS &= vel
            Next i
            For i As Short = 0 To 135 'svi su jednake duljine
                br.BaseStream.Position = pozKodNazFirme + i
                vel = br.ReadByte
                nazivkod += Chr(vel)
            Next i
            br.Close()
            fs.Close()
            Dim naziv As String = oEncrypt.DecryptSHA(nazivkod)
            Return naziv.Substring(0, velS)
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Returns the 20 stored key characters decoded back with DeCodeString, the form Verzija
    ''' expects.
    ''' </summary>
    Public Function RegKey() As String
        Try
            Dim registrykod As String
            Dim zaDekodiranje As String = ""
            Dim BrojKodaVerzija As Integer
            Dim direktorij2 As String = direktorij
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 19
                br.BaseStream.Position = pozKod + i
                BrojKodaVerzija = br.ReadByte
                zaDekodiranje += Chr(BrojKodaVerzija)
            Next i
            br.Close()
            fs.Close()
            registrykod = DeCodeString(zaDekodiranje)
            Return registrykod
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same decode as RegKey, then split into five groups of four at offsets 0, 4, 8, 12 and 16
    ''' with hyphens between them, e.g. "ABCD-EFGH-IJKL-MNOP-QRST".
    ''' </summary>
    Public Function RegKeyString() As String
        Try
            Dim registrykod As String
            Dim string12 As String = ""
            Dim BrojKodaVerzija As Integer
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            For i As Short = 0 To 19
                br.BaseStream.Position = pozKod + i
                BrojKodaVerzija = br.ReadByte
                string12 += Chr(BrojKodaVerzija)
            Next i
            string12 = DeCodeString(string12)
            registrykod = ""
            For i As Integer = 0 To 16 Step 4
                registrykod += string12.Substring(i, 4)
                If i < 16 Then
                    registrykod += "-"
                End If
            Next i
            br.Close()
            fs.Close()
            Return registrykod
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' The count is stored as digit characters at pozBrDana and pozBrDana+2 as tens and units, so
    ''' '0' and '7' give 7; a non-digit byte fails conversion and returns 0.
    ''' </summary>
    Public Function BrojDana() As Integer
        Try
            Dim ukupnoDana As Integer
            Dim Brojbroj As Integer
            Dim brojbroj2 As String = ""
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            br.BaseStream.Position = pozBrDana
            brojbroj2 = Chr(br.ReadByte) 'ukupni broj preostalih dana
            ukupnoDana = Convert.ToInt16(brojbroj2) * 10
            br.BaseStream.Position = pozBrDana + 2
            brojbroj2 = Chr(br.ReadByte) 'od preostalih dana sasvim desno
            ukupnoDana += Convert.ToInt16(brojbroj2)
            br.Close()
            fs.Close()
            Return ukupnoDana
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same two-digit layout as BrojDana, read from pozBrPokretanja and pozBrPokretanja+2.
    ''' </summary>
    Public Function Brojpokretanja() As Integer
        Try
            Dim broj As Integer
            Dim Brojbroj As Integer
            Dim brojbroj2 As String = ""
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            br.BaseStream.Position = pozBrPokretanja
            brojbroj2 = Chr(br.ReadByte) 'ukupni broj preostalih pokretanja
            broj = Convert.ToInt16(brojbroj2) * 10
            br.BaseStream.Position = pozBrPokretanja + 2
            brojbroj2 = Chr(br.ReadByte) 'od preostalih pokretanja sasvim desno
            broj += Convert.ToInt16(brojbroj2)
            br.Close()
            fs.Close()
            Return broj
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Reads characters 1 and 2 as tens and units, so "105" gives 5; a string shorter than 3
    ''' characters or holding non-digits throws to the caller.
    ''' </summary>
    Public Function BrojLicenci(ByVal ver As String) As Integer
        Dim brLic As Integer = CInt(ver.Substring(1, 1)) * 10
        brLic += CInt(ver.Substring(2, 1))
        Return brLic
    End Function
    ''' <summary>
    ''' Character 1 of the decoded key selects which four-character group holds the digits; each
    ''' digit is the Karakteri index of that group's character minus the index of a key character at
    ''' 0, 2 or 3.
    ''' </summary>
    Public Function Verzija(ByVal kod As String) As String
        Dim brLicenci As Integer = KAsc(kod.Substring(1, 1))
        ' E.g. kod(1)='B' gives 1, so the first digit is KAsc(kod(8)) - KAsc(kod(0)); with 'C' and
        ' 'A' that is 2 - 0 = "2".
        Dim zaBrojLicenci As Integer = KAsc(kod.Substring((brLicenci + 1) * 4, 1)) - KAsc(kod.Substring(0, 1))
        Dim Vers As String = zaBrojLicenci
        ' The groups read for digits two and three wrap around the key: selector 2 reads groups 3,
        ' 4 and 1, selector 3 reads groups 4, 1 and 2. Any other selector returns only the first
        ' difference, and values of 4 or more make Substring throw.
        Select Case brLicenci
            Case 0
                zaBrojLicenci = KAsc(kod.Substring((brLicenci + 2) * 4, 1)) - KAsc(kod.Substring(2, 1))
                Vers &= zaBrojLicenci
                zaBrojLicenci = KAsc(kod.Substring((brLicenci + 3) * 4, 1)) - KAsc(kod.Substring(3, 1))
                Vers &= zaBrojLicenci
            Case 1
                zaBrojLicenci = KAsc(kod.Substring((brLicenci + 2) * 4, 1)) - KAsc(kod.Substring(2, 1))
                Vers &= zaBrojLicenci
                zaBrojLicenci = KAsc(kod.Substring((brLicenci + 3) * 4, 1)) - KAsc(kod.Substring(3, 1))
                Vers &= zaBrojLicenci
            Case 2
                zaBrojLicenci = KAsc(kod.Substring((brLicenci + 2) * 4, 1)) - KAsc(kod.Substring(2, 1))
                Vers &= zaBrojLicenci
                zaBrojLicenci = KAsc(kod.Substring(4, 1)) - KAsc(kod.Substring(3, 1))
                Vers &= zaBrojLicenci
            Case 3
                zaBrojLicenci = KAsc(kod.Substring(4, 1)) - KAsc(kod.Substring(2, 1))
                Vers &= zaBrojLicenci
                zaBrojLicenci = Asc(kod.Substring(8, 1)) - Asc(kod.Substring(3, 1))
                zaBrojLicenci = KAsc(kod.Substring(8, 1)) - KAsc(kod.Substring(3, 1))
                Vers &= zaBrojLicenci
        End Select
        Return Vers
    End Function
    ''' <summary>
    ''' The flag is true only when the byte equals 32, the value ZapisiServer writes for True; a
    ''' read failure also gives True.
    ''' </summary>
    Public Function Server() As Boolean
        Try
            Dim _Server As Integer
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            br.BaseStream.Position = pozServer
            _Server = br.ReadByte

            br.Close()
            fs.Close()

            If _Server = 32 Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return True
        End Try
    End Function
    ''' <summary>
    ''' Returns the raw byte 0..255; on failure it shows the message and returns 1801, which no
    ''' stored byte can equal, so callers can tell the cases apart.
    ''' </summary>
    Public Function PrviPut() As Integer
        Try
            Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
            Dim br As New BinaryReader(fs)
            Dim first As Integer

            br.BaseStream.Position = pozPrvi
            first = br.ReadByte
            br.Close()
            fs.Close()

            Return first
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 1801
        End Try

    End Function

    ''' <summary>
    ''' Takes the first digit of Verzija as an index into verzije, e.g. "105" gives "Single user"; a
    ''' digit of 5 or more, or any error, returns "0".
    ''' </summary>
    Public Function VerzijaString() As String
        Try
            Dim ss1 As String
            Dim ss2 As String

            ss1 = Verzija(RegKey)
            ss2 = ss1.Substring(0, 1)
            Return verzije(ss2)

        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Checks a five-group code typed by the user; on success it stores all five groups through
    ''' SpremiKod and returns True, otherwise it returns False.
    ''' </summary>
    Function UpisivanjeProvjerakoda(ByVal Prvi As String, ByVal drugi As String, ByVal treci As String, ByVal cetvrti As String, ByVal peti As String) As Boolean
        Dim Kodovi(4) As String
        Dim SadKombinacijahash As String = ""
        Dim NewNonceKombHash As String
        Dim Ndana As String
        Dim DaneRazlika As Short
        Dim vrijednostKodaFont1 As Short
        Dim NonceH As Short
        Dim DatumC As Short
        Kodovi(0) = Prvi.ToUpper
        Kodovi(1) = drugi.ToUpper
        Kodovi(2) = treci.ToUpper
        Kodovi(3) = cetvrti.ToUpper
        Kodovi(4) = peti.ToUpper
        ' Takes characters 1..3 of groups two to five, 12 characters forming six hex pairs; a
        ' group shorter than four characters throws here, outside the Try.
        For i As Short = 1 To 4
            SadKombinacijahash += Kodovi(i).Substring(1, 3)
        Next
        ' Both hashes come from the stored name and date, so ZapisiPomocNaziv and ZapisiPomocDatum
        ' must run before a code can pass.
        NewNonceKombHash = NazivHash()
        NewNonceKombHash = NewNonceKombHash.Replace("-", "")
        Ndana = DatumHash()
        Ndana = Ndana.Replace("-", "")
        Try
            If Asc(Prvi.Substring(1, 1)) >= 48 Or Asc(Prvi.Substring(1, 1)) <= 51 Then
                If Asc(Prvi.Substring(0, 1)) < 48 And Asc(Prvi.Substring(1, 1)) > 80 Then
                    Return False
                End If
                ' The digit at position 1 of the first group selects which later group's first
                ' character must be 2 or 3 character codes above the first group's first
                ' character, e.g. 'A' and 'C' differ by 2.
                Select Case Prvi.Substring(1, 1)
                    Case "0"
                        vrijednostKodaFont1 = Asc(drugi.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                        If vrijednostKodaFont1 < 2 Or vrijednostKodaFont1 > 3 Then
                            Return False
                        End If
                    Case "1"
                        vrijednostKodaFont1 = Asc(treci.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                        If vrijednostKodaFont1 < 2 Or vrijednostKodaFont1 > 3 Then
                            Return False
                        End If
                    Case "2"
                        vrijednostKodaFont1 = Asc(cetvrti.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                        If vrijednostKodaFont1 < 2 Or vrijednostKodaFont1 > 3 Then
                            Return False
                        End If
                    Case "3"
                        vrijednostKodaFont1 = Asc(peti.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                        If vrijednostKodaFont1 < 2 Or vrijednostKodaFont1 > 3 Then
                            Return False
                        End If
                End Select
                ' For each of the six pairs, combination Xor name hash must equal the date hash,
                ' e.g. &H3F Xor &HA1 = &H9E; a non-hex character or a hash that failed as "0"
                ' throws and gives False.
                For i As Integer = 0 To 10 Step 2
                    NonceH = "&H" & SadKombinacijahash.Substring(i, 2)
                    DatumC = "&H" & NewNonceKombHash.Substring(i, 2)
                    DaneRazlika = "&H" & Ndana.Substring(i, 2)
                    If (NonceH Xor DatumC) <> DaneRazlika Then
                        Return False
                    End If
                Next
            Else
                Return False

            End If
        Catch ex As Exception
            Return False
        End Try
        ' Stores the upper-cased groups concatenated, so the five groups must total at least 20
        ' characters, all in DKarakteri.
        Me.SpremiKod(Kodovi(0) & Kodovi(1) & Kodovi(2) & Kodovi(3) & Kodovi(4))
        Return True
    End Function
    ''' <summary>
    ''' Encodes with CodeString and writes the first 20 characters at pozKod, where RegKey reads
    ''' them back; errors are not caught here.
    ''' </summary>
    Public Sub SpremiKod(ByVal ck As String)
        ck = CodeString(ck)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        For i As Short = 0 To 19 'palete 19
            br.BaseStream.Position = pozKod + i
            br.BaseStream.WriteByte(Asc(ck.Substring(i, 1)))
        Next i
        br.Close()
        fs.Close()
    End Sub
    ''' <summary>
    ''' Expects the hyphenated form ClientHash returns, at least 47 characters: 16 hex pairs read
    ''' every third character. Each pair becomes one character, written at pozcLIENT + i, and i / 3
    ''' walks clseed in order.
    ''' </summary>
    Public Sub SpremiClienthash(ByVal ck As String)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Dim clseed As String = ""
        For i As Integer = 0 To 46 Step 3
            clseed += Chr(CInt("&H" & ck.Substring(i, 2)))
        Next
        For i As Short = 0 To 45 Step 3
            br.BaseStream.Position = pozcLIENT + i
            br.BaseStream.WriteByte(Asc(clseed.Substring(i / 3, 1)))
        Next i
        br.Close()
        fs.Close()
    End Sub

    ''' <summary>
    ''' vel must be three digit characters, each written as its numeric value (as NazivDekod reads
    ''' it), and nazivkod at least 136 characters; a shorter input stops writing partway and returns
    ''' silently.
    ''' </summary>
    Public Sub ZapisiPomocNaziv(ByVal vel As String, ByVal nazivkod As String)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Try
            For i As Short = 0 To 2 'svi su jednake duljine
                br.BaseStream.Position = pozVelNazFirme + i
                br.BaseStream.WriteByte(vel.Substring(i, 1))
            Next i
            For i As Short = 0 To 135 'svi su jednake duljine
                br.BaseStream.Position = pozKodNazFirme + i
                br.BaseStream.WriteByte(Asc(nazivkod.Substring(i, 1)))
            Next i
        Catch ex As Exception
            Exit Sub
        Finally
            br.Close()
            fs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Each of the 25 digit characters is written as its numeric value, which is how DatumTicks
    ''' rebuilds the string; input shorter than 25 characters ends the write partway without error.
    ''' </summary>
    Public Sub ZapisiPomocDatum(ByVal datumticks As String)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Try
            For i As Short = 0 To 24 'datum broj ticka kod provjere
                br.BaseStream.Position = pozDatumTicks + i
                br.BaseStream.WriteByte(datumticks.Substring(i, 1))
            Next i

        Catch ex As Exception
            Exit Sub
        Finally
            br.Close()
            fs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Writes the same coded 20-character block at pozKod as SpremiKod.
    ''' </summary>
    Public Sub ZapisiPomocRegNo(ByVal ck As String)
        ck = CodeString(ck)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        For i As Short = 0 To 19 'palete 19
            br.BaseStream.Position = pozKod + i
            br.BaseStream.WriteByte(Asc(ck.Substring(i, 1)))
        Next i
        br.Close()
        fs.Close()
    End Sub
    ''' <summary>
    ''' The seed is the count followed by two random digits, so "07" becomes e.g. "0742", and its
    ''' first four characters go to every second byte from pozBrDana; BrojDana reads only the first
    ''' two, so the count should be two digits.
    ''' </summary>
    Public Sub ZapisiPomocDana(ByVal BrojPreostalihDana As String)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Try
            Dim velljn As String
            Dim seed As String
            Dim brDanaSad As String
            Randomize()
            seed = BrojPreostalihDana & Int(10 * Rnd()) & Int(10 * Rnd())
            velljn = 0
            For i As Short = 0 To 6 Step 2
                br.BaseStream.Position = pozBrDana + i
                br.BaseStream.WriteByte(Asc(seed.Substring(velljn, 1)) & vbNullChar)
                velljn = velljn + 1
            Next i

        Catch ex As Exception
            Exit Sub
        Finally
            br.Close()
            fs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Same layout as ZapisiPomocDana, at every second byte from pozBrPokretanja; Brojpokretanja
    ''' reads the first two seed characters.
    ''' </summary>
    Public Sub ZapisiPomocPokretanja(ByVal BrojPreostalihPokretanja As String)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Try
            Dim velljn As Short
            Dim seed As String
            Dim broj As String
            Randomize()
            seed = BrojPreostalihPokretanja & Int(10 * Rnd()) & Int(10 * Rnd())
            velljn = 0
            For i As Short = 0 To 6 Step 2
                br.BaseStream.Position = pozBrPokretanja + i
                br.BaseStream.WriteByte(Asc(seed.Substring(velljn, 1)) & vbNullChar)
                velljn = velljn + 1
            Next i

        Catch ex As Exception
            Exit Sub
        Finally
            br.Close()
            fs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' True writes 32; False writes 33 + Rnd()*100 rounded, which lies in 33..133 and can never be
    ''' 32, so Server reads it as False.
    ''' </summary>
    Public Sub ZapisiServer(ByVal Server As Boolean)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Try
            Dim vall As Integer
            Dim ver As Integer
            Randomize()
            vall = 32
            If Not Server Then
                vall = 33 + Rnd() * 100
            End If

            br.BaseStream.Position = pozServer
            br.BaseStream.WriteByte(vall)
        Catch ex As Exception
            Exit Sub
        Finally
            br.Close()
            fs.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The value is written as a single byte, so only 0..255 can be stored; larger values throw,
    ''' and the method returns without writing.
    ''' </summary>
    Public Sub ZapisiPrviput(ByVal prvi As Integer)
        Dim fs As New FileStream(direktorij & "Pomocni.dll", FileMode.Open, FileAccess.ReadWrite)
        Dim br As New BinaryReader(fs)
        Try
            Dim ver As Integer
            Dim datph As Integer
            datph = prvi / 100
            ver = prvi - 1800
            br.BaseStream.Position = pozPrvi
            br.BaseStream.WriteByte(prvi)
        Catch ex As Exception
            Exit Sub
        Finally
            br.Close()
            fs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' GetDirectoryRoot gives the root of the current drive, e.g. "C:\", so every file method uses
    ''' "C:\VELLELORDatabase\Pomocni.dll".
    ''' </summary>
    Public Sub New()
        direktorij = Directory.GetDirectoryRoot(Directory.GetCurrentDirectory())
        direktorij += "VELLELORDatabase\"
    End Sub
End Class
