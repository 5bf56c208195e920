Namespace Helper

    ''' <summary>
    ''' The panel type the CRM start form looks into for its status-bar tooltips.
    ''' </summary>
    Public Class CustomPanel
        Inherits Panel
    End Class

End Namespace
