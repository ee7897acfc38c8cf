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
Public Class Answer_Booklet_6_pages_All 
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
#Region " CrystalReport Component Designer Generated Code "
    
    ''' <summary>
    ''' The parameterless constructor is required so the designer and
    ''' CachedAnswer_Booklet_6_pages_All can create the report with New.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' Must match the embedded .rpt file name character for character. Assignments are
            ' ignored.
            Return "Answer Booklet (6 pages) All.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Fixed at True; the setter discards any value.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' "VallaFen." + "Answer Booklet (6 pages) All.rpt". Renaming the file or the root
            ' namespace without updating this string breaks loading.
            Return "VallaFen.Answer Booklet (6 pages) All.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the property grid and never serialized by the designer.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Positional lookup: reordering sections in the .rpt changes what each SectionN
            ' property returns.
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
            ' Index 4, the fifth section. Reading this throws if the definition has fewer
            ' sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
#End Region
    
End Class
