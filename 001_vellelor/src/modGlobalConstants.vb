Module modGlobalConstants
    'Connection String
    Public dbConn As String = "Data Source=" + Application.StartupPath + "/vellelor2.db;New=False;Compress=True;Synchronous=Off;Version=3"

    'New line
    Public Const CRLF As String = vbCr & vbLf

    'Main Path
    Public IMGPATH As String = Application.StartupPath + "/images/"
    ''' <summary>
    ''' Both flag folders end in a slash (which Image.FromFile needs under Mono), like IMGPATH, so callers append only the file name.
    ''' </summary>
    Public FLAGSPATH As String = Application.StartupPath + "/images/flag_small/"
    Public FLAGBPATH As String = Application.StartupPath + "/images/flag_big/"
    Public PLAYERPATH As String = Application.StartupPath + "/players/"

    'Configuration
    Public UpdateRankingPoint As Boolean

    'Game setup
    Public CurrentTournament As V_Tournaments

    Public ControlCountryID As Integer

    Public BidWinCountry, BidWinCity As String

    ''' <summary>
    ''' Each User array has bound 2, so it holds three elements, indices 0 to 2.
    ''' </summary>
    Public UserMS(2) As Integer
    Public UserMD(2) As Integer
    Public UserWD(2) As Integer
    Public UserWS(2) As Integer
    Public UserXD(2) As Integer

    'Constants
    'Draw
    Public SelMS() As Integer
    ''' <summary>
    ''' These draw arrays have no size here. They stay Nothing until assigned or ReDim'd, and
    ''' indexing them before that throws.
    ''' </summary>
    Public SelMSC() As Integer
    Public SelWS() As Integer
    Public SelWSC() As Integer
    Public SelMD() As Integer
    Public SelMDC() As Integer
    Public SelWD() As Integer
    Public SelWDC() As Integer
    Public SelXD() As Integer
    Public SelXDC() As Integer

    'Seeds Table
    Public SeedsMS(,), SeedsWS(,) As Integer
    Public SeedsMD(,), SeedsWD(,) As Integer
    Public SeedsXD(,) As Integer
    'Match Table
    Public MatchTableMS(,), MatchTableWS(,) As Integer
    Public MatchTableMD(,), MatchTableWD(,) As Integer
    Public MatchTableXD(,) As Integer

    'Declare team information
    Structure TeamInfo
        ''' <summary>
        ''' TeamInfo is a Structure, so assigning it copies the fields rather than sharing them.
        ''' </summary>
        Dim TeamID As Integer
        Dim CountryID As Integer
        Dim CountryName As String
        Dim Zone As String
        Dim Control As String
        Dim Seed As Integer
        Dim Group As String
    End Structure
    Public UserControlTeam As TeamInfo
    Public SelectedTeam() As TeamInfo
    Public SelectedDoubleID() As Integer

    'Declare player information
    Structure PlayerInfo
        Dim PlayerID As Integer
        Dim CountryID As Integer
        Dim PlayInSingle As Boolean
        Dim PlayInDouble As Boolean
    End Structure
    Public UserCountrolTeamPlayer() As PlayerInfo

End Module
