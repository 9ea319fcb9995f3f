Imports System.ComponentModel

''' <summary>
''' Student list report backed by the embedded CRTStudent.rpt, with seven sections including one
''' group header and footer pair. Setters here discard the assigned value.
''' </summary>
Public Class CRTStudent
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CRTStudent.rpt"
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
    ''' Must match the embedded resource name with the IxleLin prefix, so keep it in step with
    ''' ResourceName and the namespace.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "IxleLin.CRTStudent.rpt"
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
            ' Sections are looked up by index, so any change to section order in the .rpt changes
            ' what these properties return.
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
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group header takes index 2, so the numbered names drift from their indexes.
            ' Section3 reads Sections(3), and Section4 reads Sections(5) because the group footer
            ' sits at 4.
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    ' DataDefinition property is not exposed to the user through
    ' the designer.
    <Browsable(false)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property

End Class

''' <summary>
''' Supplies new CRTStudent reports to the viewer, with caching always on and database logon info
''' never shared.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCRTStudent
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
            ' Fixed at the library default; the setter ignores the value.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' A new report is built on every call, and it takes this component's Site, which may be
    ''' Nothing.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As CRTStudent = New CRTStudent
        rpt.Site = Me.Site
        Return rpt
    End Function

	''' <summary>
	''' The request is not used. Nothing makes the viewer fall back to its default cache key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		
        ' Default key will be used
        Dim key As String = Nothing
        Return key
	End Function

End Class
