''' <summary>
''' The registration number of a new installation and the character index that clsConfig.ProvjeraKoda
''' reads codes with. frmBaseInst asks for the number with version 100, the trial: the number carries
''' that version where clsConfig.Verzija reads it, and the installation's name and date hashes in the
''' other places. Only the trial's number is made here; a paid version's code comes from the seller and
''' is entered through frmUpisKoda.
''' </summary>
Public Class Generator

    ''' <summary>
    ''' The version triple frmBaseInst starts every installation with: type 1 (Trial), no licences.
    ''' </summary>
    Private Const TrialVerzija As Integer = 100

    Private m_dh As String = ""
    Private m_sh As String = ""
    Private m_verzija As Integer = TrialVerzija

    Public Sub New()
    End Sub

    ''' <param name="dh">MD5 of the installation's ticks (frmBaseInst.kodiraj)</param>
    ''' <param name="sh">MD5 of the SHA of the short company name (frmBaseInst.kodiraj)</param>
    ''' <param name="verzija">the version triple as a number; only the trial's, 100, is made</param>
    Public Sub New(ByVal dh As String, ByVal sh As String, ByVal verzija As Integer)
        m_dh = dh
        m_sh = sh
        m_verzija = verzija
    End Sub

    ''' <summary>
    ''' The index of a code character in the character table that clsConfig's codes are written with;
    ''' -1 for a character outside it.
    ''' </summary>
    Default Public ReadOnly Property gen(ByVal znak As String) As Integer
        Get
            Return clsConfig.KAsc(znak)
        End Get
    End Property

    ''' <summary>
    ''' 20 characters: character 1 is the table's first, so clsConfig.Verzija reads the version from
    ''' the first characters of groups 2, 3 and 4 against characters 0, 2 and 3; the rest are the
    ''' two hashes' hex digits in turn, which are all in the table.
    ''' </summary>
    Public Function createKod() As String
        If m_verzija <> TrialVerzija Then
            Throw New ArgumentException("Only the trial's registration number is made here.", "verzija")
        End If
        Dim hex() As String = {m_sh.Replace("-", "").ToUpper, m_dh.Replace("-", "").ToUpper}
        Dim kod(19) As Char
        For i As Integer = 0 To 19
            kod(i) = hex(i Mod 2).Chars(i)
        Next
        ' Version 1-0-0: type 1 one step above character 0, no licences (the same characters).
        kod(0) = clsConfig.KChr(gen(kod(0)) Mod 35)
        kod(1) = clsConfig.KChr(0)
        kod(4) = clsConfig.KChr(gen(kod(0)) + 1)
        kod(8) = kod(2)
        kod(12) = kod(3)
        Return New String(kod)
    End Function

End Class
