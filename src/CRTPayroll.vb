Imports System.ComponentModel

''' <summary>
''' Payroll report backed by the embedded CRTPayroll.rpt. Every property here returns a constant,
''' and its setter throws the assigned value away.
''' </summary>
Public Class CRTPayroll
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CRTPayroll.rpt"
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

    ''' <summary>
    ''' Must match the embedded resource name, including the IxleLin namespace prefix. Renaming the
    ''' namespace or the .rpt file means changing this string and ResourceName together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "IxleLin.CRTPayroll.rpt"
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
            ' Sections are fetched by position, so Section1 to Section5 map to indexes 0 to 4.
            ' Reordering or removing sections in the .rpt makes these return a different section
            ' or fail.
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
''' Gives the report viewer a new CRTPayroll on request, with caching always on and database logon
''' info never shared.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCRTPayroll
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
            ' Always the library default timeout; assigning another value has no effect.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Each call builds a new report and copies this component's Site onto it. The Site is Nothing
    ''' when the component is not sited.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As CRTPayroll = New CRTPayroll
        rpt.Site = Me.Site
        Return rpt
    End Function

	''' <summary>
	''' The request is ignored. Returning Nothing leaves the viewer on its default cache key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		
        ' Default key will be used
        Dim key As String = Nothing
        Return key
	End Function

End Class
