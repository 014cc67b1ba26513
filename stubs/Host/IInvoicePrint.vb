' Stand-in for the host's Fennoren.Shopaid assembly: the interface through which the host
' loads a print plug-in, sets the transaction and asks for the filled report.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IInvoicePrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property isTempGRN() As Boolean
        Property ImagePath() As String
    End Interface

End Namespace
