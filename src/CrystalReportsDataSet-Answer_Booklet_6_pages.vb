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
Public Class Answer_Booklet_6_pages 
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
#Region " CrystalReport Component Designer Generated Code "
    
    ''' <summary>
    ''' The designer and the cached wrapper below both create the report through this parameterless
    ''' constructor. All report content comes from the embedded definition named below.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' This must match the embedded .rpt file name exactly, including spaces and
            ' parentheses. The setter ignores assignments, so the name cannot be changed at run
            ' time.
            Return "Answer Booklet (6 pages).rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' This always returns True, and the empty setter discards any assignment.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' The full name is the root namespace plus the file name: "VallaFen." + "Answer Booklet
            ' (6 pages).rpt". Renaming the file or changing the root namespace without updating
            ' this string stops the embedded report from being found.
            Return "VallaFen.Answer Booklet (6 pages).rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' These attributes hide the section from the property grid and from designer serialization, so
    ''' the designer never writes code that saves it.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are looked up by position, not by name. Adding, removing or reordering
            ' sections in the .rpt changes which section each property returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 is the fifth section. If the definition has fewer than five sections,
            ' reading this property throws.
            Return Me.ReportDefinition.Sections(4)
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
Public Class CachedAnswer_Booklet_6_pages_All 
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    ''' <summary>
    ''' This component only holds caching settings; the report itself is built in CreateReport.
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
            ' Tells the caching layer that report instances from this wrapper may be kept and
            ' reused.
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
            ' False means the database logon stored inside the report is not shared with the
            ' cached instance.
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
            ' Uses the library's default expiry rather than a per-report value, and the setter
            ' ignores assignments.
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
        ' Each call builds a new report instance; this wrapper keeps no instance of its own.
        Dim report As Answer_Booklet_6_pages_All = New Answer_Booklet_6_pages_All
        ' Copies this component's Site so the report sits in the same container. If the wrapper
        ' has no Site, Nothing is copied.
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
        ' Returning Nothing adds no extra scoping key. The request argument is ignored, so cache
        ' sharing is not narrowed per user or per request.
        Return key
    End Function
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
Public Class CachedAnswer_Booklet_6_pages 
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    ''' <summary>
    ''' Same caching settings as the wrapper above, for the plain six-page booklet.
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
            ' Instances may be cached and reused.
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
            ' Logon information stored in the report is not shared with the cached instance.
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
        ' Returns a new Answer_Booklet_6_pages on every call.
        Dim report As Answer_Booklet_6_pages = New Answer_Booklet_6_pages
        ' The report shares the wrapper's Site, which may be Nothing.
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
        ' No custom key, so the request is unused and sharing is not split per user.
        Dim key As String = Nothing
        Return key
    End Function
End Class
