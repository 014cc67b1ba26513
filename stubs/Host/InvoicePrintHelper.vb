' Stand-in for the host's Fennoren.Web assembly: reads a GRN's header row and item lines,
' posted or pending, from the local PostgreSQL database and answers them as DataSet XML.
Imports System.Data.Common

Namespace Fennoren.Web.Util4InvoicePrint

    Public Class InvoicePrintHelper

        ' Dates as dd/MM/yyyy text, "" for absent other debits or credits, due date, PO number or PO date.
        Private Const HeaderSql As String = "SELECT TransactionValidity AS ""TransactionValidity"", SupplierCode AS ""SupplierCode"",
 NetAmount AS ""NetAmount"", InvoiceAmount AS ""InvoiceAmount"", COALESCE(OtherDebits::text, '') AS ""OtherDebits"",
 COALESCE(OtherCredits::text, '') AS ""OtherCredits"",
 UserName AS ""UserName"", COALESCE(to_char(DueDate, 'DD/MM/YYYY'), '') AS ""DueDate"", to_char(GRNTime, 'HH24:MI') AS ""GRNTime"",
 InvoiceNumber AS ""InvoiceNumber"", to_char(InvoiceDate, 'DD/MM/YYYY') AS ""InvoiceDate"", to_char(GRNDate, 'DD/MM/YYYY') AS ""GRNDate"",
 GRNSeries AS ""GRNSeries"", GRNNumber AS ""GRNNumber"", DiscountPercentage AS ""DiscountPercentage"", DiscountAmount AS ""DiscountAmount"",
 PONumber AS ""PONumber"", COALESCE(to_char(PODate, 'DD/MM/YYYY'), '') AS ""PODate"", TotalItems AS ""TotalItems"",
 TotalQuantity AS ""TotalQuantity"", GrossAmount AS ""GrossAmount"" FROM {0}"

        Private Const DetailSql As String = "SELECT ProductCode AS ""ProductCode"", ProductName AS ""ProductName"",
 StockReceivedNew AS ""StockReceivedNew"", Units AS ""Units"", PurchasePrice AS ""PurchasePrice"", PTax AS ""PTax"", MRP AS ""MRP"",
 STax AS ""STax"", Amount AS ""Amount"", TotalAmount AS ""TotalAmount"", TotalTax AS ""TotalTax"" FROM {0}"

        Private Const GrnWhere As String = " WHERE GRNDate = CAST(@p0 AS date) AND GRNSeries = @p1 AND GRNNumber = @p2 AND StoreCode = @p3"

        Public Shared Function GetInvoiceCopyHeader4Print(ByVal con As DbConnection, ByVal ht As Hashtable) As String
            Return ReadXml(con, String.Format(HeaderSql, "GRNHeader") & GrnWhere, ht)
        End Function

        Public Shared Function GetTempInvoiceCopyHeader4Print(ByVal con As DbConnection, ByVal ht As Hashtable) As String
            Return ReadXml(con, String.Format(HeaderSql, "PendingGRNHeader") & GrnWhere, ht)
        End Function

        Public Shared Function GetInvoiceCopyDetail4Print(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal n As Integer) As String
            Return ReadXml(con, String.Format(DetailSql, "GRNDetail") & GrnWhere & " ORDER BY LineNo", ht)
        End Function

        Public Shared Function GetTempInvoiceCopyDetail4Print(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal n As Integer) As String
            Return ReadXml(con, String.Format(DetailSql, "PendingGRNDetail") & GrnWhere & " ORDER BY LineNo", ht)
        End Function

        Private Shared Function ReadXml(ByVal con As DbConnection, ByVal sql As String, ByVal ht As Hashtable) As String
            Dim ds As New DataSet
            Using cmd As DbCommand = NewCommand(con, sql, ht("gDate"), ht("gSeries"), ht("gNumber"), ht("SCode"))
                Using reader As DbDataReader = cmd.ExecuteReader()
                    ds.Load(reader, LoadOption.OverwriteChanges, "Table")
                End Using
            End Using
            Return ds.GetXml()
        End Function

    End Class

End Namespace
