' Stand-in for the DevExpress.XtraReports.UI types that the bill layout and JaltaNix use: only the
' members they call. It renders nothing; it holds what the code sets so that a caller can read it
' back.
Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public UseBorders, UseFont, UseTextAlignment, UsePadding As Boolean
    End Class

    ''' <summary>One data binding: the bound property, the source, the member and the format string.</summary>
    <Serializable()> _
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    <Serializable()> _
    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(propertyName, dataSource, dataMember, "")
        End Sub

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub
    End Class

    ''' <summary>Every control; the designer casts tables, rich texts and the report to ISupportInitialize.</summary>
    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property ImageUrl As String
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRRichText
        Inherits XRControl

        Public Property SerializableRtfString As String

        ''' <summary>Puts the RTF of the file at path into this control.</summary>
        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = System.IO.File.ReadAllText(path)
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Band

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

End Namespace
