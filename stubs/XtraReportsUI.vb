' Stand-in for DevExpress reporting (a renderer's plain stand-in, written from the callers):
' the report, its bands and controls, with only the members that the report's designer code and
' the bill format use. The values are kept for the ReportViewer, which renders them as HTML.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace Global.DevExpress.XtraReports.UI

    ''' <summary>A list of report items that can also be filled from an array.</summary>
    Public Class XRCollection(Of T)
        Inherits Collection(Of T)

        Public Sub AddRange(items As T())
            For Each item As T In items
                Add(item)
            Next
        End Sub
    End Class

    ''' <summary>A binding of a control property to "Table.Column" of a DataSet.</summary>
    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = Nothing)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    ''' <summary>A report control; the designer code's BeginInit and EndInit do nothing here.</summary>
    Public Class XRControl
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New XRCollection(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New System.Drawing.Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New System.Drawing.Size(Size.Width, value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class Band
        Inherits XRControl
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New XRCollection(Of XRTableRow)
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New XRCollection(Of XRTableCell)
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRRichText
        Inherits XRControl

        Public Property SerializableRtfString As String = ""

        ''' <summary>Reads an RTF file (8-bit text, Windows-1252) into SerializableRtfString.</summary>
        Public Sub LoadFile(path As String)
            SerializableRtfString = System.IO.File.ReadAllText(path, RtfText.Windows1252)
        End Sub

        ''' <summary>The plain text of the RTF, for the viewer.</summary>
        Friend ReadOnly Property PlainText As String
            Get
                Return RtfText.ToPlainText(SerializableRtfString)
            End Get
        End Property
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New XRCollection(Of Band)
        Public Property Font As Font
        Public Property Landscape As Boolean
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String
        ''' <summary>A DataSet whose table DataMember feeds the detail band.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
