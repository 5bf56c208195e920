' Wraps PopisKontakataReport as a component usable through ICachedReport. CreateReport builds each
' report instance, while the properties return fixed cache settings: cacheable, no shared database
' logon, and the default timeout.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedPopisKontakataReport
  Inherits Component
  Implements ICachedReport

#Region " Report Caching Implementation "
  ''' <summary>
  ''' Always returns Nothing; a derived class can override this to give a request-specific key.
  ''' </summary>
  Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
    ' The default behavior of Equals method is implemented. 
    ' If you want any customized behavior, then you can override this method.
    Dim key As String = Nothing

    Return key
  End Function

  Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
    Dim report As ReportDocument = New PopisKontakataReport()

    ' The new report takes this component's Site, so it is sited in the same container as the
    ' wrapper.
    report.Site = Site

    Return report
  End Function

  ''' <summary>
  ''' The setters of these properties discard the assigned value, so the getters' fixed results
  ''' always apply.
  ''' </summary>
  Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set(ByVal Value As Boolean)
    End Set
  End Property

  Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set(ByVal Value As Boolean)
    End Set
  End Property

  Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(ByVal Value As TimeSpan)

    End Set
  End Property
#End Region
End Class
