' Builds an Ixtelin object from fixed values on page load and shows the report that its
' CreatePrint returns; if anything throws, the viewer and toolbar are hidden and the exception
' message is shown.
Partial Public Class ShowIxtelin
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim po As New Ixtelin
            po.TransactionSeries = "PO"
            po.TransactionDate = ("2017-04-5")
            po.TransactionNumber = 1
            po.StoreCode = 1
            po.IsPending = False
            po.Type = "POCopy"
            po.FilePath = ""

            ' The viewer is only given a report if CreatePrint returns without throwing.
            rptViewer.Report = po.CreatePrint

        Catch ex As Exception
            ReportToolbar1.Visible = False
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            ' The message text takes the place of the report.
            lblResult.Visible = True
            lblResult.InnerText = ex.Message
        End Try
    End Sub

End Class
