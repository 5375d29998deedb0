' Stand-in for the DevExpress XtraReports 8.2 report classes: only what the report's designer code
' and its print format call. Layout settings are plain stored properties; nothing is drawn, paged,
' printed or exported. The report is written out as HTML by DevExpress.XtraReports.Web.ReportViewer.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        VisualBasic
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>A property of a control bound to a column (DataMember) of a data source.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember})
        End Sub
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Height As Integer
        Public Property Font As Font
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BackColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property CanGrow As Boolean = True
        Public Property Multiline As Boolean
        Public Property LockedInUserDesigner As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        ''' <summary>The HTML element that the viewer writes for this control.</summary>
        Public Overridable ReadOnly Property TagName As String
            Get
                Return "div"
            End Get
        End Property

        ''' <summary>The controls that the viewer writes inside this one.</summary>
        Public Overridable ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public Overrides ReadOnly Property TagName As String
            Get
                Return "td"
            End Get
        End Property
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Public Overrides ReadOnly Property TagName As String
            Get
                Return "tr"
            End Get
        End Property

        Public Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Overrides ReadOnly Property TagName As String
            Get
                Return "table"
            End Get
        End Property

        Public Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRPageInfo
        Inherits XRControl

        Public Property Format As String
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    ''' <summary>Printed once for each row of the report's DataSource.</summary>
    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataSource As Object
        Public Property Borders As BorderSide
        Public Property Font As Font
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property ScriptLanguage As ScriptLanguage
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
