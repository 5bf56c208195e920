Imports Microsoft.Win32
Imports System.Windows.Forms
Partial Public Class clsConfig
    'prvi registry kada se instalira poputa program je sa vrijednostima
    ' d = datum i vrijeme poputanja u sekundama

    'registry nije sigurna lokacija zbog toga je potrebno RegNo spremiti u fajl
    ' ali radi sigurnosti za prvo vrijeme RegNo se spremi u registry s gigantskom vrijednoscu.
    Private Shared brpokretanjareg, brdanareg As Integer
    ''' <summary>
    ''' Name of the HKEY_LOCAL_MACHINE\Software subkey that the Valvavia registry writers fill.
    ''' </summary>
    Private regValvavia As String = "Valvavia Bussines Solutions Ltd."

    ''' <summary>
    ''' Brings the trial day and launch counts from the file and the registry to the smaller of the
    ''' two. If reading the registry throws, for instance because the values are not there yet, the
    ''' current file values are written there and read again.
    ''' </summary>
    Private Shared Sub Trial()

        Try
            Call ProcitajTrialRegistry()
        Catch ex As Exception
            'ovaj datum ima poseban kod
            UpisiUregistry(_DatumTiks, _BrDana, _BrPokretanja)

            Call ProcitajTrialRegistry()

        End Try

        ' Both sides end at the minimum: file 30 and registry 25 give 25 for both, file 20 and
        ' registry 25 give 20. Only the in-memory copies change here; nothing is written back.
        If _BrDana > brdanareg Then
            _BrDana = brdanareg
        Else
            brdanareg = _BrDana
        End If

        If _BrPokretanja > brpokretanjareg Then
            _BrPokretanja = brpokretanjareg
        Else
            brpokretanjareg = _BrPokretanja
        End If

    End Sub

    Private Shared Sub ProcitajTrialRegistry()
        Dim podmjena As String
        Dim regClient As RegistryKey
        regClient = Registry.CurrentUser.OpenSubKey("Software", True)
        ' Opening Software writable and calling CreateSubKey makes sure the subkey exists before
        ' it is reopened read-only below.
        regClient = regClient.CreateSubKey(RegistryName)
        ' One backslash: Windows reads "\\" as one, Mono's registry opens another copy of the key.
        regClient = Registry.CurrentUser.OpenSubKey("Software\" & RegistryName)
        podmjena = regClient.GetValue("Cda", "").ToString
        ' The first two characters are random padding from UpisiUregistry and are dropped before
        ' DeCodeString. A missing value gives an empty string, Remove(0, 2) then throws, and Trial
        ' treats that as a first run.
        brpokretanjareg = clsConfig.DeCodeString(regClient.GetValue("Cpp", "").ToString.Remove(0, 2))
        brdanareg = clsConfig.DeCodeString(regClient.GetValue("Cdd", "").ToString.Remove(0, 2))
        regClient.Close()

    End Sub

    ''' <summary>
    ''' Reads one value from HKEY_LOCAL_MACHINE\Software\RegistryIme\RegistryPodIme, returning
    ''' "Nulka" when the value is absent. Opening Software for writing under that hive needs
    ''' administrative rights, and if the RegistryPodIme subkey does not exist OpenSubKey returns
    ''' Nothing and GetValue throws.
    ''' </summary>
    Public Function ProcitajRegistry(ByVal Rgdje As String, ByVal RegistryIme As String, ByVal RegistryPodIme As String) As String
        Dim regClient2 As RegistryKey
        regClient2 = Registry.LocalMachine.OpenSubKey("Software", True)
        regClient2 = regClient2.CreateSubKey(RegistryIme)
        regClient2 = Registry.LocalMachine.OpenSubKey("Software" & "\\" & RegistryIme & "\\" & RegistryPodIme)
        Return regClient2.GetValue(Rgdje, "Nulka").ToString

    End Function

    Public Shared Sub UpisiUregistry(ByVal dat1 As Object, ByVal brdana1 As Object, ByVal brpokretanja1 As Object)
        Dim bd, bp As String

        ' Int(35 * Rnd()) gives 0 to 34, so the two padding characters come from the first 35
        ' Karakteri characters; they carry no data and are stripped on read.
        bd = Karakteri.Substring(Int(35 * Rnd()), 1) & Karakteri.Substring(Int(35 * Rnd()), 1) & clsConfig.CodeString(brdana1.ToString)
        bp = Karakteri.Substring(Int(35 * Rnd()), 1) & Karakteri.Substring(Int(35 * Rnd()), 1) & clsConfig.CodeString(brpokretanja1.ToString)

        Dim regClient1 As RegistryKey
        regClient1 = Registry.CurrentUser.OpenSubKey("Software", True)
        regClient1 = regClient1.CreateSubKey(RegistryName)

        ' Cda keeps the date value unencoded; only the two counts are padded and encoded.
        regClient1.SetValue("Cda", dat1)
        regClient1.SetValue("Cdd", bd)
        regClient1.SetValue("Cpp", bp)
        regClient1.Close()

    End Sub

    ''' <summary>
    ''' Writes the date and both counts to a Trial subkey of the Valvavia key under
    ''' HKEY_LOCAL_MACHINE\Software, creating the keys as needed. It is an instance method, so
    ''' callers need a clsConfig object, whose constructor runs the file routines.
    ''' </summary>
    Public Sub UpisiValvaviaTrialUregistry(ByVal dat, ByVal brdana, ByVal brpokretanja)
        Dim regClient2 As RegistryKey
        regClient2 = Registry.LocalMachine.OpenSubKey("Software", True)
        regClient2 = regClient2.CreateSubKey(regValvavia)
        regClient2 = regClient2.CreateSubKey("Trial")
        regClient2.SetValue("Dat", dat)
        regClient2.SetValue("BrDan", brdana)
        regClient2.SetValue("BrPokr", brpokretanja)
        regClient2.Close()

    End Sub
    ''' <summary>
    ''' Writes the hash, version, client and registration values directly under the Valvavia key.
    ''' </summary>
    Public Sub UpisiValvaviaUregistry(ByVal Dh As String, ByVal Nh As String, ByVal Version As String, ByVal Client As String, ByVal reg As String)
        Dim regClient2 As RegistryKey
        regClient2 = Registry.LocalMachine.OpenSubKey("Software", True)
        regClient2 = regClient2.CreateSubKey(regValvavia)
        regClient2.SetValue("Dh", Dh)
        regClient2.SetValue("Nh", Nh)
        regClient2.SetValue("Version", Version)
        regClient2.SetValue("Client", Client)
        regClient2.SetValue("Reg", reg)
        regClient2.Close()

    End Sub

    Private Sub UpisiRegistry(ByVal RegistryIme As String, ByVal Rgdje As String, ByVal Value As String)
        Dim regClient1 As RegistryKey
        regClient1 = Registry.LocalMachine.OpenSubKey("Software", True)
        regClient1 = regClient1.CreateSubKey(RegistryIme)
        regClient1.SetValue(Rgdje, Value)
        regClient1.Close()

    End Sub

    ''' <summary>
    ''' Builds the short checksum behind sh from the first row's KratkiNazivFirme: the name is
    ''' padded to 100 characters with the digits 0 to 9 repeated, then hashed with EncryptSHA and
    ''' that result with EncryptMD5. Any failure, including an empty table where First throws, shows
    ''' the message and returns "0".
    ''' </summary>
    Private Shared Function skod() As String
        Dim rez As String
        Try
            Dim ds As New VELLELOR_DatabaseDataSet
            Dim brojac, duzina As Integer
            Dim duzinaText, naziv As String
            Dim adapter As New VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter

            adapter.Fill(ds.tblVELLELOROsnovno)
            duzina = ds.tblVELLELOROsnovno.First.KratkiNazivFirme.Length
            duzinaText = duzina
            If duzina < 100 Then
                duzinaText = "0" & duzinaText
                If duzina < 10 Then
                    duzinaText = "0" & duzinaText
                End If
            End If

            brojac = 0
            naziv = ds.tblVELLELOROsnovno.First.KratkiNazivFirme.ToString
            If duzina < 100 Then
                ' For "ABC", length 3, i runs 3 to 99 and appends 97 digits: nine runs of
                ' 0123456789 then 0123456, giving exactly 100 characters. Names of 100 characters
                ' or more are hashed as they are.
                For i As Integer = duzina To 99
                    naziv &= brojac
                    brojac += 1
                    If brojac > 9 Then brojac = 0
                Next
            End If

            naziv = oEncrypt.EncryptSHA(naziv)
            rez = oEncrypt.EncryptMD5(naziv)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            rez = 0
        End Try
        Return rez
    End Function

    ''' <summary>
    ''' Accepts a five-group key if ProvjeraKoda passes; otherwise applies a second check on the
    ''' distance between group first characters and ties the key to sh and dh. Either way a passing
    ''' key is stored uppercased in RegNo and saved through UpisiFile.
    ''' </summary>
    Public Shared Function UpisivanjeProvjerakoda(ByVal Prvi As String, ByVal drugi As String, ByVal treci As String, ByVal cetvrti As String, ByVal peti As String) As Boolean
        Dim dKontrola, sKontrola As String
        Dim razlika As Short
        Dim hexNiz, hexS, hexD As Short

        If ProvjeraKoda(Prvi, drugi, treci, cetvrti, peti) Then
            RegNo = Prvi & drugi & treci & cetvrti & peti
            UpisiFile()
            Return True
        End If

        Dim dijelovi(4) As String
        Dim niz As String = ""
        dijelovi(0) = Prvi.ToUpper
        dijelovi(1) = drugi.ToUpper
        dijelovi(2) = treci.ToUpper
        dijelovi(3) = cetvrti.ToUpper
        dijelovi(4) = peti.ToUpper

        For i As Short = 1 To 4
            ' Characters 1 to 3 of groups two to five give twelve characters, read below as six
            ' hex bytes.
            niz &= dijelovi(i).Substring(1, 3)
        Next

        sKontrola = sh
        sKontrola = sKontrola.Replace("-", "")
        dKontrola = dh
        dKontrola = dKontrola.Replace("-", "")

        Try
            If Asc(Prvi.Substring(1, 1)) >= 48 Or Asc(Prvi.Substring(1, 1)) <= 51 Then
                If Asc(Prvi.Substring(0, 1)) >= 48 Or Asc(Prvi.Substring(1, 1)) <= 80 Then
                    ' The second character of the first group is compared with 0 to 3 as a number;
                    ' non-numeric text throws and the Catch returns False. The ASCII distance from
                    ' the first group's first character to the first character of the group it
                    ' selects must be 2 or 3: "A" to "C" is 67 - 65 = 2.
                    Select Case Prvi.Substring(1, 1)
                        Case 0
                            razlika = Asc(drugi.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 3 Then Return False
                        Case 1
                            razlika = Asc(treci.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 3 Then Return False
                        Case 2
                            razlika = Asc(cetvrti.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 3 Then Return False
                        Case 3
                            razlika = Asc(peti.Substring(0, 1)) - Asc(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 3 Then Return False
                    End Select

                    For j As Integer = 0 To 10 Step 2
                        ' CShort on "&H" plus two characters throws on non-hex text, which ends in
                        ' False; hashes shorter than twelve characters after removing dashes also
                        ' throw.
                        hexNiz = CShort("&H" & niz.Substring(j, 2))
                        hexS = CShort("&H" & sKontrola.Substring(j, 2))
                        hexD = CShort("&H" & dKontrola.Substring(j, 2))
                        If (hexNiz Xor hexS) <> hexD Then Return False
                    Next
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        RegNo = dijelovi(0) & dijelovi(1) & dijelovi(2) & dijelovi(3) & dijelovi(4)
        UpisiFile()
        Return True
    End Function

    ''' <summary>
    ''' Validates a five-group key without saving it. RegNo is set to the uppercased key first
    ''' because Verzija reads RegNo. The Verzija digits set the product type and license count, a
    ''' checksum character is checked at a position chosen by the first group, and the twelve middle
    ''' characters must XOR one hash into another.
    ''' </summary>
    Public Shared Function ProvjeraKoda(ByVal Prvi As String, ByVal drugi As String, ByVal treci As String, ByVal cetvrti As String, ByVal peti As String) As Boolean
        Dim suma As Integer
        Dim hashD, hashS As String
        Dim gen As New Generator
        Dim znakM, znakO, znakP As String
        Dim razlika As Short
        Dim stariRegNo As String
        Dim dijelovi(4) As String
        Dim kontrolniZnak As String
        Dim niz As String = ""
        dijelovi(0) = Prvi.ToUpper
        dijelovi(1) = drugi.ToUpper
        dijelovi(2) = treci.ToUpper
        dijelovi(3) = cetvrti.ToUpper
        dijelovi(4) = peti.ToUpper
        Dim verzijaKod, verZnak1 As String
        Dim tip As Integer
        Dim verZnak2 As String
        Dim brLic As Integer
        Dim verZnak3 As String
        Dim hexNiz, hexS, hexD As Short

        RegNo = dijelovi(0) & dijelovi(1) & dijelovi(2) & dijelovi(3) & dijelovi(4)
        verzijaKod = Verzija()

        For i As Short = 1 To 4
            niz &= dijelovi(i).Substring(1, 3)
        Next

        stariRegNo = RegNo
        RegNo = dijelovi(0) & dijelovi(1) & dijelovi(2) & dijelovi(3) & dijelovi(4)

        ' Asc - 48 turns each Verzija digit into a Karakteri position: "305" gives "D", "A" and
        ' "5", which KAsc turns back into 3, 0 and 5 below.
        verZnak1 = Karakteri.Substring(Asc(Verzija.Substring(0, 1)) - 48, 1)
        verZnak2 = Karakteri.Substring(Asc(Verzija.Substring(1, 1)) - 48, 1)
        verZnak3 = Karakteri.Substring(Asc(Verzija.Substring(2, 1)) - 48, 1)

        znakP = Karakteri.Substring(gen(verZnak1) + gen(dijelovi(0).Substring(0, 1)), 1)
        znakM = Karakteri.Substring(gen(verZnak2) + gen(dijelovi(0).Substring(2, 1)), 1)
        znakO = Karakteri.Substring(gen(verZnak3) + gen(dijelovi(0).Substring(3, 1)), 1)

        ' Sum of the seven gen values taken modulo 36 and mapped to one Karakteri character; only
        ' the tip 7 branch uses it.
        kontrolniZnak = Karakteri.Substring((gen(dijelovi(0).Substring(0, 1)) + gen(dijelovi(0).Substring(1, 1)) + gen(dijelovi(0).Substring(2, 1)) + gen(dijelovi(0).Substring(3, 1)) + gen(znakP) + gen(znakM) + gen(znakO)) Mod 36, 1)

        RegNo = stariRegNo

        If Not IsNumeric(KAsc(verZnak1)) Then Return False
        If Not IsNumeric(KAsc(verZnak2) & KAsc(verZnak3)) Then Return False

        tip = KAsc(verZnak1)
        ' Concatenating the two positions gives the license count as text, so 0 and 5 give "05",
        ' converted to 5.
        brLic = KAsc(verZnak2) & KAsc(verZnak3)

        ' Each accepted tip needs one exact count: 1, 2 and 6 need 0, 3 needs 5, 4 needs 10, 5
        ' needs 99 and 7 needs 7. So tip 3, shown by Version as verzije(2) "5 users", passes only
        ' with a count of 5; tip 0 and anything else fail.
        Select Case tip
            Case 0
                Return False
            Case 1
                If brLic > 0 Then Return False
            Case 2
                If brLic > 0 Then Return False
            Case 3
                If brLic > 5 Or brLic < 5 Then Return False
            Case 4
                If brLic > 10 Or brLic < 10 Then Return False
            Case 5
                If brLic > 99 Or brLic < 99 Then Return False
            Case 6
                If brLic > 0 Then Return False
            Case 7
                If brLic > 7 Or brLic < 7 Then Return False
            Case Else
                Return False
        End Select

        ' Type 7 keys are checked against fixed hashes of the checksum character and a constant
        ' word, so they do not depend on the company name or install ticks; other types use sh and
        ' dh.
        If tip = 7 And brLic = 7 Then
            hashD = oEncrypt.EncryptMD5(kontrolniZnak)
            hashD = hashD.Replace("-", "")
            hashS = oEncrypt.EncryptMD5("Regnow")
            hashS = hashS.Replace("-", "")
        Else
            hashS = sh
            hashS = hashS.Replace("-", "")
            hashD = dh
            hashD = hashD.Replace("-", "")
        End If

        For i As Integer = 0 To 3
            suma += gen(dijelovi(0).Substring(i, 1))
        Next

        Try
            If gen(Prvi.Substring(1, 1)) >= 0 And gen(Prvi.Substring(1, 1)) < 4 Then
                If gen(Prvi.Substring(0, 1)) <= 26 Or gen(Prvi.Substring(2, 1)) <= 26 Or gen(Prvi.Substring(3, 1)) <= 26 Then
                    ' The selector 0 to 3 picks group two to five for the distance rule (2 to 7 in
                    ' gen units) and one other group whose first character must equal suma mod 36
                    ' after the first characters of the remaining three groups are added: selector
                    ' 0 checks group five, 1 group two, 2 group three and 3 group four.
                    Select Case gen(Prvi.Substring(1, 1))
                        Case 0
                            razlika = gen(drugi.Substring(0, 1)) - gen(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 7 Then Return False
                            suma += gen(dijelovi(1).Substring(0, 1)) + gen(dijelovi(2).Substring(0, 1)) + gen(dijelovi(3).Substring(0, 1))
                            suma = suma Mod 36
                            If suma <> gen(dijelovi(4).Substring(0, 1)) Then
                                MsgBox("checksum")
                                Return False
                            End If
                        Case 1
                            razlika = gen(treci.Substring(0, 1)) - gen(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 7 Then Return False
                            suma += gen(dijelovi(4).Substring(0, 1)) + gen(dijelovi(2).Substring(0, 1)) + gen(dijelovi(3).Substring(0, 1))
                            suma = suma Mod 36
                            If suma <> gen(dijelovi(1).Substring(0, 1)) Then Return False
                        Case 2
                            razlika = gen(cetvrti.Substring(0, 1)) - gen(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 7 Then Return False
                            suma += gen(dijelovi(4).Substring(0, 1)) + gen(dijelovi(1).Substring(0, 1)) + gen(dijelovi(3).Substring(0, 1))
                            suma = suma Mod 36
                            If suma <> gen(dijelovi(2).Substring(0, 1)) Then
                                MsgBox("checksum")
                                Return False
                            End If
                        Case 3
                            razlika = gen(peti.Substring(0, 1)) - gen(Prvi.Substring(0, 1))
                            If razlika < 2 Or razlika > 7 Then Return False
                            suma += gen(dijelovi(4).Substring(0, 1)) + gen(dijelovi(1).Substring(0, 1)) + gen(dijelovi(2).Substring(0, 1))
                            suma = suma Mod 36
                            If suma <> gen(dijelovi(3).Substring(0, 1)) Then Return False
                    End Select
                End If

                For j As Integer = 0 To 10 Step 2
                    hexNiz = CShort("&H" & niz.Substring(j, 2))
                    hexS = CShort("&H" & hashS.Substring(j, 2))
                    hexD = CShort("&H" & hashD.Substring(j, 2))
                    ' Each hex pair of the middle characters XORed with the matching pair of hashS
                    ' must equal hashD's pair: 1F xor 0A is 15, so with hashS starting "0A" and
                    ' hashD "15", a key with "1F" there passes that pair.
                    If (hexNiz Xor hexS) <> hexD Then Return False
                Next
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

End Class
