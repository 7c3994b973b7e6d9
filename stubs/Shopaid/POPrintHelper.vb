' Stand-in for the host program's Fennoren.Web.Util4POPrint.POPrintHelper: an order's header and
' its lines' tax detail as XML, read from db/schema.sql's tables.
Imports System.Xml
Imports Fennoren.Shopaid.Data4Sql

Namespace Fennoren.Web.Util4POPrint

    Public Class POPrintHelper

        ' The order that ParamTable names: PODate, PONumber, SCode, Status (IsPending), POSeries.
        Private Const OrderFilter As String = " WHERE h.StoreCode = @SCode AND h.POSeries = @POSeries AND h.PONumber = @PONumber AND h.PODate = @PODate AND h.IsPending = @Status"

        ''' <summary>&lt;POHeader&gt; with one Header element; amounts in the given format, PODate as dd/MM/yyyy.</summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal AmountFormat As String) As String
            Return ReadXml(Con, "SELECT h.SupplierCode, h.TransactionValidity, h.PODate, h.TotalQty, h.SubTotal, h.TotalVat, h.TotalAmount, h.UserName, h.Remarks FROM POHeaders h" & OrderFilter,
                           ParamTable, "POHeader", "Header", {"SubTotal", "TotalVat", "TotalAmount"}, AmountFormat)
        End Function

        ''' <summary>&lt;PODetails&gt; with a PODetail element for each line, in line order; amounts in the given format.</summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal AmountFormat As String) As String
            Return ReadXml(Con, "SELECT d.PurchaseTaxCode, d.VATDescription, d.NetAmount, d.Vat FROM POHeaders h JOIN PODetails d ON d.StoreCode = h.StoreCode AND d.POSeries = h.POSeries AND d.PONumber = h.PONumber" & OrderFilter & " ORDER BY d.LineNo",
                           ParamTable, "PODetails", "PODetail", {"NetAmount", "Vat"}, AmountFormat)
        End Function

        Private Shared Function ReadXml(ByVal Con As DbConnection, ByVal Sql As String, ByVal ParamTable As Hashtable, ByVal Root As String, ByVal Element As String, ByVal Amounts As String(), ByVal AmountFormat As String) As String
            Dim Doc As New XmlDocument
            Doc.AppendChild(Doc.CreateElement(Root))
            Using Cmd As DbCommand = Factory.CreateCommand(Con)
                Cmd.CommandText = Sql
                For Each Key As String In New String() {"PODate", "PONumber", "SCode", "Status", "POSeries"}
                    Cmd.Parameters.Add(Factory.CreateParameter(Con, "@" & Key, ParamTable(Key)))
                Next
                Using Reader As DbDataReader = Cmd.ExecuteReader()
                    Do While Reader.Read()
                        Dim Node As XmlElement = Doc.CreateElement(Element)
                        For i As Integer = 0 To Reader.FieldCount - 1
                            Dim Value As Object = Reader.GetValue(i)
                            If Value Is DBNull.Value Then
                                Value = ""
                            ElseIf Array.IndexOf(Amounts, Reader.GetName(i)) >= 0 Then
                                Value = Format(Value, AmountFormat)
                            ElseIf TypeOf Value Is Date Then
                                Value = Format(Value, "dd/MM/yyyy")
                            End If
                            Node.SetAttribute(Reader.GetName(i), Convert.ToString(Value))
                        Next
                        Doc.DocumentElement.AppendChild(Node)
                    Loop
                End Using
            End Using
            Return Doc.OuterXml
        End Function

    End Class

End Namespace
