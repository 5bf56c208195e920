''' <summary>
''' Popup control that lets the user rank the columns of an SQL ORDER BY clause, for either contacts
''' (ten columns) or partners (eight columns), and hands the resulting clause back through the Izlaz
''' event. The constructor stores the mode and the incoming clause. On load, that clause is parsed
''' into the column array strr, each column is shown in ListBox1 under a localized name, and the
''' clause as it stood is saved in UlazniSort. The move buttons keep strr and the list items in the
''' same order, so list position i always names the column in strr(i). Applying rebuilds the clause
''' from strr, while cancelling restores the saved clause before the closing code raises the event.
''' </summary>
Public Class Sort
    Implements Popup.IPopupUserControl
    ''' <summary>
    ''' Stays True until the cancel button runs; while True, AcceptPopupClosing rebuilds the clause
    ''' from the current ranking, and once False it raises the restored clause instead. Nothing in
    ''' this class sets it back to True.
    ''' </summary>
    Dim Moze As Boolean = True
    ''' <summary>
    ''' Column expressions in ranked order; contacts use slots 0 to 9, partners only 0 to 7, and
    ''' partner entries can carry a DESC suffix such as "Kupac DESC".
    ''' </summary>
    Dim strr(9) As String
    ''' <summary>
    ''' Localized names parallel to strr, used only to fill ListBox1.
    ''' </summary>
    Dim strnaziv(9) As String
    ''' <summary>
    ''' The constructor overwrites this initial value with its OrderBy argument before Load reads
    ''' it; applying or closing replaces it with the newly built clause.
    ''' </summary>
    Dim ord As String = " ORDER BY NazivProjekta, IDkontakta, ProgramNaziv, KategorijaNaziv, NazivFirme, Drzava, NazivGrada, DatumZadnjegKontakta, DatumSljedecegKontakta, Djelatnik"
    ''' <summary>
    ''' Clause rebuilt right after loading, kept so cancelling can hand back the order the popup
    ''' opened with.
    ''' </summary>
    Dim UlazniSort As String
    Private _ISkontakti As Boolean

    ' funkcija koja preko sortiranog ListBoxa poslagana stavke redom usporeduje sa stupcima u tablici
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Swaps the selected entry with the one above it in both strr and the list, then keeps it
        ' selected; index 0 is left as it is.
        Dim i As Int16 = ListBox1.SelectedIndex
        Dim GO As String
        Dim GOstr As String
        If i > 0 Then
            GO = CStr(Me.ListBox1.SelectedItem)
            GOstr = strr(i)
            Me.ListBox1.Items.RemoveAt((i))
            strr(i) = strr(i - 1)
            strr(i - 1) = GOstr
            Me.ListBox1.Items.Insert(i - 1, GO)
            Me.ListBox1.SelectedIndex = i - 1
        End If

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same swap, moving the selected entry one place down; the last entry stays put because i
        ' must be below Count - 1.
        Dim i As Int16 = Me.ListBox1.SelectedIndex
        Dim GO As String
        Dim GOstr As String
        If i < Me.ListBox1.Items.Count - 1 Then
            GO = CStr(Me.ListBox1.SelectedItem)
            GOstr = strr(i)
            Me.ListBox1.Items.RemoveAt((i))
            strr(i) = strr(i + 1)
            strr(i + 1) = GOstr
            Me.ListBox1.Items.Insert(i + 1, GO)
            Me.ListBox1.SelectedIndex = (i + 1)
        End If
    End Sub
    ''' <summary>
    ''' funkcija koja kreira sort kontakte prema podesenim rangovima
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClosingKontaktiSort()
        ' When the contact ID name is ranked first, the clause is reduced to that single column;
        ' otherwise all ten strr slots are joined with ", " after " ORDER BY ", so strr starting
        ' Drzava, NazivGrada gives " ORDER BY Drzava, NazivGrada, ...".
        If Me.ListBox1.Items.Item(0) <> My.Resources.Jezik.IDKontakta Then
            ord = " ORDER BY " & strr(0)
            Dim i As Int16
            For i = 1 To 9
                ord = ord & ", " & strr(i)
            Next
        Else
            ' No leading space here, unlike the partner form " ORDER BY ID_Partner";
            ' LoadKontaktiSort compares after Trim, so it still recognizes this clause when the
            ' popup is reopened with it.
            ord = "ORDER BY IDkontakta"
        End If

    End Sub
    Public Sub CreateUlazniSort()
        ' Builds the clause the same way as the closing code for the current mode, but into
        ' UlazniSort, leaving ord untouched; it reads ListBox1.Items(0), so the list must already
        ' be filled.
        If _ISkontakti = True Then
            If Me.ListBox1.Items.Item(0) <> My.Resources.Jezik.IDKontakta Then
                UlazniSort = " ORDER BY " & strr(0)
                Dim i As Int16
                For i = 1 To 9
                    UlazniSort = UlazniSort & ", " & strr(i)
                Next
            Else
                UlazniSort = "ORDER BY IDkontakta"
            End If
        Else
            If Me.ListBox1.Items.Item(0) <> My.Resources.Jezik.IDPartnera Then
                UlazniSort = " ORDER BY " & strr(0)
                Dim i As Int16
                ' Partners only fill strr(0) to strr(7), so the loop stops at 7.
                For i = 1 To 7
                    UlazniSort = UlazniSort & ", " & strr(i)
                Next
            Else
                UlazniSort = " ORDER BY ID_Partner"
            End If
        End If
    End Sub
    Public Sub LoadKontaktiSort()
        ' Defaults put the next-contact date first; they stand unless the incoming clause is
        ' parsed below.
        strr(0) = "DatumSljedecegKontakta"
        strr(1) = "IDkontakta"
        strr(2) = "NazivProjekta"
        strr(3) = "ProgramNaziv"
        strr(4) = "KategorijaNaziv"
        strr(5) = "NazivFirme"
        strr(6) = "Drzava"
        strr(7) = "NazivGrada"
        strr(8) = "DatumZadnjegKontakta"
        strr(9) = "Djelatnik"

        ' A clause of 50 characters or fewer keeps the defaults above, except that
        ' "ORDER BY IDkontakta" at 19 moves the ID column to the first slot.
        If ord.Length > 50 Then
            ' Strips the first ten characters, the length of " ORDER BY " with its leading space,
            ' leaving "Col1, Col2, ...".
            ord = ord.Remove(0, 10)
            Dim rx As System.Text.RegularExpressions.Regex 'The regular expression
            rx = New System.Text.RegularExpressions.Regex("\s*,\s*") 'The split Criteria amoung others commas and any number of blank spaces beside the comma
            Dim mc As System.Text.RegularExpressions.MatchCollection
            mc = rx.Matches(ord) 'The comma matches array, not required but here for future use
            Dim stid As Int16 = 0
            Dim s As String
            ' Pieces fill strr from slot 0 in clause order, so " ORDER BY Drzava , NazivGrada"
            ' puts "Drzava" in slot 0 and "NazivGrada" in slot 1 with no padding; slots past the
            ' last piece keep their default values.
            For Each s In rx.Split(ord) 'this is the output of the Split method of the Regular expression object
                strr(stid) = s
                stid = stid + 1
            Next
        ElseIf ord.Trim() = "ORDER BY IDkontakta" Then
            strr(0) = "IDkontakta"
            strr(1) = "DatumSljedecegKontakta"
        End If

        Dim i As Int16
        For i = 0 To 9
            ' Maps each column to its localized name; a column not listed here leaves strnaziv(i)
            ' as it was. Appending in loop order keeps list position i matched to strr(i).
            Select Case strr(i)
                Case "NazivProjekta"
                    strnaziv(i) = My.Resources.Jezik.NazivProjekta
                Case "IDkontakta"
                    strnaziv(i) = My.Resources.Jezik.IDKontakta
                Case "ProgramNaziv"
                    strnaziv(i) = My.Resources.Jezik.Program
                Case "KategorijaNaziv"
                    strnaziv(i) = My.Resources.Jezik.Kategorija
                Case "NazivFirme"
                    strnaziv(i) = My.Resources.Jezik.Partner
                Case "Drzava"
                    strnaziv(i) = My.Resources.Jezik.Drzava
                Case "NazivGrada"
                    strnaziv(i) = My.Resources.Jezik.Grad
                Case "DatumZadnjegKontakta"
                    strnaziv(i) = My.Resources.Jezik.DatumZadnjeg
                Case "DatumSljedecegKontakta"
                    strnaziv(i) = My.Resources.Jezik.DatumSljedeceg
                Case "Djelatnik"
                    strnaziv(i) = My.Resources.Jezik.PratiDjelatnik
            End Select
            ListBox1.Items.Add(strnaziv(i))
        Next
    End Sub
    ' funkcija koja ucitava sort sa rangovima spremljen u stringove i ispisuje ih u orginalnim nazivima u sortiranom ListBoxu
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Contact mode is handled entirely in LoadKontaktiSort; the partner branch below does the
        ' same parsing inline with eight columns.
        If IsKontakti = True Then
            LoadKontaktiSort()
        Else

            ' The threshold here is 30 rather than 50: " ORDER BY ID_Partner" (20 characters) or
            ' an empty clause falls back to the defaults, and anything longer is parsed.
            If ord.Length < 30 Then
                strr(0) = "ID_Partner"
                strr(1) = "NazivFirme"
                strr(2) = "Drzava"
                strr(3) = "NazivGrada"
                strr(4) = "NazivDjelatnosti"
                strr(5) = "Obrt DESC"
                strr(6) = "Kupac DESC"
                strr(7) = "Dobavljac DESC"
            Else
                ' Same prefix removal and comma split as in LoadKontaktiSort.
                ord = ord.Remove(0, 10)
                Dim rx As System.Text.RegularExpressions.Regex 'The regular expression
                rx = New System.Text.RegularExpressions.Regex("\s*,\s*") 'The split Criteria amoung others commas and any number of blank spaces beside the comma
                Dim mc As System.Text.RegularExpressions.MatchCollection
                mc = rx.Matches(ord) 'The comma matches array, not required but here for future use
                Dim stid As Int16 = 0
                Dim s As String
                For Each s In rx.Split(ord) 'this is the output of the Split method of the Regular expression object
                    strr(stid) = s
                    stid = stid + 1
                Next
            End If


            Dim i As Int16
            For i = 0 To 7
                ' Entries with a DESC suffix map to display names without the direction, so the
                ' user sees only the column.
                Select Case strr(i)
                    Case "NazivFirme"
                        strnaziv(i) = My.Resources.Jezik.NazivFirme
                    Case "ID_Partner"
                        strnaziv(i) = My.Resources.Jezik.IDPartnera
                    Case "Drzava"
                        strnaziv(i) = My.Resources.Jezik.Drzava
                    Case "NazivGrada"
                        strnaziv(i) = My.Resources.Jezik.Grad
                    Case "NazivDjelatnosti"
                        strnaziv(i) = My.Resources.Jezik.Djelatnost
                    Case "Obrt DESC"
                        strnaziv(i) = My.Resources.Jezik.Obrt
                    Case "Kupac DESC"
                        strnaziv(i) = My.Resources.Jezik.Kupac
                    Case "Dobavljac DESC"
                        strnaziv(i) = My.Resources.Jezik.Dobavljac
                End Select
                ListBox1.Items.Add(strnaziv(i))
            Next
        End If
        ' Selecting the first entry gives the move buttons a valid index, and CreateUlazniSort
        ' runs only now because it reads the filled list.
        ListBox1.SelectedIndex = 0
        CreateUlazniSort()
    End Sub


    ' funkcije koje pomjeraju rangove stavki u sortu 
    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        Dim i As Int16 = ListBox1.SelectedIndex
        Dim GO As String
        Dim GOstr As String
        If i > 0 Then
            GO = CStr(ListBox1.SelectedItem)
            GOstr = strr(i)
            ' Copies from i back down to 1, so each slot is copied before it is overwritten; with
            ' i = 3 and A, B, C, D the result is D, A, B, C.
            For a As Int16 = i To 1 Step -1
                strr(a) = strr(a - 1)
            Next
            strr(0) = GOstr
            ListBox1.Items.RemoveAt((i))
            ListBox1.Items.Insert(0, GO)
            ListBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Swaps with the entry above; index 0 is ignored.
        Dim i As Int16 = ListBox1.SelectedIndex
        Dim GO As String
        Dim GOstr As String
        If i > 0 Then
            GO = CStr(Me.ListBox1.SelectedItem)
            GOstr = strr(i)
            Me.ListBox1.Items.RemoveAt((i))
            strr(i) = strr(i - 1)
            strr(i - 1) = GOstr
            Me.ListBox1.Items.Insert(i - 1, GO)
            Me.ListBox1.SelectedIndex = i - 1
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Swaps with the entry below; the last entry is ignored.
        Dim i As Int16 = Me.ListBox1.SelectedIndex
        Dim GO As String
        Dim GOstr As String
        If i < Me.ListBox1.Items.Count - 1 Then
            GO = CStr(Me.ListBox1.SelectedItem)
            GOstr = strr(i)
            Me.ListBox1.Items.RemoveAt((i))
            strr(i) = strr(i + 1)
            strr(i + 1) = GOstr
            Me.ListBox1.Items.Insert(i + 1, GO)
            Me.ListBox1.SelectedIndex = (i + 1)
        End If
    End Sub
    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        Dim i As Int16 = Me.ListBox1.SelectedIndex
        Dim GO As String
        Dim GOstr As String
        If i < Me.ListBox1.Items.Count - 1 Then
            GO = CStr(Me.ListBox1.SelectedItem)
            GOstr = strr(i)
            ' Shifts the later entries up one slot and puts the selected one in slot Count - 1 (9
            ' for contacts, 7 for partners); with i = 7 of 10, strr(8) and strr(9) move to 7 and 8
            ' and the selected column lands in 9.
            For a As Int16 = i To Me.ListBox1.Items.Count - 2
                strr(a) = strr(a + 1)
            Next
            strr(Me.ListBox1.Items.Count - 1) = GOstr
            Me.ListBox1.Items.RemoveAt((i))
            ' Add appends at the end, matching strr(Count - 1) once RemoveAt has shortened the
            ' list.
            ListBox1.Items.Add(GO)
            Me.ListBox1.SelectedIndex = (Me.ListBox1.Items.Count - 1)
        End If
    End Sub
    ''' <summary>
    ''' Form1_Load reads both values set here: Kontakti selects the ten-column contact layout,
    ''' otherwise the eight-column partner layout, and OrderBy is the clause to parse.
    ''' </summary>
    Public Sub New(ByVal Kontakti As Boolean, ByVal OrderBy As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ISkontakti = Kontakti
        ord = OrderBy
    End Sub
    Public ReadOnly Property IsKontakti As Boolean
        Get
            Return _ISkontakti
        End Get

    End Property
    ''' <summary>
    ''' Ovaj event se poziva prilikom zatvaranja sort kontrole da preda ulazni i izlazni string sorta i podatak da li sort predstavlja srot za kontakte ili partnere
    ''' </summary>
    ''' <param name="Sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event Izlaz(ByVal Sender As Boolean, ByVal e As String)
    ''' <summary>
    ''' Okida event Izlaz i predaje ulazni string i podatak o tome da li se radi o kontaktu ili partneru na event handler
    ''' </summary>
    ''' <param name="Sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overridable Sub OnIzlaz(ByVal Sender As Boolean, ByVal e As String)
        ' Sender carries the contact/partner flag, not the control, and e is the full ORDER BY
        ' clause.
        RaiseEvent Izlaz(Sender, e)
    End Sub

    Private Sub ButtonFilter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilter1.Click
        ' Rebuilds ord from the current ranking, collapsing to " ORDER BY ID_Partner" when the
        ' partner ID is ranked first, and raises Izlaz directly.
        If IsKontakti = True Then
            ClosingKontaktiSort()
        Else
            If Me.ListBox1.Items.Item(0) <> My.Resources.Jezik.IDPartnera Then
                ord = " ORDER BY " & strr(0)
                Dim i As Int16
                For i = 1 To 7
                    ord = ord & ", " & strr(i)
                Next
            Else
                ord = " ORDER BY ID_Partner"
            End If
        End If
        OnIzlaz(_ISkontakti, ord)
    End Sub

    Private Sub ButtonFilter2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilter2.Click
        ' Clearing Moze stops AcceptPopupClosing from rebuilding the clause, so the clause saved
        ' at load is what gets raised.
        Moze = False
        ord = UlazniSort
        Dim frm As Windows.Forms.Form
        frm = Me.ParentForm
        frm.Owner.Focus()
    End Sub

    Public Function AcceptPopupClosing() As Boolean Implements Popup.IPopupUserControl.AcceptPopupClosing
        ' Always returns True. While Moze is True, the clause is rebuilt from the current ranking
        ' as in ButtonFilter1_Click; after a cancel, the restored UlazniSort is passed on
        ' unchanged.
        If Moze = True Then
            If IsKontakti = True Then
                ClosingKontaktiSort()
            ElseIf Me.ListBox1.Items.Item(0) <> My.Resources.Jezik.IDPartnera Then
                ord = " ORDER BY " & strr(0)
                Dim i As Int16
                For i = 1 To 7
                    ord = ord & ", " & strr(i)
                Next
            Else
                ord = " ORDER BY ID_Partner"
            End If
        End If
        ' Raised on every closing, including after a cancel, so the handler always receives a
        ' clause.
        OnIzlaz(_ISkontakti, ord)
        Return True
    End Function
End Class
