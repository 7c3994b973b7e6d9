' Builds and returns a filled RPOIxtelin purchase-order report for one order, identified by the
' store, series, number, date and pending flag set through the IPOPrint properties. CreatePrint
' opens a connection and reads the order header and two line-item sets as XML strings: one set
' comes from POPrintHelper and one from the shared GetPOCopyDetail4Print below. It loads each
' string into a DataSet and fetches store, warehouse and supplier details through stored
' procedures that return XML. It then fills the report's labels, binds the line table to the
' second detail set and builds a per-tax summary from the first. The Errorcheck field records the
' stage reached, so a failure names where it stopped, and the connection is closed in every case.
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4POPrint
Imports System.Xml
Imports System.IO
Imports System.Drawing
Imports DevExpress.XtraReports.UI

''' <summary>
''' Purchase order print for this layout. The caller sets the properties, then CreatePrint returns
''' the filled RPOIxtelin report.
''' </summary>
Public Class Ixtelin
    Implements Shopaid.Interfaces.IPOPrint


    ''' <summary>
    ''' Store whose options, store record and print details CreatePrint reads. It is also sent to
    ''' the procedures as the SCode parameter.
    ''' </summary>
    Private Print_StoreCode As Int32
    Private Print_TerminalNumber As Int32
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Int32
    Private Print_TransactionSeries As String
    Private Print_Type As String

    ''' <summary>
    ''' XML produced by the shared GetPOCopyDetail4Print, holding one PODetail element per order
    ''' line.
    ''' </summary>
    Private Detail4Ixtelin As String

    Private Print_FilePath As String

    Private T As Tax
    ''' <summary>
    ''' Label of the current stage in CreatePrint. The catch block appends it to the error message,
    ''' so it must be set before each step that can fail.
    ''' </summary>
    Private Errorcheck As String = ""
    Private Print_Mode As String
    Private Print_IsPending As Boolean
    Private Caltotamt As Double = 0
    Private Print_ImagePath As String
    Private Print_isTempGrn As Boolean

    Private Con As System.Data.Common.DbConnection
    Private Cmd As System.Data.Common.DbCommand
    Private Amount As Double = 0
    Private Row As DataRow

    ''' <summary>
    ''' Line items bound to the report's detail band. Its only table is renamed Products4PeltaLor,
    ''' and an Amount column is added before binding.
    ''' </summary>
    Private DetailDs4PeltaLor As DataSet
    Private ParentFolderName As String
    Private DetailPrint As String
    Private ParamTable As Hashtable
    ''' <summary>
    ''' This is a field rather than a local, so it keeps its value between calls on one instance. It
    ''' is assigned only when the store record has a non-empty WareHouseCode.
    ''' </summary>
    Private WHCode As Integer

    Private ParamTable1 As Hashtable
    Private ReqNum As String
    Private Planname As String
    Private ReqDate As String
    Private flag As Integer = 0

    Private st As StringReader
    Private CR As Currency
    ''' <summary>
    ''' Header and Detail hold the raw XML text returned by POPrintHelper. PONo is the series
    ''' followed by the number, as printed on the report.
    ''' </summary>
    Private StoreDetails, Header, Detail, PONo As String
    ''' <summary>
    ''' The store, warehouse and supplier documents are loaded from stored-procedure results only
    ''' after checking for their root tags. Each one's first record is then taken as the matching
    ''' node.
    ''' </summary>
    Private StoreXML As XmlDocument
    Private Taxtable As DataTable
    Private WHXML As XmlDocument
    Private WHNode As XmlNode
    Private StoreNode As XmlNode
    Private SupplierDetails As String
    Private SupplierXML As XmlDocument
    Private SupplierNode As XmlNode
    Private WarehouseDetails As String

    Private PrecisionValue As String
    Private PrecisionText As String
    Private PreciosionDataBind As String
    Private PrecisionrXtraReports As String
    Private Summary As XRSummary
    Private GHB As Boolean


    ''' <summary>
    ''' Expects the order properties to have been set first. It runs inside a web request, because
    ''' HttpContext.Current is used to map the paths of the declaration and terms files. Any failure
    ''' is rethrown as an ApplicationException that carries the stage label.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.IPOPrint.CreatePrint
        Dim printfontsize As Integer = 0
        Dim PrecisionText, PreciosionDataBind, Precision4CostText, Precision4Store As String
        Dim PreciosionDataBindValue, Precision4CostTextValue As String
        Dim rptPOConsolidation As RPOIxtelin
        Dim Store As Store
        Dim strAddress As New System.Text.StringBuilder
        Dim PrintDocumentName As String
        Dim DetailDs As DataSet
        Dim cellHBAmt As XRTableCell
        Dim RowHBAmt As XRTableRow
        Dim TaxBasicAMT As Double = 0
        Dim TaxNetValue As Double = 0
        Dim HBTotalAmount As Double = 0
        Dim HBNetRate As Double = 0
        Dim HBTotalTax As Double = 0
        Dim ReportType, ReportWorkerName As String
        Dim TempPODate As String
        Dim PODCopyDs As DataSet





        ReportType = "Ixtelin"
        ReportWorkerName = "1"
        PrintDocumentName = ""
        Try
            Errorcheck = "Connection"
            ' The connection comes from Helper and is opened here if needed. It is shared by every
            ' lookup below and is closed in Finally, even after the report is returned.
            Con = CType(Helper.GetConnection, System.Data.Common.DbConnection)
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            Errorcheck = "Ixtelin Precision Values"
            'Ixtelin
            Precision4CostText = Helper.GetPrecision4FormatFnc(2)

            PrecisionValue = Helper.GetPrecision4Reports()
            ' These assign the locals declared above, which hide the fields of the same names.
            ' Both are built by the same call from the same Precision option, so the first tax row
            ' and the later rows use the same format.
            PrecisionText = Helper.GetPrecision4FormatFnc(CType(Helper.GetOptionValue4ParamKey("Precision", Print_StoreCode, Con), Integer))
            PreciosionDataBind = Helper.GetPrecision4FormatFnc(CType(Helper.GetOptionValue4ParamKey("Precision", Print_StoreCode, Con), Integer))
            PreciosionDataBindValue = Helper.GetPrecision4FormatFnc(CType(Helper.GetOptionValue4ParamKey("Precision4Quantity", Print_StoreCode, Con), Integer))
            Precision4CostTextValue = Helper.GetPrecision4FormatFnc(CType(Helper.GetWebSettingsOptionValue("Precision4Cost", Print_StoreCode, Con), Integer))
            PrecisionrXtraReports = Helper.GetPrecision4XtraReports(Con, Print_StoreCode)
            ' Store.Precision gives Precision4Store, which formats every money value taken from
            ' the header and the computed line Amount.
            Store = New Store("StoreCode=" & Print_StoreCode, Con)
            rptPOConsolidation = New RPOIxtelin
            Precision4Store = Helper.GetPrecision4FormatFnc(Store.Precision)


            Errorcheck = "Ixtelin BillPrintHelper"
            '----- For Invoice
            Dim Invoice, CancelInvoice
            Invoice = Helper.GetOptionValue4ParamKey("InvoicePrintHeaderMessage1", Print_StoreCode, Con)
            CancelInvoice = Helper.GetOptionValue4ParamKey("PurchaseReturnPrintHeader", Print_StoreCode, Con)

            Errorcheck = "Ixtelin ParamTable"
            ' Key names are sent as parameter names. GetPOCopyDetail4Print below turns each key
            ' into a stored-procedure parameter carrying its value.
            ParamTable = New Hashtable
            ParamTable.Add("PODate", Print_TransactionDate)
            ParamTable.Add("PONumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Status", IsPending)

            ParamTable.Add("POSeries", Print_TransactionSeries)
            ' Plain concatenation, so a series of "PO" and a number of 42 give "PO42".
            PONo = Print_TransactionSeries & Print_TransactionNumber

            '----- Call to Get Header and Detail for Print 
            Errorcheck = "Ixtelin Header"
            Header = POPrintHelper.GetPOCopyHeader4Print(Con, ParamTable, PreciosionDataBind)

            Errorcheck = "Ixtelin Detail"
            Detail = POPrintHelper.GetPOCopyDetail4Print(Con, ParamTable, PreciosionDataBind)

            ' A fresh table is built so that the extra Mode key goes only to the shared detail
            ' call and not to the two helper calls above.
            ParamTable = New Hashtable
            ParamTable.Add("PODate", Print_TransactionDate)
            ParamTable.Add("PONumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Status", IsPending)

            ParamTable.Add("POSeries", Print_TransactionSeries)
            ParamTable.Add("Mode", "1")


            ' Returns a PODetails document whose attributes are SNo, Quantity, MRP,
            ' AlternateProductCodes, PurchasePrice and SizeName, already formatted as text.
            Detail4Ixtelin = GetPOCopyDetail4Print(Con, ParamTable)


            Errorcheck = "Ixtelin HeaderDS"
            '----- Pass Header and Detail result into Dataset
            If Header Is Nothing = False Then
                ' Every header field used later is read from row 0 of the first table in this
                ' DataSet.
                st = New StringReader(Header)
                PODCopyDs = New DataSet
                PODCopyDs.ReadXml(st)
            End If

            Errorcheck = "Ixtelin DetailDs"
            If Detail4Ixtelin Is Nothing = False Then
                st = New StringReader(Detail4Ixtelin)
                DetailDs4PeltaLor = New DataSet
                DetailDs4PeltaLor.ReadXml(st)
                ' The bound table is renamed so that the DataMember and the "Products4PeltaLor.*"
                ' binding paths below find it. Keep the three in step.
                DetailDs4PeltaLor.Tables(0).TableName = "Products4PeltaLor"
            End If

            If Detail Is Nothing = False Then
                st = New StringReader(Detail)
                DetailDs = New DataSet
                DetailDs.ReadXml(st)
                ' This set, not the bound one, feeds the tax breakup. The breakup needs its
                ' PurchaseTaxCode, VATDescription, NetAmount and Vat columns.
                DetailDs.Tables(0).TableName = "Products"
            End If


            Errorcheck = "Ixtelin SupplierNode"

            ' Amount is not in the detail XML. It is computed per line here, and AcceptChanges
            ' leaves the table unmarked before and after the fill.
            DetailDs4PeltaLor.Tables(0).Columns.Add("Amount", GetType(Decimal))
            DetailDs4PeltaLor.AcceptChanges()

            For i As Int32 = 0 To DetailDs4PeltaLor.Tables(0).Rows.Count - 1
                ' Quantity and PurchasePrice arrive as formatted text and are parsed back with
                ' CDbl. For example, "3" and "125.50" give 376.5, which is then formatted with the
                ' store precision.
                DetailDs4PeltaLor.Tables(0).Rows(i)("Amount") = Format(CDbl(DetailDs4PeltaLor.Tables(0).Rows(i)("Quantity")) * CDbl(DetailDs4PeltaLor.Tables(0).Rows(i)("PurchasePrice")), Precision4Store)
            Next
            DetailDs4PeltaLor.AcceptChanges()

            SupplierDetails = ""
            ' The supplier is looked up only when the header has a row and a non-empty
            ' SupplierCode. Otherwise SupplierXML keeps whatever it already held on this instance.
            If PODCopyDs.Tables(0).Rows.Count > 0 AndAlso PODCopyDs.Tables(0).Rows(0)("SupplierCode") <> "" Then
                SupplierDetails = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", CStr(PODCopyDs.Tables(0).Rows(0)("SupplierCode")))
                ' Any result without the root tag is treated as an error text and thrown together
                ' with the procedure name.
                If SupplierDetails.Contains("<SupplierDetails>") Then
                    SupplierXML = New XmlDocument
                    SupplierXML.LoadXml(SupplierDetails)
                Else
                    Throw New ApplicationException(SupplierDetails & "-" & "ssp_GetSupplierDetails4PrintOut")
                End If
                SupplierNode = SupplierXML.SelectSingleNode("//SupplierDetails/Supplier")
            End If
            '----- Execute StoreSP 
            Errorcheck = "Ixtelin StoreXML"
            ' The store's own record supplies the brand name, address, tax numbers and warehouse
            ' code.
            StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Print_StoreCode))

            If StoreDetails.Contains("<StoreDetails>") Then
                StoreXML = New XmlDocument
                StoreXML.LoadXml(StoreDetails)
            Else
                Throw New ApplicationException(StoreDetails & "-" & "ssp_GetStoreDetails4PrintOut")
            End If

            'end
            Errorcheck = "Ixtelin StoreNode"
            StoreNode = StoreXML.SelectSingleNode("//StoreDetails/Store")

            ' An empty WareHouseCode leaves WHCode unchanged, and CInt throws on non-numeric text.
            If StoreNode.Attributes("WareHouseCode").Value <> "" Then
                WHCode = CInt(StoreNode.Attributes("WareHouseCode").Value)
            End If

            ' For an Integer, Nothing compares as 0, so a warehouse code of 0 or an empty one
            ' skips the warehouse lookup, and the warehouse address is left empty.
            If WHCode <> Nothing Then
                ' The same store procedure is queried again with the warehouse code, so the
                ' warehouse is read as a store record with the same attributes.
                WarehouseDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(WHCode))
                If WarehouseDetails.Contains("<StoreDetails>") Then
                    WHXML = New XmlDocument
                    WHXML.LoadXml(WarehouseDetails)
                Else
                    Throw New ApplicationException(WarehouseDetails & "-" & "ssp_GetStoreDetails4PrintOut For Warehouse")
                End If
                'end
                WHNode = WHXML.SelectSingleNode("//StoreDetails/Store")
            End If

            Errorcheck = "Ixtelin TDate"
            TempPODate = Format(Print_TransactionDate, "dd/MM/yyyy")

            Errorcheck = "Ixtelin Type"
            ' A TransactionValidity of 1 takes precedence, so a cancelled order is labelled
            ' cancelled even when Print_Type is POCopy.
            If PODCopyDs.Tables(0).Rows(0)("TransactionValidity") = 1 Then
                rptPOConsolidation.lblType.Text = "Purchase Order Cancelled"
            ElseIf Print_Type = "POCopy" Then
                rptPOConsolidation.lblType.Text = "Purchase Order Copy"
            Else
                rptPOConsolidation.lblType.Text = "Purchase Order"
            End If

            Errorcheck = "StoreBrandName"
            rptPOConsolidation.lblStoreBrandName.Text = StoreNode.Attributes("StoreBrandName").Value

            ' Each non-empty part adds its own trailing separator. For example, Address1 "A1",
            ' city "C", pincode "P" and landline "L" give "A1,C - P,Phone : L".
            strAddress = New System.Text.StringBuilder
            Errorcheck = "Ixtelin StoreDetails"

            If StoreNode.Attributes("Address1").Value <> "" Then
                strAddress.Append(StoreNode.Attributes("Address1").Value & ",")
            End If
            If StoreNode.Attributes("Address2").Value <> "" Then
                ' The CR LF after Address2 starts a new line in the printed address.
                strAddress.Append(StoreNode.Attributes("Address2").Value & "," & Chr(13) + Chr(10))
            End If
            If StoreNode.Attributes("Address3").Value <> "" Then
                strAddress.Append(StoreNode.Attributes("Address3").Value & ",")
            End If
            ' Both conditions are evaluated. When the pincode is empty only the city is added, and
            ' when the city is empty the pincode is dropped as well.
            If StoreNode.Attributes("CityName").Value <> "" And StoreNode.Attributes("Pincode").Value <> "" Then
                strAddress.Append(StoreNode.Attributes("CityName").Value & " - " & StoreNode.Attributes("Pincode").Value)
            Else
                strAddress.Append(StoreNode.Attributes("CityName").Value)
            End If
            If StoreNode.Attributes("LandLine").Value <> "" Then
                strAddress.Append(",Phone : " & StoreNode.Attributes("LandLine").Value)
            End If
            If StoreNode.Attributes("Email").Value <> "" Then
                strAddress.Append(",Email :" & StoreNode.Attributes("Email").Value & ",")
            End If
            rptPOConsolidation.lblStoreAddress.Text = strAddress.ToString()


            '---- Store TIN And CST NO for Site Direct
            strAddress = New System.Text.StringBuilder
            ' Empty TIN or CST values leave the labels with their designer text.
            If StoreNode.Attributes("TINNumber").Value <> "" Then
                rptPOConsolidation.lblHeaderVAT.Text = StoreNode.Attributes("TINNumber").Value
            End If
            If StoreNode.Attributes("CSTNumber").Value <> "" Then
                rptPOConsolidation.lblHeaderCST.Text = StoreNode.Attributes("CSTNumber").Value
            End If

            'End
            Errorcheck = "Ixtelin WarehouseDetails"
            ' WHNode is set only when a non-zero warehouse code was looked up, so otherwise the
            ' warehouse address label keeps its designer text.
            If WHNode Is Nothing = False Then
                strAddress = New System.Text.StringBuilder
                If WHNode.Attributes("Address1").Value <> "" Then
                    strAddress.Append(WHNode.Attributes("Address1").Value & ",")
                End If
                If WHNode.Attributes("Address2").Value <> "" Then
                    strAddress.Append(WHNode.Attributes("Address2").Value & "," & Chr(13) + Chr(10))
                End If
                If WHNode.Attributes("Address3").Value <> "" Then
                    strAddress.Append(WHNode.Attributes("Address3").Value & ",")
                End If
                If WHNode.Attributes("CityName").Value <> "" And WHNode.Attributes("Pincode").Value <> "" Then
                    strAddress.Append(WHNode.Attributes("CityName").Value & " - " & WHNode.Attributes("Pincode").Value)
                Else
                    strAddress.Append(WHNode.Attributes("CityName").Value)
                End If
                If WHNode.Attributes("LandLine").Value <> "" Then
                    strAddress.Append(",Phone : " & WHNode.Attributes("LandLine").Value)
                End If
                If WHNode.Attributes("Email").Value <> "" Then
                    strAddress.Append(",Email :" & WHNode.Attributes("Email").Value & ",")
                End If
                rptPOConsolidation.lblWarehouseAddress.Text = strAddress.ToString()
            End If
            'end


            '----- for Supplier Address
            Errorcheck = "Ixtelin SupplierDetails"

            ' An order with no supplier code has no supplier details, so its supplier address,
            ' phone and TIN cells are left empty.
            If SupplierXML Is Nothing = False Then
                ' Selects the same node as the supplier lookup above.
                SupplierNode = SupplierXML.SelectSingleNode("//SupplierDetails/Supplier")

                strAddress = New System.Text.StringBuilder
                If SupplierNode.Attributes("SupplierName").Value <> "" Then
                    ' The supplier name comes first and is followed by a line break. The rest of
                    ' the address stays on one line, separated by commas.
                    strAddress.Append(SupplierNode.Attributes("SupplierName").Value & "," & Chr(13) + Chr(10))
                End If
                If SupplierNode.Attributes("SPAddress1").Value <> "" Then
                    strAddress.Append(SupplierNode.Attributes("SPAddress1").Value & ",")
                End If
                If SupplierNode.Attributes("SPAddress2").Value <> "" Then
                    strAddress.Append(SupplierNode.Attributes("SPAddress2").Value & ",")
                End If
                If SupplierNode.Attributes("SPAddress3").Value <> "" Then
                    strAddress.Append(SupplierNode.Attributes("SPAddress3").Value & ",")
                End If
                If SupplierNode.Attributes("SPCityName").Value <> "" And SupplierNode.Attributes("SPPinCode").Value <> "" Then
                    ' Unlike the store address, the supplier address ends with a full stop when
                    ' both the city and the pincode are present.
                    strAddress.Append(SupplierNode.Attributes("SPCityName").Value & " - " & SupplierNode.Attributes("SPPinCode").Value & ".")
                Else
                    strAddress.Append(SupplierNode.Attributes("SPCityName").Value)
                End If

                rptPOConsolidation.cellSupAddress.Text = strAddress.ToString()

                '---- End for Supplier Address

                '---- Start for Supplier Phone No   
                If SupplierNode.Attributes("SPMobile").Value <> "" Then
                    rptPOConsolidation.cellSupPhone.Text = SupplierNode.Attributes("SPMobile").Value
                End If
                'end 
                '---- Start for Supplier TIN No

                If SupplierNode.Attributes("TDTINNumber").Value <> "" Then
                    rptPOConsolidation.cellSupTIN.Text = SupplierNode.Attributes("TDTINNumber").Value
                End If
            End If
            'end
            '----- start for PODate 
            If PODCopyDs.Tables(0).Rows(0)("PODate") <> "" Then
                rptPOConsolidation.cellOrderDate.Text = CStr(PODCopyDs.Tables(0).Rows(0)("PODate"))
            End If

            rptPOConsolidation.cellOrderNo.Text = PONo
            Errorcheck = "Ixtelin Databinding"
            ' With DataMember set, the detail band repeats once per row of Products4PeltaLor, and
            ' each cell takes the column named after the table prefix.
            rptPOConsolidation.DataSource = DetailDs4PeltaLor
            rptPOConsolidation.DataMember = "Products4PeltaLor"

            rptPOConsolidation.cellSNo.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.SNo")
            rptPOConsolidation.cellArticle.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.AlternateProductCodes")

            '---- Start Edit 
            rptPOConsolidation.cellSizeDetails.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.SizeName")
            rptPOConsolidation.cellQty.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.Quantity")
            rptPOConsolidation.cellMRP.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.MRP")
            rptPOConsolidation.cellRate.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.PurchasePrice")
            rptPOConsolidation.cellAmount.DataBindings.Add("Text", DetailDs4PeltaLor, "Products4PeltaLor.Amount")

            ' The quantity total is printed as returned, without reformatting.
            rptPOConsolidation.lblSubQty.Text = PODCopyDs.Tables(0).Rows(0)("TotalQty").ToString()
            ' The totals are taken from the header as stored, not summed from the lines, and are
            ' formatted with the store precision.
            rptPOConsolidation.lblSubAmount.Text = Format(CDbl(PODCopyDs.Tables(0).Rows(0)("SubTotal")), Precision4Store)
            rptPOConsolidation.cellGrandTotal.Text = Format(CDbl(PODCopyDs.Tables(0).Rows(0)("TotalAmount")), Precision4Store)
            rptPOConsolidation.cellCST.Text = Format(CDbl(PODCopyDs.Tables(0).Rows(0)("TotalVat")), Precision4Store)
            '--- for Round Off
            rptPOConsolidation.cellROD.Text = Format(0, Precision4Store)

            '----- Display  AmountInWords
            rptPOConsolidation.lblAmtinWords.Text = Helper.AmountInWords(PODCopyDs.Tables(0).Rows(0)("TotalAmount").ToString)

            ' The RTF path uses the client name with its spaces removed. When the file is absent,
            ' the label keeps its designer content, and the terms file below follows the same
            ' rule.
            If File.Exists(System.Web.HttpContext.Current.Server.MapPath("/shopaid/popages/poprint/" & Setup.GetClientName(Con).Replace(" ", "") & "/Declaration/Declaration.rtf")) Then
                rptPOConsolidation.lblDeclaration.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/popages/poprint/" & Setup.GetClientName(Con).Replace(" ", "") & "/Declaration/Declaration.rtf"))
            End If

            If File.Exists(System.Web.HttpContext.Current.Server.MapPath("/shopaid/popages/poprint/" & Setup.GetClientName(Con).Replace(" ", "") & "/Terms/Terms.rtf")) Then
                rptPOConsolidation.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/popages/poprint/" & Setup.GetClientName(Con).Replace(" ", "") & "/Terms/Terms.rtf"))
            End If

            ' Appended to the label's designer text rather than replacing it.
            rptPOConsolidation.lblFooterStoreBrandName.Text = rptPOConsolidation.lblFooterStoreBrandName.Text & StoreNode.Attributes("StoreBrandName").Value
            rptPOConsolidation.lblUser.Text = CType(PODCopyDs.Tables(0).Rows(0)("UserName"), String)
            rptPOConsolidation.cellSupRemark.Text = CStr(PODCopyDs.Tables(0).Rows(0)("Remarks"))

            Errorcheck = "Tax Breakup"
            ' One row per distinct pair of tax code and description, taken from the POPrintHelper
            ' detail set.
            Dim distinctTax As DataTable = DetailDs.Tables(0).DefaultView.ToTable(True, "PurchaseTaxCode", "VATDescription")

            Taxtable = New DataTable("TAX")
            Taxtable.Columns.Add(New DataColumn("PurchaseTaxCode", System.Type.GetType("System.String")))
            Taxtable.Columns.Add(New DataColumn("BasicAmount", System.Type.GetType("System.Decimal")))
            Taxtable.Columns.Add(New DataColumn("TaxValue", System.Type.GetType("System.Decimal")))

            Errorcheck = "Tax Breakup Row"
            For nLoopVariable As Int32 = 0 To distinctTax.Rows.Count - 1
                Dim NetAmount As Decimal = 0
                Dim VatAmount As Decimal = 0
                Errorcheck = "27"
                ' Sums NetAmount and Vat over the lines with the same tax code. For example, lines
                ' with code A of 100/5 and 50/2.5 and one line with code B of 200/10 give A
                ' 150/7.5 and B 200/10.
                For i As Int32 = 0 To DetailDs.Tables(0).Rows.Count - 1
                    If distinctTax.Rows(nLoopVariable)("PurchaseTaxCode") = DetailDs.Tables(0).Rows(i)("PurchaseTaxCode") Then
                        NetAmount += Val(DetailDs.Tables(0).Rows(i)("NetAmount"))
                        VatAmount += Val(DetailDs.Tables(0).Rows(i)("Vat"))
                    End If
                Next
                Dim TaxRow As DataRow = Taxtable.NewRow
                ' The description, not the code, is stored under PurchaseTaxCode, so the summary
                ' shows the tax name.
                TaxRow("PurchaseTaxCode") = distinctTax.Rows(nLoopVariable)("VATDescription")
                TaxRow("BasicAmount") = NetAmount
                TaxRow("TaxValue") = VatAmount
                Taxtable.Rows.Add(TaxRow)
                Errorcheck = "28"
            Next
            Taxtable.AcceptChanges()

            Dim fo As Font

            Errorcheck = "29"

            ' Applied only to the rows added at runtime, so that they match the designer row.
            fo = New Font("Tahoma", 8.25F, FontStyle.Regular)

            Errorcheck = "30"
            ' The first tax entry fills the designer's RowTax row. Each later entry gets a new
            ' three-cell row appended to tblTax, so an order with a single tax adds no rows.
            If Taxtable.Rows.Count > 0 Then
                For nLoopVariable As Int32 = 0 To Taxtable.Rows.Count - 1
                    Row = Taxtable.Rows(nLoopVariable)
                    Select Case nLoopVariable + 1
                        Case 1
                            Errorcheck = "31"

                            rptPOConsolidation.RowTax.Text = CStr(Row("PurchaseTaxCode"))
                            rptPOConsolidation.RowBasicAmount.Text = Format(Val(Row("BasicAmount")), PrecisionText)
                            rptPOConsolidation.RowTaxValue.Text = Format(Val(Row("TaxValue")), PrecisionText)

                        Case Else
                            Errorcheck = "32"

                            ' A new row and new cells for every entry, because an XRTableRow and
                            ' its cells can belong to only one table.
                            RowHBAmt = New XRTableRow
                            RowHBAmt.Font = fo
                            RowHBAmt.Width = 100
                            RowHBAmt.Height = 16

                            Errorcheck = "33"

                            cellHBAmt = New XRTableCell
                            cellHBAmt.Width = 100
                            cellHBAmt.Font = fo
                            cellHBAmt.Text = CStr(Row("PurchaseTaxCode"))
                            cellHBAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                            cellHBAmt.BorderColor = Color.Black
                            ' The first cell draws the left edge and every cell draws its right
                            ' and bottom edges, so the added rows form one grid under the designer
                            ' row.
                            cellHBAmt.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom

                            RowHBAmt.Cells.Add(cellHBAmt)

                            Errorcheck = "34"
                            cellHBAmt = New XRTableCell
                            cellHBAmt.Width = 100
                            cellHBAmt.Font = fo
                            cellHBAmt.Text = Format(Val(Row("BasicAmount")), PreciosionDataBind)
                            cellHBAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                            cellHBAmt.BorderColor = Color.Black
                            cellHBAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom

                            RowHBAmt.Cells.Add(cellHBAmt)

                            Errorcheck = "35"

                            cellHBAmt = New XRTableCell
                            cellHBAmt.Width = 100
                            cellHBAmt.Font = fo
                            cellHBAmt.Text = Format(Val(Row("TaxValue")), PreciosionDataBind)
                            cellHBAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                            cellHBAmt.BorderColor = Color.Black
                            cellHBAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom

                            RowHBAmt.Cells.Add(cellHBAmt)

                            Errorcheck = "TaxBreakup Row36"

                            rptPOConsolidation.tblTax.Rows.Add(RowHBAmt)

                    End Select
                Next
            End If


            Return rptPOConsolidation
        Catch ex As Exception
            ' Only the message and the stage label reach the caller.
            Throw New ApplicationException(ex.Message & " " & "Errorcheck - " & Errorcheck)
        Finally

            ' Runs after the Return as well, so the connection is closed whether or not the report
            ' was built.
            If Con Is Nothing = False AndAlso Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Runs ssp_POCopyDetailXML with every key of ParamTable as a parameter and turns each returned
    ''' row into a PODetail element with formatted attributes. It returns the document as text, or
    ''' "No Record Found" when the procedure yields no rows. The connection must already be open,
    ''' and this method does not close it.
    ''' </summary>
    Public Shared Function GetPOCopyDetail4Print(ByVal Con As System.Data.Common.DbConnection, ByVal ParamTable As Hashtable, Optional ByVal DecimalPrecision As Int32 = 0) As String
        Dim Cmd As System.Data.Common.DbCommand
        Dim DR As System.Data.Common.DbDataReader
        Dim PrecisionValue, PrecisionText, PreciosionDataBind, Precision4CostText As String
        Dim Key As String
        Dim CurNode As Xml.XmlElement
        Dim Counter As Integer = 1

        Dim Precision4Qnty, Precision4QntyText As String

        Try
            Cmd = Factory.CreateCommand(Con)
            Cmd.Connection = Con
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "ssp_POCopyDetailXML"
            ' Each key becomes a parameter name with its value, so callers control the full
            ' parameter list, including Mode.
            For Each Key In ParamTable.Keys
                Cmd.Parameters.Add(Factory.CreateParameter(Con, Key, ParamTable(Key)))
            Next

            ' An empty quantity option falls back to "0", and an empty Precision option falls back
            ' to "2" just below.
            PrecisionValue = System.Convert.ToString(Helper.GetOptionValue4ParamKey("Precision4Quantity", CInt(ParamTable("SCode")), Con))
            If PrecisionValue = "" Then
                PrecisionValue = "0"
            End If
            Precision4QntyText = Helper.GetPrecision4FormatFnc(CInt(PrecisionValue))


            PrecisionValue = System.Convert.ToString(Helper.GetOptionValue4ParamKey("Precision", CInt(ParamTable("SCode")), Con))


            If PrecisionValue = "" Then
                PrecisionValue = "2"
            End If

            PrecisionText = Helper.GetPrecision4FormatFnc(CInt(PrecisionValue))

            ' Quantities are formatted with the web-settings option, not the one read above. That
            ' value is passed straight to CInt with no default.
            Precision4Qnty = Helper.GetPrecision4FormatFnc(CInt(Helper.GetWebSettingsOptionValue("Precision4Quantity", CInt(ParamTable("SCode")), Con)))

            Precision4CostText = Helper.GetPrecision4FormatFnc(CInt(Helper.GetWebSettingsOptionValue("Precision4Cost", CInt(ParamTable("SCode")), Con)))



            Dim StoreObj As New Store("StoreCode=" & ParamTable("SCode"), Con)
            PreciosionDataBind = Helper.GetPrecision4FormatFnc(CType(StoreObj.Precision, Integer))

            ' The reader is opened only after the precision lookups, so those lookups do not share
            ' the connection with an open reader.
            DR = Cmd.ExecuteReader
            If DR.HasRows Then
                Dim XMLD As New Xml.XmlDocument
                XMLD.LoadXml("<PODetails></PODetails>")

                Do While DR.Read
                    CurNode = XMLD.CreateElement("PODetail")
                    ' SNo counts lines from 1 in the order the reader returns them, not by any
                    ' stored line number.
                    CurNode.SetAttribute("SNo", CStr(Counter))
                    Counter += 1
                    ' A null column is left out as an attribute rather than written as empty text.
                    ' The same rule holds for each column below.
                    If DR.IsDBNull(DR.GetOrdinal("Quantity")) = False Then
                        CurNode.SetAttribute("Quantity", Format(DR.GetValue(DR.GetOrdinal("Quantity")), Precision4Qnty))
                    End If

                    If DR.IsDBNull(DR.GetOrdinal("MRP")) = False Then
                        ' MRP and PurchasePrice both use the Precision option, with a default of 2
                        ' places.
                        CurNode.SetAttribute("MRP", Format(DR.GetValue(DR.GetOrdinal("MRP")), PrecisionText))
                    End If


                    If DR.IsDBNull(DR.GetOrdinal("AlternateProductCodes")) = False Then
                        CurNode.SetAttribute("AlternateProductCodes", CStr(DR.GetValue(DR.GetOrdinal("AlternateProductCodes"))))
                    End If

                    If DR.IsDBNull(DR.GetOrdinal("PurchasePrice")) = False Then
                        CurNode.SetAttribute("PurchasePrice", Format(DR.GetValue(DR.GetOrdinal("PurchasePrice")), PrecisionText))
                    End If

                    If DR.IsDBNull(DR.GetOrdinal("SizeName")) = False Then
                        CurNode.SetAttribute("SizeName", CStr(DR.GetValue(DR.GetOrdinal("SizeName"))))

                    End If

                    XMLD.DocumentElement.AppendChild(CurNode)
                Loop

                ' The output has the shape <PODetails><PODetail SNo="1" .../></PODetails>, and
                ' CreatePrint reads it with DataSet.ReadXml.
                GetPOCopyDetail4Print = XMLD.OuterXml
                XMLD = Nothing
            Else

                GetPOCopyDetail4Print = "No Record Found"
            End If

            ' Setting the reader to Nothing after closing it makes Finally skip a second close on
            ' success. After a failure, Finally closes it instead.
            DR.Close()
            DR = Nothing

        Catch ex As Exception
            Throw ex
        Finally
            ' The command is disposed in every case, including when the procedure call throws.
            If Cmd Is Nothing = False Then
                Cmd.Dispose()
            End If
            If DR Is Nothing = False Then
                DR.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Part of IPOPrint. Stored as given.
    ''' </summary>
    Public Property FilePath() As String Implements Shopaid.Interfaces.IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements Shopaid.Interfaces.IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' Read by CreatePrint for option lookups and store details, and sent as SCode.
    ''' </summary>
    Public Property StoreCode() As Int32 Implements Shopaid.Interfaces.IPOPrint.StoreCode

        Get
            Return Print_StoreCode

        End Get
        Set(ByVal Value As Int32)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Int32 Implements Shopaid.Interfaces.IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TerminalNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as PODate to the header and detail procedures.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as PONumber, and also forms the numeric part of the printed order number.
    ''' </summary>
    Public Property TransactionNumber() As Int32 Implements Shopaid.Interfaces.IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TransactionNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as POSeries, and also forms the prefix of the printed order number.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    ''' <summary>
    ''' The value "POCopy" selects the copy title, unless the order is cancelled.
    ''' </summary>
    Public Property [Type]() As String Implements Shopaid.Interfaces.IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
    ''' <summary>
    ''' Sent as the Status parameter to all three header and detail calls.
    ''' </summary>
    Public Property IsPending() As Boolean Implements Shopaid.Interfaces.IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal Value As Boolean)
            Print_IsPending = Value
        End Set
    End Property
    Public Property ImagePath() As String Implements Shopaid.Interfaces.IPOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal Value As String)
            Print_ImagePath = Value
        End Set
    End Property
End Class
