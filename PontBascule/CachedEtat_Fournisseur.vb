Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedEtat_Fournisseur
    Inherits System.ComponentModel.Component
    Implements ICachedReport

    ''' <summary>
    ''' Always returns True and ignores assignments because the setter discards its value, so the
    ''' report engine may always cache instances of this report.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False: the empty setter means callers cannot turn on sharing of database logon
    ''' details between cached reports.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The library's default timeout constant is held as an Object and cast back to a
            ' TimeSpan, so the timeout always equals that default and setting it has no effect.
            Dim o As Object = CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
            Return CType(o, TimeSpan)
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a fresh Etat_Fournisseur, which the return type requires to be a
        ' ReportDocument.
        Dim rpt As New Etat_Fournisseur
        ' Passing on this component's Site places the new report in the same container as its
        ' wrapper.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        'Nothing implies default handling 
        'By default some information from the request is used to generate the key.
        'The default should be OK for most cases.
        Return key
    End Function
End Class
