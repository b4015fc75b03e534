' Stand-in for DevExpress.XtraReports.UI (a commercial engine no registry serves). It renders nothing:
' the report, its bands and controls hold what the report's code sets on them, so that a caller can
' walk bands, controls, table rows and cells and read back each name, text and data binding.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Parameters As New ParameterCollection
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Visible As Boolean
        Public Property Font As Font
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property BackColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection
    End Class

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>
    ''' One binding of a control's property to a data member of a data source.
    ''' </summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
    End Class

    ''' <summary>
    ''' Every binding in the order added; a property bound twice keeps both.
    ''' </summary>
    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
        Public Property KeepTogether As Boolean
        Public Property PageBreak As PageBreak
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band

        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class GroupFooterBand
        Inherits Band

        Public Property GroupUnion As GroupFooterUnion
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property Summary As XRSummary
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRRichText
        Inherits XRControl
        Implements ISupportInitialize

        Public Property SerializableRtfString As String

        ''' <summary>
        ''' Reads the RTF document in the file into the control.
        ''' </summary>
        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = File.ReadAllText(path)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRSummary
        Public Property FormatString As String
        Public Property Running As SummaryRunning
    End Class

    Public Enum SummaryRunning
        None
        Report
    End Enum

    Public Enum GroupFooterUnion
        None
        WithLastDetail
    End Enum

    Public Enum PageBreak
        None
        AfterBand
    End Enum

End Namespace
