' Stand-in for DevExpress.XtraReports.UI (no registry serves it): a report keeps its bands, controls,
' settings and data bindings, and writes itself as plain HTML for the web viewer. No drawing, layout,
' paging or export.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Width As Integer
        Public Property Height As Integer
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overridable ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Protected Overridable ReadOnly Property Tag As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overridable ReadOnly Property Html As String
            Get
                Return HttpUtility.HtmlEncode(Text & "").Replace(vbCr, "").Replace(vbLf, "<br />")
            End Get
        End Property

        ' Sets each bound property to its column of the row, here and in every child.
        Friend Sub Bind(ByVal Row As DataRow)
            For Each Binding In DataBindings
                GetType(XRControl).GetProperty(Binding.Key).SetValue(Me, Convert.ToString(Row(Binding.Value.Substring(Binding.Value.LastIndexOf("."c) + 1))))
            Next
            For Each Child In Children
                Child.Bind(Row)
            Next
        End Sub

        Friend Overridable Sub WriteHtml(ByVal Writer As HtmlTextWriter)
            Writer.AddAttribute(HtmlTextWriterAttribute.Class, Name)
            Writer.RenderBeginTag(Tag)
            Writer.Write(Html)
            For Each Child In Children
                Child.WriteHtml(Writer)
            Next
            Writer.RenderEndTag()
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
    End Class

    ' Property name to the "Table.Column" it is bound to; the rows come from the report's DataSource.
    Public Class XRBindingCollection
        Inherits Dictionary(Of String, String)

        Public Overloads Sub Add(ByVal PropertyName As String, ByVal DataSource As Object, ByVal DataMember As String)
            Me(PropertyName) = DataMember
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRControl

        Protected Overrides ReadOnly Property Tag As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Td
            End Get
        End Property
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Protected Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property

        Protected Overrides ReadOnly Property Tag As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Tr
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Protected Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property

        Protected Overrides ReadOnly Property Tag As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Table
            End Get
        End Property
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property ImageUrl As String

        Protected Overrides ReadOnly Property Tag As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Img
            End Get
        End Property

        Friend Overrides Sub WriteHtml(ByVal Writer As HtmlTextWriter)
            Writer.AddAttribute(HtmlTextWriterAttribute.Src, ImageUrl)
            MyBase.WriteHtml(Writer)
        End Sub
    End Class

    Public Class XRRichText
        Inherits XRControl
        Public Property SerializableRtfString As String

        Public Sub LoadFile(ByVal Path As String)
            SerializableRtfString = IO.File.ReadAllText(Path)
        End Sub

        Protected Overrides ReadOnly Property Html As String
            Get
                Return RtfPipe.Rtf.ToHtml(SerializableRtfString)
            End Get
        End Property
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

    Public Class XtraReport
        Inherits Band

        Private Shared ReadOnly Order As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(DetailBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        ' Bands in print order; the detail band once for each row of the DataMember table.
        Friend Overrides Sub WriteHtml(ByVal Writer As HtmlTextWriter)
            For Each Band In Bands.OrderBy(Function(B) Array.IndexOf(Order, B.GetType()))
                If TypeOf Band Is DetailBand Then
                    For Each Row As DataRow In CType(DataSource, DataSet).Tables(DataMember).Rows
                        Band.Bind(Row)
                        Band.WriteHtml(Writer)
                    Next
                Else
                    Band.WriteHtml(Writer)
                End If
            Next
        End Sub
    End Class

End Namespace
