''' <summary>The format of an event in a tournament; None (0) is an event that is not played.</summary>
Public Enum CompetitionFormatEnum
    None = 0
End Enum
