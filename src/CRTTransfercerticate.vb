Imports System.ComponentModel

''' <summary>
''' Transfer certificate report backed by the embedded CRTTransfercerticate.rpt, with seven sections
''' including one group header and footer pair. Setters here discard the value.
''' </summary>
Public Class CRTTransfercerticate
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CRTTransfercerticate.rpt"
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
            ' Must match the embedded resource name with the IxleLin prefix. Change it together
            ' with ResourceName and the namespace, keeping the spelling used in the file name.
            Return "IxleLin.CRTTransfercerticate.rpt"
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
            ' Sections are read by index, so a change to the section order in the .rpt changes
            ' what every property here returns.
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
            ' The group header holds index 2, so names and indexes drift apart. Section3 reads
            ' Sections(3), and Section4 reads Sections(5) because the group footer is at 4.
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
''' Supplies new CRTTransfercerticate reports to the viewer, with caching always on and database
''' logon info never shared.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCRTTransfercerticate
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
            ' Fixed at the library default; assigning a value has no effect.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' A new report is built on every call and given this component's Site, which may be Nothing.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As CRTTransfercerticate = New CRTTransfercerticate
        rpt.Site = Me.Site
        Return rpt
    End Function

	''' <summary>
	''' The request is ignored. Nothing makes the viewer use its default cache key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		
        ' Default key will be used
        Dim key As String = Nothing
        Return key
	End Function

End Class
