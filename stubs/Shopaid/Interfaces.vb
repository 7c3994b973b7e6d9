' Stand-in for the host program's Fennoren.Shopaid.Interfaces: the interface through which the
' host loads a purchase-order print.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IPOPrint
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Int32
        Property TerminalNumber() As Int32
        Property TransactionDate() As Date
        Property TransactionNumber() As Int32
        Property TransactionSeries() As String
        Property [Type]() As String
        Property IsPending() As Boolean
        Property ImagePath() As String
        Function CreatePrint() As Object
    End Interface

End Namespace
