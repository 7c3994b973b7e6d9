' Stand-in for DevExpress.XtraReports.UI (DevExpress XtraReports 8.2): the report, its bands and
' controls, with only the members that src/ uses. Each keeps what is set on it; nothing is laid
' out. DevExpress.XtraReports.Web.ReportViewer renders a report as HTML.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Implements ISupportInitialize

        Public ReadOnly Bands As New List(Of Band)
        Public Margins As Margins
        Public PageHeight, PageWidth As Integer
        Public PaperKind As PaperKind
        Public Version As String
        Public DataSource As Object
        Public DataMember As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StyleFlags
        Public UseBorders, UseFont, UseTextAlignment As Boolean
    End Class

    ''' <summary>A binding of a control's property to a column: DataMember "Table.Column".</summary>
    Public Class XRBinding
        Public ReadOnly PropertyName, DataMember As String
        Public ReadOnly DataSource As Object

        Public Sub New(ByVal PropertyName As String, ByVal DataSource As Object, ByVal DataMember As String)
            Me.PropertyName = PropertyName
            Me.DataSource = DataSource
            Me.DataMember = DataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal PropertyName As String, ByVal DataSource As Object, ByVal DataMember As String)
            Add(New XRBinding(PropertyName, DataSource, DataMember))
        End Sub
    End Class

    Public Class XRControl
        Public Name As String
        Public Font As Font
        Public Location As Point
        Public Size As Size
        Public Borders As BorderSide
        Public BorderColor As Color
        Public Padding As PaddingInfo
        Public TextAlignment As TextAlignment
        Public Multiline As Boolean
        Public ReadOnly StylePriority As New StyleFlags
        Public ReadOnly Controls As New List(Of XRControl)
        Public ReadOnly DataBindings As New XRBindingCollection

        Public Text As String = ""

        Public Property Width() As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal Value As Integer)
                Size = New Size(Value, Size.Height)
            End Set
        End Property

        Public Property Height() As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal Value As Integer)
                Size = New Size(Size.Width, Value)
            End Set
        End Property
    End Class

    Public MustInherit Class Band
        Inherits XRControl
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

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRSummary
    End Class

    ''' <summary>Rich text, kept as RTF.</summary>
    Public Class XRRichText
        Inherits XRControl
        Implements ISupportInitialize

        Public SerializableRtfString As String = ""

        Public Sub LoadFile(ByVal Path As String)
            SerializableRtfString = IO.File.ReadAllText(Path)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Groups that hold no text: font and colour tables, styles, document info, pictures, and
        ' any group that starts with \*.
        Private Shared ReadOnly SkippedGroups As String() = {"fonttbl", "colortbl", "stylesheet", "info", "pict", "header", "footer"}

        ''' <summary>The plain text of the RTF, as the viewer shows it.</summary>
        Friend Function PlainText() As String
            Dim Rtf As String = SerializableRtfString
            Dim Result As New System.Text.StringBuilder
            Dim Skipping As New Stack(Of Boolean)
            Dim Skip As Boolean = False
            Dim i As Integer = 0
            Do While i < Rtf.Length
                Dim c As Char = Rtf(i)
                i += 1
                If c = "{"c Then
                    Skipping.Push(Skip)
                ElseIf c = "}"c Then
                    If Skipping.Count > 0 Then Skip = Skipping.Pop()
                ElseIf c = "\"c AndAlso i < Rtf.Length Then
                    Dim n As Char = Rtf(i)
                    If Char.IsLetter(n) Then
                        Dim Start As Integer = i
                        Do While i < Rtf.Length AndAlso Char.IsLetter(Rtf(i))
                            i += 1
                        Loop
                        Dim Word As String = Rtf.Substring(Start, i - Start)
                        Start = i
                        If i < Rtf.Length AndAlso Rtf(i) = "-"c Then i += 1
                        Do While i < Rtf.Length AndAlso Char.IsDigit(Rtf(i))
                            i += 1
                        Loop
                        Dim Argument As String = Rtf.Substring(Start, i - Start)
                        If i < Rtf.Length AndAlso Rtf(i) = " "c Then i += 1
                        If Array.IndexOf(SkippedGroups, Word) >= 0 Then
                            Skip = True
                        ElseIf Not Skip Then
                            Select Case Word
                                Case "par", "line"
                                    Result.Append(vbCrLf)
                                Case "tab"
                                    Result.Append(vbTab)
                                Case "u"
                                    Result.Append(ChrW(CInt(Argument) And &HFFFF))
                                    If i < Rtf.Length AndAlso Rtf(i) <> "\"c AndAlso Rtf(i) <> "{"c AndAlso Rtf(i) <> "}"c Then i += 1
                            End Select
                        End If
                    ElseIf n = "*"c Then
                        Skip = True
                        i += 1
                    ElseIf n = "'"c AndAlso i + 2 < Rtf.Length Then
                        If Not Skip Then Result.Append(System.Text.Encoding.GetEncoding(1252).GetString(New Byte() {Convert.ToByte(Rtf.Substring(i + 1, 2), 16)}))
                        i += 3
                    Else
                        If Not Skip AndAlso (n = "\"c OrElse n = "{"c OrElse n = "}"c) Then Result.Append(n)
                        i += 1
                    End If
                ElseIf Not Skip AndAlso c <> vbCr AndAlso c <> vbLf Then
                    Result.Append(c)
                End If
            Loop
            Return Result.ToString().Trim()
        End Function
    End Class

End Namespace
