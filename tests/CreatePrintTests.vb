Imports DevExpress.XtraReports.UI
Imports Fennoren.Invoice.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Npgsql
Imports Xunit

' Each test puts in its own store (by store code), supplier and GRN A1 of 16 Dec 2026 in the
' local database that stubs/database/start.sh starts, prints it as the host does and reads
' the filled report back.
Public Class CreatePrintTests

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values As Object())
        Using con As NpgsqlConnection = CType(Helper.GetConnection(), NpgsqlConnection)
            con.Open()
            Using cmd As New NpgsqlCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Sub AddLine(ByVal store As Integer, ByVal lineNo As Integer, ByVal rate As Decimal, ByVal amount As Decimal, ByVal tax As Decimal)
        Exec("INSERT INTO GRNDetail (StoreCode, GRNDate, GRNSeries, GRNNumber, LineNo, ProductCode, ProductName, StockReceivedNew, Units, PurchasePrice, PTax, Amount, TotalAmount, TotalTax)" &
             " VALUES (@p0, '2026-12-16', 'A', 1, @p1, 'P' || @p1, 'Item', 1, 'KG', @p3, @p2, @p3, @p3 + @p4, @p4)", store, lineNo, rate, amount, tax)
    End Sub

    ' Store, supplier "S<store>", the GRN header (TransID 3) and three lines at 5% and 12%.
    Private Shared Sub Seed(ByVal store As Integer)
        For Each table As String In {"GRNDetail", "GRNHeader", "PendingGRNDetail", "PendingGRNHeader", "IndentInfo", "StoreOption", "Store"}
            Exec("DELETE FROM " & table & " WHERE StoreCode = @p0", store)
        Next
        Exec("DELETE FROM Supplier WHERE SupplierCode = 'S' || @p0", store)
        Exec("INSERT INTO Store VALUES (@p0, 'a1', 'a2', 'a3 ', 5, 'PUNE', '411001', '020-1', 'Brand', 'DL1', 'TIN1', 'CST1')", store)
        Exec("INSERT INTO Supplier (SupplierCode, SupplierName, SPLandLine, SPMobile) VALUES ('S' || @p0, 'Supplier', '111', '999')", store)
        Exec("INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode, NetAmount, InvoiceAmount, UserName, DueDate, GRNTime," &
             " InvoiceNumber, InvoiceDate, PONumber, PODate, TotalItems, TotalQuantity, GrossAmount) VALUES (@p0, '2026-12-16', 'A', 1, 'S' || @p0," &
             " 1213.80, 1213.00, 'admin', '2027-01-15', '10:30', 'INV1', '2026-12-14', 'PO1', '2026-12-10', 3, 27, 1140.00)", store)
        AddLine(store, 1, 5D, 500D, 25D)
        AddLine(store, 2, 5D, 400D, 20D)
        AddLine(store, 3, 12D, 240D, 28.8D)
        Exec("INSERT INTO IndentInfo VALUES (@p0, '2026-12-16', 'A', 1, 3)", store)
    End Sub

    Private Shared Function Print(ByVal store As Integer, Optional ByVal type As String = "", Optional ByVal temp As Boolean = False, Optional ByVal number As Integer = 1) As RIxviBex
        Dim host As IInvoicePrint = New IxviBex
        host.StoreCode = store
        host.TransactionDate = New Date(2026, 12, 16)
        host.TransactionSeries = "A"
        host.TransactionNumber = number
        host.Type = type
        host.isTempGRN = temp
        Return CType(host.CreatePrint(), RIxviBex)
    End Function

    Private Shared Function Items(ByVal report As RIxviBex) As DataTable
        Return CType(report.DataSource, DataSet).Tables(report.DataMember)
    End Function

    Private Shared Function Texts(ByVal row As XRControl) As String()
        Return row.Controls.Select(Function(cell) cell.Text).ToArray()
    End Function

    <Fact()>
    Public Sub GrnPrintFillsTheReport()
        Seed(9101)
        Dim report As RIxviBex = Print(9101)

        Assert.Equal("GRN", report.XrLabel2.Text)
        Assert.Equal("a1" & vbCrLf & "a2" & vbCrLf & "a3 pune-411001" & vbCrLf & "Phone : 020-1", report.lblHeader.Text)
        Assert.Equal("Brand", report.lblsup.Text)
        Assert.Equal("DL No    DL1", report.lblStoreDLNumber.Text)
        Assert.Equal("Supplier", report.lblSupplier.Text)
        Assert.Equal(" Supp Code  S9101", report.lblSupCode.Text)
        Assert.Equal(" Phone No   111", report.lblSupPhoneNo.Text)
        Assert.Equal("1213.00", report.cellInvAmt.Text)
        Assert.Equal("1213.80", report.cellGRNAmt.Text)
        Assert.Equal("0.80", report.cellDiffAmt.Text)
        Assert.Equal("", report.cellCredits.Text)
        Assert.Equal(" INV1 / 14-12-2026", report.CellInvDate.Text)
        Assert.Equal("A1 / 16-12-2026", report.cellGRNDate.Text)
        Assert.Equal(" PO1  /  10-12-2026", report.cellPodate.Text)
        Assert.Equal(" 15-01-2027", report.cellduedate.Text)
        Assert.Equal(" 10:30", report.CellTime.Text)
        Assert.Equal(" admin", report.cellUser.Text)
        Assert.Equal("3", report.CellTotItems.Text)
        Assert.Equal("1140.00", report.CellTotAmt.Text)

        Assert.Equal("Products.ProductCode", report.CellPCode.DataBindings(0).DataMember)
        Assert.Same(report.DataSource, report.CellAmt.DataBindings(0).DataSource)
        Assert.Equal("P1", Items(report).Rows(0)("ProductCode"))
        Assert.Equal(22, Items(report).Rows.Count)

        Assert.Equal({"5.00", "900.00", "45.00", "945.00"}, Texts(report.TableTaxDetails.Rows(0)))
        Assert.Equal(2, report.TableTaxDetails.Rows.Count)
        Assert.Equal({"12.00", "240.00", "28.80", "268.80"}, Texts(report.TableTaxDetails.Rows(1)))
    End Sub

    <Fact()>
    Public Sub CopyPrintTitles()
        Seed(9102)
        Assert.Equal(" GRN Copy", Print(9102, "InvoiceCopy").XrLabel2.Text)
        Exec("UPDATE IndentInfo SET TransID = 4 WHERE StoreCode = 9102")
        Assert.Equal(" Purchase Return Copy", Print(9102, "InvoiceCopy").XrLabel2.Text)
    End Sub

    <Fact()>
    Public Sub TempGrnPrintReadsThePendingGrn()
        Seed(9103)
        Exec("INSERT INTO PendingGRNHeader SELECT *, 37 FROM GRNHeader WHERE StoreCode = 9103")
        Exec("INSERT INTO PendingGRNDetail SELECT * FROM GRNDetail WHERE StoreCode = 9103 AND LineNo = 3")
        Exec("DELETE FROM GRNDetail WHERE StoreCode = 9103")
        Exec("DELETE FROM GRNHeader WHERE StoreCode = 9103")

        Dim report As RIxviBex = Print(9103, temp:=True)
        Assert.Equal("TEMP. GRN", report.XrLabel2.Text)
        Assert.Equal("P3", Items(report).Rows(0)("ProductCode"))
        Assert.Equal("12.00", report.CellTaxRate1.Text)
        Assert.Equal("TEMP. GRN Copy", Print(9103, "InvoiceCopy", True).XrLabel2.Text)
    End Sub

    <Fact()>
    Public Sub PurchaseReturnPrint()
        Seed(9104)
        Exec("UPDATE IndentInfo SET TransID = 4 WHERE StoreCode = 9104")
        Assert.Equal("Purchase Return", Print(9104).XrLabel2.Text)
    End Sub

    <Fact()>
    Public Sub CancelledGrnOverridesEveryTitle()
        Seed(9105)
        Exec("UPDATE GRNHeader SET TransactionValidity = 1 WHERE StoreCode = 9105")
        Assert.Equal(" GRN-Cancelled", Print(9105).XrLabel2.Text)
        Assert.Equal(" GRN-Cancelled", Print(9105, "InvoiceCopy").XrLabel2.Text)
    End Sub

    <Fact()>
    Public Sub FailuresCarryTheErrChkStage()
        Seed(9106)
        Assert.Contains("ErrChk", Assert.Throws(Of ApplicationException)(Sub() Print(9106, number:=2)).Message)
        Exec("DELETE FROM Supplier WHERE SupplierCode = 'S9106'")
        Assert.Contains("ssp_GetSupplierDetails4PrintOutErrChk: 9", Assert.Throws(Of ApplicationException)(Sub() Print(9106)).Message)
        Exec("DELETE FROM Store WHERE StoreCode = 9106")
        Assert.Contains("ssp_GetStoreDetails4PrintOutErrChk: 6", Assert.Throws(Of ApplicationException)(Sub() Print(9106)).Message)
    End Sub

    <Fact()>
    Public Sub TaxIsGroupedByRateInOrderOfFirstAppearance()
        Seed(9107)
        Exec("DELETE FROM GRNDetail WHERE StoreCode = 9107")
        AddLine(9107, 1, 12D, 100D, 12D)
        AddLine(9107, 2, 5D, 200D, 10D)
        AddLine(9107, 3, 12D, 50D, 6D)
        AddLine(9107, 4, 18D, 10D, 1.8D)

        Dim rows As XRControlCollection = Print(9107).TableTaxDetails.Rows
        Assert.Equal(3, rows.Count)
        Assert.Equal({"12.00", "150.00", "18.00", "168.00"}, Texts(rows(0)))
        Assert.Equal({"5.00", "200.00", "10.00", "210.00"}, Texts(rows(1)))
        Assert.Equal({"18.00", "10.00", "1.80", "11.80"}, Texts(rows(2)))
    End Sub

    <Fact()>
    Public Sub MoreThan22LinesGetNoBlankLines()
        Seed(9108)
        For lineNo As Integer = 4 To 23
            AddLine(9108, lineNo, 5D, 10D, 0.5D)
        Next
        Assert.Equal(23, Items(Print(9108)).Rows.Count)
    End Sub

    <Fact()>
    Public Sub DifferenceAddsDebitsAndTakesOffInvoiceAndCredits()
        Seed(9109)
        Exec("UPDATE GRNHeader SET NetAmount = 1000, OtherDebits = 10, InvoiceAmount = 1005, OtherCredits = 3 WHERE StoreCode = 9109")
        Dim report As RIxviBex = Print(9109)
        Assert.Equal("2.00", report.cellDiffAmt.Text)
        Assert.Equal("10.00", report.CellDebits.Text)
        Assert.Equal("3.00", report.cellCredits.Text)

        Exec("UPDATE GRNHeader SET OtherDebits = NULL, OtherCredits = NULL WHERE StoreCode = 9109")
        report = Print(9109)
        Assert.Equal("-5.00", report.cellDiffAmt.Text)
        Assert.Equal("", report.CellDebits.Text)
        Assert.Equal("", report.cellCredits.Text)
    End Sub

    <Fact()>
    Public Sub StoreBlockWithoutCityBrandOrNumbers()
        Seed(9110)
        Exec("UPDATE Store SET Address2 = '', City = 0, LandLine = '', StoreBrandName = '', DLNumber = '', TINNumber = '', CSTNumber = '' WHERE StoreCode = 9110")
        Exec("UPDATE Setup SET ClientName = 'Client Co'")
        Dim report As RIxviBex = Print(9110)
        Assert.Equal("a1" & vbCrLf & vbCrLf & "a3 -411001" & vbCrLf, report.lblHeader.Text)
        Assert.Equal("Client Co", report.lblsup.Text)
        Assert.Equal({"", "", ""}, {report.lblStoreDLNumber.Text, report.lblStoreTIN.Text, report.lblStoreCst.Text})
    End Sub

    <Fact()>
    Public Sub SupplierPhoneIsLandlineElseMobile()
        Seed(9111)
        Exec("UPDATE Supplier SET SPLandLine = '' WHERE SupplierCode = 'S9111'")
        Assert.Equal(" Phone No   999", Print(9111).lblSupPhoneNo.Text)
        Exec("UPDATE Supplier SET SPMobile = '' WHERE SupplierCode = 'S9111'")
        Assert.Equal("", Print(9111).lblSupPhoneNo.Text)
    End Sub

    <Fact()>
    Public Sub StoreOptionsReplaceTheTitles()
        Seed(9112)
        Exec("INSERT INTO StoreOption VALUES (9112, 'InvoicePrintHeaderMessage1', 'Inward '), (9112, 'PurchaseReturnPrintHeader', 'Debit Note ')")
        Assert.Equal("Inward ", Print(9112).XrLabel2.Text)
        Assert.Equal("Inward Copy", Print(9112, "InvoiceCopy").XrLabel2.Text)
        Exec("UPDATE IndentInfo SET TransID = 4 WHERE StoreCode = 9112")
        Assert.Equal("Debit Note ", Print(9112).XrLabel2.Text)
        Assert.Equal("Debit Note Copy", Print(9112, "InvoiceCopy").XrLabel2.Text)
    End Sub

    <Fact()>
    Public Sub GrnWithoutIndentInfoKeepsTheDesignerTitle()
        Seed(9113)
        Exec("INSERT INTO StoreOption VALUES (9113, 'InvoicePrintHeaderMessage1', 'Inward ')")
        Exec("DELETE FROM IndentInfo WHERE StoreCode = 9113")
        Assert.Equal("GRN", Print(9113).XrLabel2.Text)
    End Sub

End Class
