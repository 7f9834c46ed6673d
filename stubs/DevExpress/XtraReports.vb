' Stand-in for the commercial report engine (DevExpress.XtraReports.UI): only the members that the report,
' Alexandria and the example use. ExportToHtml writes the report as plain HTML with no styling.
Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property Borders As XtraPrinting.BorderSide
        Public Property Padding As XtraPrinting.PaddingInfo
        Public Property TextAlignment As XtraPrinting.TextAlignment
        Public Property Location As Point
        Public Property Size As Size
        Public ReadOnly Property StylePriority As New StyleFlags
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public Event BeforePrint As PrintEventHandler

        ''' <summary>The HTML element that holds the control; none for a band.</summary>
        Protected Overridable ReadOnly Property Tag As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>Writes the control, its text and its nested controls for one data row (Nothing outside the detail band).</summary>
        Friend Overridable Sub WriteHtml(ByVal Html As TextWriter, ByVal Row As DataRow)
            RaiseEvent BeforePrint(Me, New PrintEventArgs)
            If Tag <> "" Then Html.Write("<" & Tag & ">")
            Html.Write(WebUtility.HtmlEncode(TextFor(Row)))
            For Each Child As XRControl In Controls
                Child.WriteHtml(Html, Row)
            Next
            If Tag <> "" Then Html.Write("</" & Tag & ">")
        End Sub

        ''' <summary>The row's value of the column that "Text" is bound to ("Product.Quantity" reads Quantity), else Text.</summary>
        Protected Overridable Function TextFor(ByVal Row As DataRow) As String
            Dim Member As String = Nothing
            If Row IsNot Nothing AndAlso DataBindings.TryGetValue("Text", Member) Then
                Return Row(Member.Substring(Member.LastIndexOf("."c) + 1)).ToString
            End If
            Return Text
        End Function
    End Class

    Public Class StyleFlags
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
        Public Property UseBorders As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseForeColor As Boolean
    End Class

    ''' <summary>Bound data members by property name.</summary>
    Public Class XRBindingCollection
        Inherits Dictionary(Of String, String)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me(propertyName) = dataMember
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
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
        Implements ISupportInitialize

        Public ReadOnly Property Rows As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Protected Overrides ReadOnly Property Tag As String
            Get
                Return "table"
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Protected Overrides ReadOnly Property Tag As String
            Get
                Return "tr"
            End Get
        End Property
    End Class

    Public Class XRTableCell
        Inherits XRControl

        Protected Overrides ReadOnly Property Tag As String
            Get
                Return "td"
            End Get
        End Property
    End Class

    Public Class XRLabel
        Inherits XRControl

        Protected Overrides ReadOnly Property Tag As String
            Get
                Return "div"
            End Get
        End Property
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property ImageUrl As String
        Public Property Sizing As XtraPrinting.ImageSizeMode

        Friend Overrides Sub WriteHtml(ByVal Html As TextWriter, ByVal Row As DataRow)
            Html.Write("<img src=""" & WebUtility.HtmlEncode(ImageUrl) & """>")
        End Sub
    End Class

    Public Class XRRichText
        Inherits XRLabel
        Implements ISupportInitialize
        Public Property SerializableRtfString As String

        ''' <summary>Reads the file's RTF text.</summary>
        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = File.ReadAllText(path)
        End Sub

        Protected Overrides Function TextFor(ByVal Row As DataRow) As String
            Return SerializableRtfString
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Font As Font
        Public Property Margins As Margins
        Public Property Version As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The report header band, the detail band once for each row of the DataSource's DataMember table, then the report footer.</summary>
        Public Sub ExportToHtml(ByVal stream As Stream)
            Using Html As New StreamWriter(stream, New UTF8Encoding(False), 1024, True)
                Html.Write("<html><body>")
                WriteBands(Of ReportHeaderBand)(Html, Nothing)
                For Each Row As DataRow In CType(DataSource, DataSet).Tables(DataMember).Rows
                    WriteBands(Of DetailBand)(Html, Row)
                Next
                WriteBands(Of ReportFooterBand)(Html, Nothing)
                Html.Write("</body></html>")
            End Using
        End Sub

        Private Sub WriteBands(Of T As Band)(ByVal Html As TextWriter, ByVal Row As DataRow)
            For Each Item As Band In Bands
                If TypeOf Item Is T Then Item.WriteHtml(Html, Row)
            Next
        End Sub
    End Class

End Namespace
