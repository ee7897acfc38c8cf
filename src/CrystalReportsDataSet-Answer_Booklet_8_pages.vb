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
Public Class Answer_Booklet_8_pages 
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
#Region " CrystalReport Component Designer Generated Code "
    
    ''' <summary>
    ''' The designer and CachedAnswer_Booklet_8_pages create the report through this parameterless
    ''' constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' Must equal the embedded .rpt file name exactly, spaces and parentheses included. The
            ' setter is a no-op.
            Return "Answer Booklet (8 pages).rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always True; any assignment is dropped.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' Root namespace plus file name: "VallaFen." + "Answer Booklet (8 pages).rpt". Both
            ' parts must stay in step with the project settings and the file.
            Return "VallaFen.Answer Booklet (8 pages).rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Kept out of the property grid and out of designer-generated code.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are read by position. Editing the section layout of the .rpt shifts what
            ' these properties return.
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
            ' Index 4, the fifth section. Fewer sections in the definition makes this throw.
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
Public Class CachedAnswer_Booklet_8_pages 
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    ''' <summary>
    ''' Only cache settings live here; the report is created in CreateReport.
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
            ' Instances may be kept in the cache and reused.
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
            ' The report's stored database logon is not shared with the cached instance.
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
            ' Library default expiry; the setter ignores values.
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
        ' Returns a new Answer_Booklet_8_pages each call.
        Dim report As Answer_Booklet_8_pages = New Answer_Booklet_8_pages
        ' The report takes the wrapper's Site, which may be Nothing.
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
        ' No customized key, so the request is unused and cached instances are not split per user.
        Return key
    End Function
End Class
