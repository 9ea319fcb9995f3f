Imports System.ComponentModel

''' <summary>
''' Student ledger report backed by the embedded CRTStudentledger.rpt. Each property returns a
''' constant, and its setter discards the value.
''' </summary>
Public Class CRTStudentledger
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CRTStudentledger.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Must match the embedded resource name including the IxleLin prefix, so it moves
            ' together with ResourceName and the namespace.
            Return "IxleLin.CRTStudentledger.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are taken by position, so Section1 to Section5 are indexes 0 to 4. A change
            ' to the section layout of the .rpt changes or breaks these.
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

End Class

''' <summary>
''' Supplies the viewer with new CRTStudentledger reports, with caching always on and database logon
''' info never shared.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCRTStudentledger
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set
			' Do nothing
		End Set
	End Property

	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set
			' Do nothing
		End Set
	End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Fixed at the library default timeout; the setter does nothing.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Builds a new report each call and copies this component's Site to it. That Site may be
    ''' Nothing.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As CRTStudentledger = New CRTStudentledger
        rpt.Site = Me.Site
        Return rpt
    End Function

	''' <summary>
	''' The request plays no part. Nothing tells the viewer to use its default cache key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		
        ' Default key will be used
        Dim key As String = Nothing
        Return key
	End Function

End Class
