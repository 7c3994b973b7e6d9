Imports System.Configuration
Imports System.Data.Common
Imports System.IO
Imports System.Net
Imports Fennoren.Web.Help

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class PageTests

    Private Shared Function GetPage() As String
        Using Client As New WebClient
            Return Client.DownloadString(ConfigurationManager.AppSettings("PageUrl"))
        End Using
    End Function

    Private Shared Sub Execute(ByVal Sql As String)
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = Sql
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Changes the sample order for one request of the page, and puts it back after.
    Private Shared Function GetPageWith(ByVal Change As String, ByVal Undo As String) As String
        Execute(Change)
        Try
            Return GetPage()
        Finally
            Execute(Undo)
        End Try
    End Function

    <Fact>
    Public Sub PageShowsTheSampleOrderPrint()
        Dim Html As String = GetPage()
        Assert.Contains("<div>Purchase Order Copy</div>", Html)
        Assert.Contains("<td>Order No.</td><td>:</td><td>PO1</td><td>Date</td><td>:</td><td>05/04/2017</td>", Html)
        Assert.Contains("<div>North Star Retail</div>", Html)
        Assert.Contains("12 Market Road,Near Clock Tower," & vbCrLf & "Pune - 411001,Phone : 020-5550101", Html)
        Assert.Contains("Plot 7, MIDC,Bhosari," & vbCrLf & "Pune - 411026", Html)
        Assert.Contains("Coastal Textiles," & vbCrLf & "44 Mill Lane,Ichalkaranji,Kolhapur - 416115.", Html)
        Assert.Contains("<td>1</td><td>SHIRT-101</td><td>499.00</td><td>M</td><td>3</td><td>125.50</td><td>376.50</td>", Html)
        Assert.Contains("<td>2</td><td>JEANS-202</td><td>1299.00</td><td>L</td><td>2</td><td>650.00</td><td>1300.00</td>", Html)
        Assert.Contains("<td>3</td><td>SOCKS-303</td><td>99.00</td><td></td><td>10</td><td>40.00</td><td>400.00</td>", Html)
        Assert.Contains("<td>SUB TOTAL</td><td>15.00</td><td></td><td>2076.50</td>", Html)
        Assert.Contains("<td>VAT</td><td>:</td><td>201.33</td>", Html)
        Assert.Contains("<td>GRAND TOTAL</td><td>:</td><td>2277.83</td>", Html)
        Assert.Contains("Rupees two thousand two hundred and seventy-seven and eighty-three paise only", Html)
        Assert.Contains("<tr><td>VAT 5%</td><td>776.50</td><td>38.83</td></tr><tr><td>VAT 12.5%</td><td>1300.00</td><td>162.50</td></tr>", Html)
        Assert.DoesNotContain("lblResult", Html)
    End Sub

    <Fact>
    Public Sub CancelledOrderIsHeadedCancelled()
        Dim Html As String = GetPageWith("UPDATE POHeaders SET TransactionValidity = 1 WHERE StoreCode = 1 AND POSeries = 'PO' AND PONumber = 1",
                                         "UPDATE POHeaders SET TransactionValidity = 0 WHERE StoreCode = 1 AND POSeries = 'PO' AND PONumber = 1")
        Assert.Contains("<div>Purchase Order Cancelled</div>", Html)
        Assert.DoesNotContain("Purchase Order Copy", Html)
    End Sub

    <Fact>
    Public Sub StoreWithoutWarehouseIsPrintedWithNoWarehouseAddress()
        Dim Html As String = GetPageWith("UPDATE Stores SET WareHouseCode = NULL WHERE StoreCode = 1",
                                         "UPDATE Stores SET WareHouseCode = 2 WHERE StoreCode = 1")
        Assert.Contains("<div>North Star Retail</div>", Html)
        Assert.DoesNotContain("Plot 7, MIDC", Html)
        Assert.DoesNotContain("lblResult", Html)
    End Sub

    <Fact>
    Public Sub DeclarationFileInTheClientsFolderIsShown()
        Dim Declaration As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "src", "shopaid", "popages", "poprint", "NorthStar", "Declaration", "Declaration.rtf")
        Directory.CreateDirectory(Path.GetDirectoryName(Declaration))
        File.WriteAllText(Declaration, "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0\fs16 We declare that the goods are as ordered.\par}")
        Try
            Assert.Contains("<div>We declare that the goods are as ordered.</div>", GetPage())
        Finally
            File.Delete(Declaration)
        End Try
    End Sub

    <Theory>
    <InlineData("UPDATE POHeaders SET SupplierCode = 'S999' WHERE StoreCode = 1 AND POSeries = 'PO' AND PONumber = 1",
                "UPDATE POHeaders SET SupplierCode = 'S001' WHERE StoreCode = 1 AND POSeries = 'PO' AND PONumber = 1",
                "No supplier with code S999-ssp_GetSupplierDetails4PrintOut Errorcheck - Ixtelin SupplierNode")>
    <InlineData("UPDATE Stores SET WareHouseCode = 9 WHERE StoreCode = 1",
                "UPDATE Stores SET WareHouseCode = 2 WHERE StoreCode = 1",
                "No store with code 9-ssp_GetStoreDetails4PrintOut For Warehouse Errorcheck - Ixtelin StoreNode")>
    Public Sub MissingSupplierOrStoreShowsTheErrorInPlaceOfTheReport(ByVal Change As String, ByVal Undo As String, ByVal Message As String)
        Dim Html As String = GetPageWith(Change, Undo)
        Assert.Contains("<div id=""lblResult"">" & Message & "</div>", Html)
        Assert.DoesNotContain("rptViewer", Html)
    End Sub

End Class
