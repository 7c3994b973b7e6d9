' Stand-in for DevExpress.XtraReports.Web (DevExpress XtraReports 8.2): the report viewer and its
' toolbar as ASP.NET controls. The viewer renders its report as plain HTML; the toolbar renders
' nothing of its own.
Imports System.Data
Imports System.Web
Imports System.Web.UI
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits Control
    End Class

    Public Class ReportViewer
        Inherits Control

        Public Report As XtraReport

        ' The order in which the bands print: the detail band once for each row of the data.
        Private Shared ReadOnly PrintOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(DetailBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Protected Overrides Sub Render(ByVal Writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            Writer.Write("<div id=""" & ClientID & """>")
            For Each Kind As Type In PrintOrder
                For Each Band As Band In Report.Bands
                    If Band.GetType() IsNot Kind Then Continue For
                    If Kind Is GetType(DetailBand) Then
                        For Each Row As DataRow In DetailRows()
                            RenderReportControl(Writer, Band, Row)
                        Next
                    Else
                        RenderReportControl(Writer, Band, Nothing)
                    End If
                Next
            Next
            Writer.Write("</div>")
        End Sub

        Private Function DetailRows() As IEnumerable(Of DataRow)
            Dim Data As DataSet = TryCast(Report.DataSource, DataSet)
            If Data Is Nothing OrElse Not Data.Tables.Contains(Report.DataMember) Then Return New DataRow() {Nothing}
            Return Data.Tables(Report.DataMember).Rows.Cast(Of DataRow)()
        End Function

        Private Shared Sub RenderReportControl(ByVal Writer As HtmlTextWriter, ByVal Control As XRControl, ByVal Row As DataRow)
            Dim Table As XRTable = TryCast(Control, XRTable)
            If Table IsNot Nothing Then
                Writer.Write("<table>")
                For Each TableRow As XRTableRow In Table.Rows
                    Writer.Write("<tr>")
                    For Each Cell As XRTableCell In TableRow.Cells
                        Writer.Write("<td>")
                        RenderContent(Writer, Cell, Row)
                        Writer.Write("</td>")
                    Next
                    Writer.Write("</tr>")
                Next
                Writer.Write("</table>")
            Else
                Writer.Write("<div>")
                RenderContent(Writer, Control, Row)
                Writer.Write("</div>")
            End If
        End Sub

        Private Shared Sub RenderContent(ByVal Writer As HtmlTextWriter, ByVal Control As XRControl, ByVal Row As DataRow)
            Writer.Write(HttpUtility.HtmlEncode(ShownText(Control, Row)))
            For Each Child As XRControl In Control.Controls
                RenderReportControl(Writer, Child, Row)
            Next
        End Sub

        ' A control bound to "Table.Column" shows that column of the row being printed.
        Private Shared Function ShownText(ByVal Control As XRControl, ByVal Row As DataRow) As String
            For Each Binding As XRBinding In Control.DataBindings
                If Binding.PropertyName = "Text" AndAlso Row IsNot Nothing Then
                    Dim Column As String = Binding.DataMember.Substring(Binding.DataMember.LastIndexOf("."c) + 1)
                    If Row.Table.Columns.Contains(Column) Then Return Convert.ToString(Row(Column))
                    Return ""
                End If
            Next
            Dim RichText As XRRichText = TryCast(Control, XRRichText)
            If RichText IsNot Nothing Then Return RichText.PlainText()
            Return Control.Text
        End Function
    End Class

End Namespace
