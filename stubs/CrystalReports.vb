' Stand-in for SAP Crystal Reports (CrystalDecisions.*), a report renderer that can't be had here.
' Only the types and members the program uses. It renders nothing: the viewer shows the name of the
' report it was given.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Imitates Crystal Reports without rendering anything: the viewer is a Label that shows only
    ''' the report's resource name or file name. Sections holds nothing, so any index throws
    ''' ArgumentOutOfRangeException, whereas Crystal Reports draws the report and lists its real
    ''' sections.
    ''' </summary>
    Public Class Section
    End Class

    Public Class Sections
        Private ReadOnly items As New System.Collections.Generic.List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                Return items(index)
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

End Namespace

Namespace Global.CrystalDecisions.Shared

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace

Namespace Global.CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As System.TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As System.TimeSpan = System.TimeSpan.FromMinutes(10)
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Label

        Private source As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Sub New()
            TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        End Sub

        ''' <summary>The report to show: its file name, or a report object.</summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                If TypeOf value Is CrystalDecisions.CrystalReports.Engine.ReportClass Then
                    Text = "Report: " & DirectCast(value, CrystalDecisions.CrystalReports.Engine.ReportClass).ResourceName
                Else
                    Text = "Report: " & System.Convert.ToString(value)
                End If
            End Set
        End Property
    End Class

End Namespace
