' Stands in for the host program: creates the print plug-in through IInvoicePrint, sets the
' transaction, calls CreatePrint and writes the filled report to standard output.
' Arguments: store code, date (yyyy-MM-dd), series, number, [print type such as InvoiceCopy], [--temp]
Imports System.Globalization
Imports DevExpress.XtraReports.UI
Imports Fennoren.Invoice.Transaction
Imports Fennoren.Shopaid.Interfaces

Module Program

    Function Main(ByVal args As String()) As Integer
        Dim print As IInvoicePrint = New IxviBex
        print.StoreCode = CInt(args(0))
        print.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        print.TransactionSeries = args(2)
        print.TransactionNumber = CInt(args(3))
        print.Type = If(args.Length > 4 AndAlso args(4) <> "--temp", args(4), "")
        print.isTempGRN = Array.IndexOf(args, "--temp") >= 0

        Dim report As XtraReport
        Try
            report = CType(print.CreatePrint(), XtraReport)
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try

        For Each band As XRControl In report.Bands
            WriteTexts(band)
        Next

        ' One line per item row, with the value of each bound cell of the detail band.
        Dim bindings As New List(Of XRBinding)
        For Each band As XRControl In report.Bands
            If TypeOf band Is DetailBand Then CollectBindings(band, bindings)
        Next
        Dim items As DataTable = CType(report.DataSource, DataSet).Tables(report.DataMember)
        For Each row As DataRow In items.Rows
            Dim values As New List(Of String)
            For Each binding As XRBinding In bindings
                values.Add(row(binding.DataMember.Substring(binding.DataMember.IndexOf("."c) + 1)).ToString())
            Next
            Console.WriteLine(String.Join(" | ", values))
        Next
        Return 0
    End Function

    Private Sub WriteTexts(ByVal control As XRControl)
        If Not String.IsNullOrEmpty(control.Text) Then Console.WriteLine(control.Name & ": " & control.Text)
        For Each child As XRControl In control.Controls
            WriteTexts(child)
        Next
    End Sub

    Private Sub CollectBindings(ByVal control As XRControl, ByVal bindings As List(Of XRBinding))
        bindings.AddRange(control.DataBindings)
        For Each child As XRControl In control.Controls
            CollectBindings(child, bindings)
        Next
    End Sub

End Module
