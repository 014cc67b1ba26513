' Stand-in for the report library (DevExpress XtraReports 8.2): the report, its bands and
' controls keep what is set on them (texts, children, bindings, data source) so that a caller
' can read the filled report back. There is no layout, drawing or export.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControlCollection
        Inherits Collection(Of XRControl)

        Public Sub AddRange(ByVal controls As XRControl())
            For Each control As XRControl In controls
                Add(control)
            Next
        End Sub
    End Class

    Public Class XRBinding
        Public ReadOnly PropertyName As String
        Public ReadOnly DataSource As Object
        Public ReadOnly DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
        Public Property UseBorderColor As Boolean
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New XRControlCollection
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPageInfo
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    ' A row's cells are its controls.
    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    ' A table's rows are its controls.
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Property KeepTogether As Boolean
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
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Enum SummaryFunc
        Sum
    End Enum

    Public Enum SummaryRunning
        Group
    End Enum

    Public Class XRSummary
        Public Property Func As SummaryFunc
        Public Property Running As SummaryRunning
        Public Property FormatString As String
    End Class

    Public Class XtraReportBase
        Inherits Component
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

    ' The bands are kept in the order the designer adds them.
    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New XRControlCollection
        Public Property Margins As Printing.Margins
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
