Imports Microsoft.Win32
Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' Keeps program settings and license state in shared fields, so every instance and caller sees the
''' same values. KreirajFile writes a default settings file once and ProcitajFile loads it;
''' UpisiFile saves the fields back in the same twelve-line order. Registration keys are read
''' through the Karakteri alphabet to work out product type and license count.
''' </summary>
Public Class clsConfig

    ''' <summary>
    ''' Version indexes this array with the first Verzija digit minus one, so 1 gives "Trial", 3
    ''' gives "5 users" and 7 gives "VELLELOR 7"; 0 or a digit above 7 is out of range.
    ''' </summary>
    Public Shared verzije() As String = New String() {"Trial", "Single user", "5 users", "10 users", "Corporate", "Freever", "VELLELOR 7"}

    ''' <summary>
    ''' Both alphabets hold the same 36 characters; DKarakteri is in plain order and Karakteri is
    ''' reordered. KChr and KAsc map positions to Karakteri, DChr and DAsc to DKarakteri, and a
    ''' character missing from an alphabet gives -1. For example KAsc("5") is 5, KAsc("0") is 10 and
    ''' KAsc("F") is 15.
    ''' </summary>
    Private Shared DKarakteri As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Private Shared Karakteri As String = "ABCDE5678901234FGHIJKLMNOPQRSTUVWXYZ"

    ''' <summary>
    ''' Ksoriraj cycles through all five entries; CodeString and DeCodeString use only the first.
    ''' </summary>
    Private Shared VerXOR() As Short = New Short() {&H21, &H1F, &H24, &H26, &H27}

    Private Shared _NazivFirme As String
    Private Shared _DatumTiks As String
    Private Shared _RegNo As String
    Private Shared _BrDana As Integer
    Private Shared _BrPokretanja As Integer
    Private Shared _Server As Boolean
    Private Shared _Prviput As Boolean
    Private Shared _ClientKod As String
    Private Shared _ConnL As String
    Private Shared _ConnS As String
    Private Shared _Version As String
    Private Shared _Language As String
    Private Shared _dh As String
    Private Shared _sh As String
    ''' <summary>
    ''' Subkey under HKEY_CURRENT_USER\Software where the trial routines keep their counters.
    ''' </summary>
    Private Shared RegistryName As String = "Fendavel"
    Public Shared Event NazivFirmeChanged As EventHandler
    Public Shared Property NazivFirme() As String
        Get
            Return _NazivFirme
        End Get
        Set(ByVal value As String)

            _NazivFirme = value

            ' The sender passed to handlers is the new name string.
            RaiseEvent NazivFirmeChanged(NazivFirme, New System.EventArgs)
        End Set
    End Property

    Public Shared Property DatumTiks() As String
        Get
            Return _DatumTiks
        End Get
        Set(ByVal value As String)
            _DatumTiks = value
        End Set
    End Property
    Public Shared ReadOnly Property dh() As String
        Get
            Return oEncrypt.EncryptMD5(_DatumTiks)
        End Get
    End Property
    Public Shared ReadOnly Property sh() As String 'skraceni checksum.
        Get
            Return skod()
        End Get
    End Property
    Public Shared ReadOnly Property DatumInst() As Date
        Get
            ' DatumTiks holds a Date.ToBinary value as text; the string converts to Long
            ' implicitly, so non-numeric text throws.
            Return Date.FromBinary(_DatumTiks).Date
        End Get
    End Property
    Public Shared Property RegNo() As String
        Get
            ' _RegNo is Nothing until ProcitajFile or the setter runs, and reading it earlier
            ' throws.
            Return _RegNo.ToUpper
        End Get
        Set(ByVal value As String)
            _RegNo = value.ToUpper
        End Set
    End Property
    Public Shared ReadOnly Property RegNoString() As String
        Get
            Dim m_strRegNo As String = ""
            ' Needs at least 20 characters: i runs 0, 4, 8, 12, 16, giving five groups of four
            ' joined as XXXX-XXXX-XXXX-XXXX-XXXX.
            For i As Integer = 0 To 16 Step 4
                m_strRegNo &= _RegNo.Substring(i, 4)
                If i < 16 Then m_strRegNo &= "-"
            Next
            Return m_strRegNo
        End Get
    End Property
    Public Shared Property BrDana() As Integer
        Get
            ' Each read first reconciles the value with the registry copy through Trial, which can
            ' lower it.
            Call Trial()
            Return _BrDana
        End Get
        Set(ByVal Value As Integer)
            _BrDana = Value
        End Set
    End Property
    Public Shared Property BrPokretanja() As Integer
        Get
            Return _BrPokretanja
        End Get
        Set(ByVal Value As Integer)
            _BrPokretanja = Value
        End Set
    End Property

    Public Shared Property Server() As Boolean
        Get
            Return _Server
        End Get
        Set(ByVal value As Boolean)
            _Server = value
        End Set
    End Property

    Private Shared Function ServerP(ByVal ser As String) As Boolean
        ' The string is compared numerically, so "32" is True, any other number False, and
        ' non-numeric text throws.
        If ser = 32 Then Return True
        Return False
    End Function
    Public Shared Property Prviput() As Boolean
        Get
            Return _Prviput
        End Get
        Set(ByVal value As Boolean)
            _Prviput = value
        End Set
    End Property

    Private Shared Function PrviputP(ByVal ser As String) As Boolean
        ' Same rule as ServerP with 18 as the True value; UpisiFile writes 18 or 22.
        If ser = 18 Then Return True
        Return False
    End Function
    Public Shared Property ClientKod() As String
        Get
            Return _ClientKod
        End Get
        Set(ByVal value As String)
            _ClientKod = value
        End Set

    End Property
    Public Shared Property ConnL() As String
        Get
            Return _ConnL
        End Get
        Set(ByVal value As String)
            _ConnL = value
        End Set

    End Property
    Public Shared Property ConnS() As String
        Get
            Return _ConnS
        End Get
        Set(ByVal value As String)
            _ConnS = value
        End Set

    End Property
    Public Shared Property Version() As String
        Get
            ' The getter ignores _Version and derives the name from RegNo through Verzija.
            Return verzije(Verzija.Substring(0, 1) - 1)
        End Get
        Set(ByVal value As String)
            _Version = value
        End Set

    End Property

    ''' <summary>
    ''' Derives three digits from RegNo. The second character, read with KAsc, picks a rotation 0 to
    ''' 3: the first character of group brojac+2 gives the first digit, and the following groups,
    ''' wrapping from group five back to group two, give the next two; each is a KAsc difference
    ''' against characters 0, 2 and 3 of the first group. With RegNo starting "AA" and a "7" at
    ''' position 4, the first digit is 7 - 0 = 7. A negative or two-digit difference makes the
    ''' result longer than three characters.
    ''' </summary>
    Public Shared Function Verzija() As String
        'provjerava koja zadnja verzija je instalirana.
        'vraca string vrijednos trojku koja predstavlja verziju programa
        'i tip koristenja


        Dim brojac As Integer = KAsc(RegNo.Substring(1, 1))

        Dim ver As Integer = KAsc(RegNo.Substring((brojac + 1) * 4, 1)) - KAsc(RegNo.Substring(0, 1))
        Dim oznaka As String = ver
        Select Case brojac
            Case 0
                ver = KAsc(RegNo.Substring((brojac + 2) * 4, 1)) - KAsc(RegNo.Substring(2, 1))
                oznaka &= ver
                ver = KAsc(RegNo.Substring((brojac + 3) * 4, 1)) - KAsc(RegNo.Substring(3, 1))
                oznaka &= ver
            Case 1
                ver = KAsc(RegNo.Substring((brojac + 2) * 4, 1)) - KAsc(RegNo.Substring(2, 1))
                oznaka &= ver
                ver = KAsc(RegNo.Substring((brojac + 3) * 4, 1)) - KAsc(RegNo.Substring(3, 1))
                oznaka &= ver

            Case 2
                ver = KAsc(RegNo.Substring((brojac + 2) * 4, 1)) - KAsc(RegNo.Substring(2, 1))
                oznaka &= ver
                ver = KAsc(RegNo.Substring(4, 1)) - KAsc(RegNo.Substring(3, 1))
                oznaka &= ver
            Case 3
                ver = KAsc(RegNo.Substring(4, 1)) - KAsc(RegNo.Substring(2, 1))
                oznaka &= ver
                ver = Asc(RegNo.Substring(8, 1)) - Asc(RegNo.Substring(3, 1))
                ver = KAsc(RegNo.Substring(8, 1)) - KAsc(RegNo.Substring(3, 1))
                oznaka &= ver

        End Select

        Return oznaka

    End Function
    Public Shared Function BrojLicenci() As Integer
        ' The second and third Verzija characters form tens and units, so "305" gives 0*10 + 5 =
        ' 5.
        Dim brlic As Integer = CInt(Verzija.Substring(1, 1)) * 10
        brlic += CInt(Verzija.Substring(2, 1))
        Return brlic
    End Function

    Public Shared Property Language() As String
        Get
            Return _Language
        End Get
        Set(ByVal value As String)
            _Language = value
        End Set

    End Property


    Public Shared Function KreiranjeClientKoda() As String
        Dim kodic As String = ""

        ' Day and month are taken zero-based and the year as its last two digits, each turned into
        ' one Karakteri character; on day 15 of month 3 the first two are KChr(14) = "4" and
        ' KChr(2) = "C". KChr only accepts 0 to 35.
        kodic = KChr(Now.Day - 1) & KChr(Now.Month - 1) & KChr(CInt(Now.Year.ToString.Substring(2, 2)))

        Randomize()
        kodic &= KChr(Int(Rnd() * 36)) & KChr(Int(Rnd() * 36))

        _ClientKod = kodic

        ' Writes the field directly, so NazivFirmeChanged is not raised.
        _NazivFirme = My.Computer.Name
        Return kodic

    End Function
    Public Shared ReadOnly Property KChr(ByVal k As Integer) As Char
        Get
            Return Karakteri.Substring(k, 1)
        End Get
    End Property
    Public Shared ReadOnly Property KAsc(ByVal k As Char) As Integer
        Get
            Return Karakteri.IndexOf(k)
        End Get
    End Property
    Public Shared ReadOnly Property DChr(ByVal k As Integer) As Char
        Get
            Return DKarakteri.Substring(k, 1)
        End Get
    End Property
    Public Shared ReadOnly Property DAsc(ByVal k As Char) As Integer
        Get
            Return DKarakteri.IndexOf(k)
        End Get
    End Property

    Public Shared Function CodeString(ByVal str As String)
        Dim kk As Integer
        Dim rez As String
        str = str.ToUpper
        For Y As Integer = 0 To str.Length - 1

            ' Each character is moved from its DKarakteri position to the same Karakteri position
            ' and then XORed; "0" becomes "A" before the XOR. A character outside DKarakteri gives
            ' position -1 and Substring throws.
            kk = Asc(KChr(DAsc(str.Substring(Y, 1)))) Xor (VerXOR(0))
            rez &= Chr(kk)
        Next
        Return rez
    End Function

    Public Shared Function DeCodeString(ByVal str As String)

        Dim cc As Integer
        Dim pom, ret As String

        For Y As Integer = 0 To str.Length - 1
            ' Undoes CodeString: XOR first, then maps from Karakteri back to DKarakteri.
            cc = Asc(str.Substring(Y, 1)) Xor (VerXOR(0))
            pom = Chr(cc)
            ret &= DChr(KAsc(Chr(cc)))
        Next
        Return ret
    End Function

    Private Shared Function Ksoriraj(ByVal str As String) As String
        'Koristi se za kriptovanje file-a config-a.  Napomene: bolje bi radilo kad bi str bio velikim slovom iz gornjeg niza
        Dim brojac As Integer
        Dim ret As String

        For Y As Integer = 0 To str.Length - 1
            ' XOR is its own inverse, so running Ksoriraj again on the result restores the input;
            ' ProcitajFile relies on this.
            ret &= Chr(Asc(str.Substring(Y, 1)) Xor (VerXOR(brojac)))
            If brojac < 4 Then brojac += 1 Else brojac = 0
        Next
        Return ret
    End Function

    Private Shared direktorij As String
    Public Shared Sub KreirajFile()
        'Ako fajl postoji, nece ga prepisati.
        'Javlja gresku pri kreiranju fajla VELLELORDatabase.dll.
        'Tada program se mora zavrsiti

        direktorij = System.IO.Directory.GetDirectoryRoot(System.IO.Directory.GetCurrentDirectory)

        direktorij &= "VELLELORDatabase" & "\"

        If System.IO.Directory.Exists(direktorij) = False Then System.IO.Directory.CreateDirectory(direktorij)
        ' An existing file is never overwritten, so these defaults only apply on the first run.
        If System.IO.File.Exists(direktorij & "VELLELORDatabaseCX.dll") = False Then
            'Trial period

            Dim fajl As System.IO.FileStream

            Dim fajlpisanje As FileStream
            Dim binarniPisaj As BinaryWriter

            Dim str As String = ""
            ' Twelve lines in the order ProcitajFile reads them: name, ticks, key, days, launches,
            ' server flag, first-run flag, client code, two connection strings, version, language.
            ' 32 and 18 read back as True.
            str &= My.Computer.Name & vbCrLf
            str &= 123 & vbCrLf
            str &= "EBG705F952FFG4917757" & vbCrLf
            str &= 30 & vbCrLf
            str &= 50 & vbCrLf
            str &= 32 & vbCrLf
            str &= 18 & vbCrLf
            str &= "123xx" & vbCrLf
            str &= "Data Source=ddd\SQLEXPRESS;Initial Catalog=VELLELOR_Database;Integrated Security=True" & vbCrLf
            str &= "Data Source=ddd\SQLEXPRESS;Initial Catalog=VELLELOR_Database;Integrated Security=True" & vbCrLf
            str &= 0 & vbCrLf
            str &= "English" & vbCrLf
            Dim ssa As String = Ksoriraj(str)


            fajl = System.IO.File.Create(direktorij & "VELLELORDatabaseCX.dll")
            fajl.Close()

            fajlpisanje = New FileStream(direktorij & "VELLELORDatabaseCX.dll", FileMode.Open, FileAccess.ReadWrite)
            binarniPisaj = New BinaryWriter(fajlpisanje)


            For X As Integer = 0 To str.Length - 1
                ' Each scrambled character is written as one byte, so every character must fit in
                ' 0 to 255 or CByte throws.
                binarniPisaj.Write(CByte(Asc(ssa.Substring(X, 1))))

            Next
            binarniPisaj.Close()
            fajlpisanje.Close()
        End If
        Call ProcitajFile()
    End Sub

    Private Shared Sub ProcitajFile()
        Dim brojac As Integer
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(direktorij & "VELLELORDatabaseCX.dll")
        Dim ssa As String = sr.ReadToEnd
        sr.Close()

        Dim sa As String = Ksoriraj(ssa)
        ' Holds up to 20 lines; a file with more throws IndexOutOfRangeException.
        Dim data(19) As String

        brojac = 0

        Dim sw As IO.StringReader = New IO.StringReader(sa)

        Do While sw.Peek >= 0
            data(brojac) &= sw.ReadLine
            brojac += 1
        Loop
        sw.Close()

        ' Assignment goes through the properties, so NazivFirme raises its event and numeric lines
        ' are converted by VB rules, throwing on non-numeric text.
        NazivFirme = data(0)
        DatumTiks = data(1)
        RegNo = data(2)
        BrDana = data(3)
        BrPokretanja = data(4)
        Server = ServerP(data(5))
        Prviput = PrviputP(data(6))
        ClientKod = data(7)
        ConnL = data(8)
        ConnS = data(9)
        Version = data(10)
        Language = data(11)


    End Sub

    Public Shared Sub UpisiFile()
        Dim fajlpisanje As FileStream
        Dim binarniPisaj As BinaryWriter


        ' Truncate needs the file to exist and direktorij to have been set by KreirajFile;
        ' otherwise the open throws.
        fajlpisanje = New FileStream(direktorij & "VELLELORDatabaseCX.dll", FileMode.Truncate, FileAccess.ReadWrite)
        binarniPisaj = New BinaryWriter(fajlpisanje)

        Dim str As String = ""
        str &= _NazivFirme & vbCrLf
        str &= _DatumTiks & vbCrLf
        str &= _RegNo & vbCrLf
        str &= _BrDana & vbCrLf
        str &= _BrPokretanja & vbCrLf
        ' The flags are stored as 32 or 10 and 18 or 22 so that ServerP and PrviputP read them
        ' back.
        str &= IIf(_Server, 32, 10) & vbCrLf
        str &= IIf(_Prviput, 18, 22) & vbCrLf
        str &= _ClientKod & vbCrLf
        str &= _ConnL & vbCrLf
        str &= _ConnS & vbCrLf
        str &= _Version & vbCrLf
        str &= _Language & vbCrLf

        Dim ssa As String = Ksoriraj(str)


        For X As Integer = 0 To str.Length - 1
            binarniPisaj.Write(CByte(Asc(ssa.Substring(X, 1))))

        Next
        binarniPisaj.Close()
        fajlpisanje.Close()
    End Sub

    ''' <summary>
    ''' All state is shared, so each new instance only reruns the file creation and loading.
    ''' </summary>
    Sub New()
        With Me
            KreirajFile()
            ProcitajFile()
        End With

    End Sub


End Class
