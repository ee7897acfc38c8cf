'''<summary>
'''<para>
'''Required for maintaining the VS.NET Report Designer support. When deploying 
'''the application make sure the ReportMappingXmlPath is set to the RptToXml 
'''directory (or set this value overriding the getXmlMappingPath function).
'''</para>
'''<para></para>
'''<para>
'''Inherits from CrystalDecisions.CrystalReports.Engine.ReportClass.
'''</para>
'''<para></para>
'''<para>
'''Example of usage:
'''</para>
'''<example>
'''Dim rpt As New MyReport()
'''Conrols(0) = rpt
'''<para></para>
'''</example>
'''</summary>
Public Class Applicant_Notice_Stand_Alone 
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
#Region " CrystalReport Component Designer Generated Code "
    
    ''' <summary>
    ''' The designer and CachedApplicant_Notice_Stand_Alone both rely on this parameterless
    ''' constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' Must match the embedded .rpt file name exactly, including the hyphen. Assignments
            ' are ignored.
            Return "Applicant Notice Stand-Alone.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always True; the setter discards values.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' "VallaFen." + "Applicant Notice Stand-Alone.rpt". Renaming the file or the root
            ' namespace without updating this breaks loading.
            Return "VallaFen.Applicant Notice Stand-Alone.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the property grid and from designer serialization.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportHeaderSection1 takes index 1 in this report. That moves Section2 to Section5
            ' onto indexes 2 to 5, one higher than the same names in the booklet reports.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5 is the sixth section. Reading this throws if the definition has fewer than
            ' six.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
#End Region
    
End Class

'''<summary>
'''<para>
'''Required for maintaining the VS.NET Report Designer support. When deploying 
'''the application make sure the ReportMappingXmlPath is set to the RptToXml 
'''directory (or set this value overriding the getXmlMappingPath function).
'''</para>
'''<para></para>
'''<para>
'''Inherits from System.ComponentModel.Component, 
''' implements CrystalDecisions.ReportSource.ICachedReport.
'''</para>
'''<para></para>
'''<para>
'''Example of usage:
'''</para>
'''<example>
'''Dim myObj as New MyCachedReport()
'''Dim ReportSource as New ReportDocument
'''ReportSource.ReportSource = myObj.CreateReport()
'''CrystalReportViewer1.ReportSource = ReportSource
'''<para></para>
'''</example>
'''</summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedApplicant_Notice_Stand_Alone 
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    ''' <summary>
    ''' Holds only cache settings; the report is built in CreateReport.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''<para>
    '''Returns a boolean value to tell the caller whether the Report is a Cached Report or not.
    '''</para>
    '''</summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Marks instances as cacheable and reusable.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    '''<summary>
    '''<para>
    '''Returns a boolean value to tell the caller whether or not to share the Database Logon 
    '''information that is stored inside the Report with the current report instance or not.
    '''</para>
    '''</summary>
    '''<value></value>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' The database logon stored inside the report is not shared with the cached instance.
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    '''<summary>
    '''<para>
    '''Returns a System.TimeSpan value to tell the caller when this Report's Instance will 
    '''expire in the Cache.
    '''</para>
    '''</summary>
    '''<value></value>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Default expiry from the library; assignments are ignored.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    '''<summary>
    '''<para>
    '''Returns the Report Document associated with this Cached Report.
    '''</para>
    '''</summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Builds a new Applicant_Notice_Stand_Alone on every call.
        Dim report As Applicant_Notice_Stand_Alone = New Applicant_Notice_Stand_Alone
        ' Copies the wrapper's Site, possibly Nothing, so the report joins the same container.
        report.Site = Me.Site
        Return report
    End Function
    
    '''<summary>
    '''<para>
    '''Returns a String value that is used to further scope the Report Instance Sharing.
    '''per user or per pcoustomer etc.
    '''</para>
    '''</summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        ' Nothing adds no extra scoping. The request is ignored and sharing is not narrowed per
        ' user.
        Return key
    End Function
End Class
