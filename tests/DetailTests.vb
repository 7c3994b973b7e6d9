Imports System.Data.Common
Imports System.Xml
Imports Fennoren.Web.Help

Public Class DetailTests

    Private Shared Function OrderParams(ByVal PONumber As Integer) As Hashtable
        Dim ParamTable As New Hashtable
        ParamTable.Add("PODate", New Date(2017, 4, 5))
        ParamTable.Add("PONumber", PONumber)
        ParamTable.Add("SCode", 1)
        ParamTable.Add("Status", False)
        ParamTable.Add("POSeries", "PO")
        ParamTable.Add("Mode", "1")
        Return ParamTable
    End Function

    <Fact>
    Public Sub SampleOrderLinesComeAsXmlInLineOrder()
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Dim Doc As New XmlDocument
            Doc.LoadXml(Ixtelin.GetPOCopyDetail4Print(Con, OrderParams(1)))
            Dim Lines As XmlNodeList = Doc.SelectNodes("/PODetails/PODetail")
            Assert.Equal(3, Lines.Count)
            Assert.Equal("<PODetail SNo=""1"" Quantity=""3"" MRP=""499.00"" AlternateProductCodes=""SHIRT-101"" PurchasePrice=""125.50"" SizeName=""M"" />", Lines(0).OuterXml)
            Assert.Equal("2", Lines(1).Attributes("SNo").Value)
            Assert.Equal("JEANS-202", Lines(1).Attributes("AlternateProductCodes").Value)
            Assert.Equal("3", Lines(2).Attributes("SNo").Value)
            Assert.Null(Lines(2).Attributes("SizeName"))
        End Using
    End Sub

    <Fact>
    Public Sub OrderThatIsNotThereGivesNoRecordFound()
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Assert.Equal("No Record Found", Ixtelin.GetPOCopyDetail4Print(Con, OrderParams(99)))
        End Using
    End Sub

End Class
