' Builds a printable goods-receipt or purchase-return report of type RIxviBex for one transaction,
' exposed through the IInvoicePrint interface. A caller first sets the key properties (store code,
' transaction date, series, number, Type and isTempGRN) and then calls CreatePrint. CreatePrint
' reads header and detail XML through InvoicePrintHelper and looks up store and supplier XML
' through stored procedures. It then fills the report's labels, binds the item rows and builds a
' tax summary grouped by tax description. Con, the store and supplier XML fields and Summary are
' reassigned on every CreatePrint call, so one instance holds only the state of its last print.
Option Explicit On
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web
Imports System.Data.Common
Imports System.Drawing
Imports System.IO
Imports System.Text
Imports System.Xml
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' Each print needs its own instance or a fresh set of properties, because CreatePrint takes all
''' its keys from the Print_ fields below.
''' </summary>
Public Class IxviBex
    Implements IInvoicePrint

#Region "Private Variables"

    ''' <summary>
    ''' Backing fields for the interface properties. CreatePrint reads only StoreCode,
    ''' TransactionDate, TransactionSeries, TransactionNumber, Type and isTempGRN, so those must be
    ''' set before it is called.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As DateTime
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_isTempGrn As Boolean
    Dim Print_ImagePath As String

    ''' <summary>
    ''' Holds the connection from GetConnection. CreatePrint opens it only when it is not already
    ''' open, and passes it to the option, header, detail and lookup calls.
    ''' </summary>
    Dim Con As DbConnection
    ''' <summary>
    ''' Raw text returned by the store stored procedure. It is parsed into StoreXML only when it
    ''' contains a StoreDetails element; any other text is treated as an error message.
    ''' </summary>
    Private StoreDetails As String
    Private StoreXML As XmlDocument
    Private StoreNode As XmlNode

    ''' <summary>
    ''' Same pattern as the store fields, filled from the supplier stored procedure using the
    ''' SupplierCode in the header row.
    ''' </summary>
    Private SupplierDetails As String
    Private SupplierXML As XmlDocument
    Private SupplierNode As XmlNode

    'Declaration of Variables
    Private PrecisionValue As String
    ''' <summary>
    ''' Format string from GetPrecision4FormatFnc. It is used for the difference amount, the tax
    ''' summary cells and Summary.FormatString.
    ''' </summary>
    Private PrecisionText As String
    ''' <summary>
    ''' The transaction date as yyyy-MM-dd, which is the form passed to the helper as gDate.
    ''' </summary>
    Private SDate As String
    Private Summary As XRSummary

#End Region

    ''' <summary>
    ''' Loads the header and detail XML for the transaction, fills the labels, groups tax by
    ''' rate, binds the items and returns the filled RIxviBex report. Any failure is rethrown
    ''' as an ApplicationException carrying the message and the last ErrChk stage.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.IInvoicePrint.CreatePrint

        ' Stage marker for diagnostics. Its last value is appended to the ApplicationException
        ' message in the Catch block, so a failure shows how far the method got.
        Dim ErrChk As String
        Dim RowCount As Integer
        Dim DateParts() As String
        ' Difference between the receipt total and the invoice total after other debits and
        ' credits, shown in cellDiffAmt.
        Dim ROError As Double = 0
        Dim ht As Hashtable
        Dim TransPrecisionText As String
        Dim PrimaryKey(1) As DataColumn
        Dim Row1 As DataRow
        Dim DateString As String

        Try
            ErrChk = 1
            ' The connection is opened here because the option lookups that follow and the header,
            ' detail and indent lookups all receive Con.
            Con = Fennoren.Web.Help.Helper.GetConnection()
            If Con.State() <> ConnectionState.Open Then Con.Open()
            ' Both header options are read once up front and later compared with an empty string
            ' to decide whether they replace the default title text.
            Dim InvPHM1 As Object = Fennoren.Web.Help.Helper.GetOptionValue4ParamKey("InvoicePrintHeaderMessage1", Print_StoreCode, Con, Nothing)    'BugId:11693,11696
            Dim PurRetPHM As Object = Fennoren.Web.Help.Helper.GetOptionValue4ParamKey("PurchaseReturnPrintHeader", Print_StoreCode, Con, Nothing)  'BugId:13168

            ErrChk = 2

            Dim ObjPBPrint As New RIxviBex

            ' Keys gDate, gSeries, gNumber and SCode are the parameters the InvoicePrintHelper
            ' header and detail calls read from this table.
            ht = New Hashtable
            SDate = Format(Print_TransactionDate, "yyyy-MM-dd")
            ht.Add("gDate", SDate)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("SCode", Print_StoreCode)

            ErrChk = 3
            Dim Header As String
            ' isTempGRN switches both the header and the detail call to their Temp variants, so
            ' header and detail always come from the same kind of source.
            If Not isTempGRN Then
                Header = Util4InvoicePrint.InvoicePrintHelper.GetInvoiceCopyHeader4Print(Con, ht)
            Else
                Header = Util4InvoicePrint.InvoicePrintHelper.GetTempInvoiceCopyHeader4Print(Con, ht)
            End If

            ErrChk = 4
            Dim Details As String
            If Not isTempGRN Then
                Details = Util4InvoicePrint.InvoicePrintHelper.GetInvoiceCopyDetail4Print(Con, ht, 0)
            Else
                Details = Util4InvoicePrint.InvoicePrintHelper.GetTempInvoiceCopyDetail4Print(Con, ht, 0)
            End If

            ' Stays 0 when the lookup below throws its not-found exception. In that case none of
            ' the title branches for 3, 37 or 4 match, and XrLabel2 is left unchanged unless the
            ' receipt is cancelled.
            Dim intTranid As Int32

            If Not isTempGRN Then
                Try
                    ' Single quotes in the series are doubled so the filter text stays a valid
                    ' quoted literal. The date and numbers are inserted using their default string
                    ' conversion.
                    Dim IndentInfo As Data4Sql.IndentInfo = New Data4Sql.IndentInfo("GRNDate='" & Print_TransactionDate & "' And GRNSeries='" & Replace(Print_TransactionSeries, "'", "''") & "' And GRNNumber=" & Print_TransactionNumber & " And StoreCode=" & Print_StoreCode & "", Con)
                    intTranid = IndentInfo.TransID
                Catch ex As Shopaid.IndentInfoNotFoundException
                    'If No Indent Reference to this invoice, just let it run.
                End Try
            Else
                Try
                    ' For a temporary receipt, the transaction id comes from the pending header
                    ' record instead of the indent record, using the same filter shape.
                    Dim PENDGRNHdr As Data4Sql.PendingGRNHeader = New Data4Sql.PendingGRNHeader("GRNDate='" & Print_TransactionDate & "' And GRNSeries='" & Replace(Print_TransactionSeries, "'", "''") & "' And GRNNumber=" & Print_TransactionNumber & " And StoreCode=" & Print_StoreCode & "", Con)
                    intTranid = PENDGRNHdr.TransID
                Catch ex As Shopaid.PendingGRNHeaderNotFoundException
                    'If No Indent Reference to this invoice, just let it run.
                End Try
            End If

            ErrChk = 5
            Dim sr_Header As New StringReader(Header)
            Dim ds1 As New Data.DataSet

            ' While the header XML is being read, the stage marker carries the keys and both raw
            ' XML strings, so a parse failure reports exactly what was read.
            ErrChk = "Storecode" & Print_StoreCode.ToString & "Transactionseries" & Print_TransactionSeries & "TNumber" & Print_TransactionNumber.ToString & "TDate" & Print_TransactionDate.ToString & "HeaderXml" & Header & "DetailsXml" & Details
            ds1.ReadXml(sr_Header)
            Dim sr_Details As New StringReader(Details)
            Dim ds2 As New DataSet
            ' Marks the detail XML read stage separately from the header read.
            ErrChk = "899"
            ds2.ReadXml(sr_Details)
            ' The first detail table is renamed Products because DataMember and every data binding
            ' below refer to it by that name.
            ds2.Tables(0).TableName = "Products"
            ErrChk = 5
            ' ReadXml without a schema infers string columns. These expression columns convert to
            ' Double so Gross can be computed; for example, TotalAmount 118 with TotalTax 18 gives
            ' Gross 100.
            ds2.Tables(0).Columns.Add("TotalAmount1", GetType(Double), "TotalAmount")
            ds2.Tables(0).Columns.Add("TotalTax1", GetType(Double), "TotalTax")
            ds2.Tables(0).Columns.Add("Gross", GetType(Double), "TotalAmount1-TotalTax1")

            Dim strbldr As New StringBuilder

            ' A cancelled receipt (TransactionValidity 1) takes priority over the print type. For
            ' InvoiceCopy, the configured header gets "Copy" appended with no space between;
            ' otherwise the plain title is used.
            If Val(ds1.Tables(0).Rows(0).Item("TransactionValidity")) = 1 Then  'For Cancelling GRN
                ObjPBPrint.XrLabel2.Text = " GRN-Cancelled"

            ElseIf Print_Type = "InvoiceCopy" Then
                If intTranid = 3 Then
                    If InvPHM1 <> "" Then
                        ObjPBPrint.XrLabel2.Text = InvPHM1 & "Copy"   'BugId:11693,11696
                    Else
                        ObjPBPrint.XrLabel2.Text = " GRN Copy"
                    End If
                ElseIf intTranid = 37 Then
                    If InvPHM1 <> "" Then
                        ObjPBPrint.XrLabel2.Text = "TEMP. " & InvPHM1 & "Copy"   'BugId:11693,11696
                    Else
                        ObjPBPrint.XrLabel2.Text = "TEMP. GRN Copy"
                    End If
                ElseIf intTranid = 4 Then
                    If PurRetPHM <> "" Then   'BugId:13168
                        ObjPBPrint.XrLabel2.Text = PurRetPHM & "Copy"
                    Else
                        ObjPBPrint.XrLabel2.Text = " Purchase Return Copy"
                    End If
                End If

            Else

                If intTranid = 3 Then
                    If InvPHM1 <> "" Then
                        ObjPBPrint.XrLabel2.Text = InvPHM1  'BugId:11693,11696
                    Else
                        ObjPBPrint.XrLabel2.Text = "GRN"
                    End If
                ElseIf intTranid = 37 Then
                    If InvPHM1 <> "" Then
                        ObjPBPrint.XrLabel2.Text = "TEMP. " & InvPHM1  'BugId:11693,11696
                    Else
                        ObjPBPrint.XrLabel2.Text = "TEMP. GRN"
                    End If
                ElseIf intTranid = 4 Then
                    If PurRetPHM <> "" Then   'BugId:13168
                        ObjPBPrint.XrLabel2.Text = PurRetPHM
                    Else
                        ObjPBPrint.XrLabel2.Text = "Purchase Return"
                    End If
                End If
            End If

            ErrChk = 6
            ' The result is a string. Anything without the StoreDetails element is thrown with the
            ' procedure name appended, and the Catch below wraps it with the stage marker.
            StoreDetails = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            If StoreDetails.Contains("<StoreDetails>") Then
                StoreXML = New Xml.XmlDocument
                StoreXML.LoadXml(StoreDetails)
            Else
                Throw New ApplicationException(StoreDetails & "-" & "ssp_GetStoreDetails4PrintOut")
            End If
            ' Only the first Store element is used. Every attribute read below assumes it exists
            ' on that element.
            StoreNode = StoreXML.SelectSingleNode("//StoreDetails/Store")

            ErrChk = 7
            If StoreNode.Attributes("Address1").Value <> "" Then
                strbldr.Append(StoreNode.Attributes("Address1").Value)
            End If
            strbldr.Append(vbCrLf)
            If StoreNode.Attributes("Address2").Value <> "" Then
                strbldr.Append(StoreNode.Attributes("Address2").Value)
            End If
            strbldr.Append(vbCrLf)
            If StoreNode.Attributes("Address3").Value <> "" Then
                strbldr.Append(StoreNode.Attributes("Address3").Value)
            End If
            ' The City attribute text is compared numerically through late binding, so the city
            ' name is added only when the code converts to a number above 0.
            If StoreNode.Attributes("City").Value > 0 Then
                strbldr.Append(LCase(StoreNode.Attributes("CityName").Value))
            End If
            If StoreNode.Attributes("Pincode").Value <> "" Then
                strbldr.Append("-" & StoreNode.Attributes("Pincode").Value)
            End If
            strbldr.Append(vbCrLf)
            If StoreNode.Attributes("LandLine").Value <> "" Then
                strbldr.Append("Phone : " & StoreNode.Attributes("LandLine").Value)
            End If

            ObjPBPrint.lblHeader.Text = strbldr.ToString

            ' The store brand name is preferred. Otherwise the client name from setup fills the
            ' same label.
            If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                ObjPBPrint.lblsup.Text = StoreNode.Attributes("StoreBrandName").Value
            Else
                ObjPBPrint.lblsup.Text = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If

            ErrChk = 8
            ' Each registration label gets its caption only when the value is present; otherwise
            ' it is blanked so no bare caption prints.
            If StoreNode.Attributes("DLNumber").Value <> "" Then
                ObjPBPrint.lblStoreDLNumber.Text = "DL No    " & StoreNode.Attributes("DLNumber").Value
            Else
                ObjPBPrint.lblStoreDLNumber.Text = ""
            End If
            If StoreNode.Attributes("TINNumber").Value <> "" Then
                ObjPBPrint.lblStoreTIN.Text = "TIN No  " & StoreNode.Attributes("TINNumber").Value
            Else
                ObjPBPrint.lblStoreTIN.Text = ""
            End If
            If StoreNode.Attributes("CSTNumber").Value <> "" Then
                ObjPBPrint.lblStoreCst.Text = "CST No  " & StoreNode.Attributes("CSTNumber").Value
            Else
                ObjPBPrint.lblStoreCst.Text = ""
            End If

            ErrChk = 9

            ' The supplier lookup depends on the header XML already loaded into ds1, so it must
            ' come after the header is read.
            SupplierDetails = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", ds1.Tables(0).Rows(0).Item("SupplierCode"))
            If SupplierDetails.Contains("<SupplierDetails>") Then
                SupplierXML = New Xml.XmlDocument
                SupplierXML.LoadXml(SupplierDetails)
            Else
                Throw New ApplicationException(SupplierDetails & "-" & "ssp_GetSupplierDetails4PrintOut")
            End If
            SupplierNode = SupplierXML.SelectSingleNode("//SupplierDetails/Supplier")


            ObjPBPrint.lblSupplier.Text = SupplierNode.Attributes("SupplierName").Value
            If SupplierNode.Attributes("SPAddress1").Value <> String.Empty Then
                ObjPBPrint.lblSupAddress1.Text = SupplierNode.Attributes("SPAddress1").Value
            Else
                ObjPBPrint.lblSupAddress1.Text = ""
            End If
            ErrChk = 10
            If SupplierNode.Attributes("SPAddress2").Value <> String.Empty Then
                ObjPBPrint.lblSupAddress2.Text = SupplierNode.Attributes("SPAddress2").Value
            Else
                ObjPBPrint.lblSupAddress2.Text = ""
            End If
            If SupplierNode.Attributes("SPAddress3").Value <> String.Empty Then
                ' Address3 alone gets a leading space, matching the leading-space captions on the
                ' other supplier cells.
                ObjPBPrint.lblSupAddress3.Text = " " & SupplierNode.Attributes("SPAddress3").Value
            Else
                ObjPBPrint.lblSupAddress3.Text = ""
            End If

            ObjPBPrint.lblSupCode.Text = " Supp Code  " & SupplierNode.Attributes("SupplierCode").Value

            If SupplierNode.Attributes("TDCSTNumber").Value <> "" Then
                ObjPBPrint.lblSupCst.Text = " CST No       " & SupplierNode.Attributes("TDCSTNumber").Value  'INC0015923
            Else
                ObjPBPrint.lblSupCst.Text = ""  'INC0015923
            End If
            If SupplierNode.Attributes("TDTINNumber").Value <> "" Then
                ObjPBPrint.lblSupTin.Text = " TIN No       " & SupplierNode.Attributes("TDTINNumber").Value   'INC0015923
            Else
                ObjPBPrint.lblSupTin.Text = ""
            End If
            If SupplierNode.Attributes("TDDLNumber").Value <> "" Then
                ObjPBPrint.lblSupDL.Text = " DL.No         " & SupplierNode.Attributes("TDDLNumber").Value   'INC0015923
            Else
                ObjPBPrint.lblSupDL.Text = ""
            End If
            ErrChk = 11
            ' The landline is preferred. The mobile number is used only when the landline is
            ' empty.
            If SupplierNode.Attributes("SPLandLine").Value <> "" Then
                ObjPBPrint.lblSupPhoneNo.Text = " Phone No   " & SupplierNode.Attributes("SPLandLine").Value
            ElseIf SupplierNode.Attributes("SPMobile").Value <> "" Then  'BugID 8013
                ObjPBPrint.lblSupPhoneNo.Text = " Phone No   " & SupplierNode.Attributes("SPMobile").Value
            Else
                ObjPBPrint.lblSupPhoneNo.Text = ""
            End If


            ErrChk = 12
            ' CInt of the precision setting selects the format string used for all computed
            ' amounts below.
            PrecisionText = Fennoren.Web.Help.Helper.GetPrecision4FormatFnc(CInt(PrecisionValue)) 'INC0014126
            ' Val turns empty or non-numeric text into 0. For example, NetAmount 1000, OtherDebits
            ' 20, InvoiceAmount 1015 and OtherCredits 0 give ROError 5.
            ROError = Val(ds1.Tables(0).Rows(0).Item("NetAmount")) + Val(ds1.Tables(0).Rows(0).Item("OtherDebits")) - Val(ds1.Tables(0).Rows(0).Item("InvoiceAmount")) - Val(ds1.Tables(0).Rows(0).Item("OtherCredits"))
            ObjPBPrint.cellInvAmt.Text = CType(ds1.Tables(0).Rows(0).Item("InvoiceAmount"), String)
            ObjPBPrint.cellGRNAmt.Text = CType(ds1.Tables(0).Rows(0).Item("NetAmount"), String)
            ObjPBPrint.cellDiffAmt.Text = Format(ROError, PrecisionText)
            ObjPBPrint.cellUser.Text = " " + CType(ds1.Tables(0).Rows(0).Item("UserName"), String)

            ' Other credits and debits print only when positive; zero or negative values leave the
            ' cell blank.
            If Val(ds1.Tables(0).Rows(0).Item("OtherCredits")) > 0 Then
                ObjPBPrint.cellCredits.Text = CType(ds1.Tables(0).Rows(0).Item("OtherCredits"), String)
            Else
                ObjPBPrint.cellCredits.Text = ""
            End If
            If Val(ds1.Tables(0).Rows(0).Item("OtherDebits")) > 0 Then
                ObjPBPrint.CellDebits.Text = CType(ds1.Tables(0).Rows(0).Item("OtherDebits"), String)
            Else
                ObjPBPrint.CellDebits.Text = ""
            End If

            ErrChk = 12

            ' Only the separator changes: the parts of a "/"-separated date are kept in the same
            ' order and joined with "-". A date with fewer than three parts fails at the index and
            ' is reported through the Catch.
            If ds1.Tables(0).Rows(0).Item("DueDate") <> "" Then
                DateParts = CType(ds1.Tables(0).Rows(0).Item("DueDate"), String).Split("/")
                DateString = DateParts(0) + "-" + DateParts(1) + "-" + DateParts(2)
                ObjPBPrint.cellduedate.Text = " " & DateString
            End If
            ObjPBPrint.CellTime.Text = " " + CType(ds1.Tables(0).Rows(0).Item("GRNTime"), String)


            DateParts = CType(ds1.Tables(0).Rows(0).Item("InvoiceDate"), String).Split("/")
            DateString = DateParts(0) + "-" + DateParts(1) + "-" + DateParts(2)
            ' The invoice date is always reformatted, unlike the due date, so InvoiceDate must
            ' hold a three-part date.
            ObjPBPrint.CellInvDate.Text = " " + ds1.Tables(0).Rows(0).Item("InvoiceNumber") + " / " + DateString

            ErrChk = 13
            DateParts = CType(ds1.Tables(0).Rows(0).Item("GRNDate"), String).Split("/")
            DateString = DateParts(0) + "-" + DateParts(1) + "-" + DateParts(2)
            ' Series and number are joined with no separator before the " / " and the date.
            ObjPBPrint.cellGRNDate.Text = ds1.Tables(0).Rows(0).Item("GRNSeries") + ds1.Tables(0).Rows(0).Item("GRNNumber") + " / " + DateString

            ' Discount shows "percentage / amount" when either one is positive; otherwise the cell
            ' is blank.
            If Val(ds1.Tables(0).Rows(0).Item("DiscountPercentage")) > 0 Or Val(ds1.Tables(0).Rows(0).Item("DiscountAmount")) > 0 Then
                ObjPBPrint.cellDiscount.Text = ds1.Tables(0).Rows(0).Item("DiscountPercentage") & " / " & ds1.Tables(0).Rows(0).Item("DiscountAmount")
            Else
                ObjPBPrint.cellDiscount.Text = ""
            End If
            ' The PO date is reformatted only when a PO number is present, so PODate may be empty
            ' when PONumber is.
            If ds1.Tables(0).Rows(0).Item("PONumber") <> "" Then
                DateParts = CType(ds1.Tables(0).Rows(0).Item("PODate"), String).Split("/")
                DateString = DateParts(0) + "-" + DateParts(1) + "-" + DateParts(2)
                ObjPBPrint.cellPodate.Text = " " + ds1.Tables(0).Rows(0).Item("PONumber") + "  /  " + DateString
            End If
            ErrChk = 14


            'Binding of Grid values with Data 
            ObjPBPrint.DataSource = ds2
            ' The report iterates the Products table. Each binding path uses the
            ' "Products.<column>" form so that it follows the same table.
            ObjPBPrint.DataMember = "Products"
            RowCount = ds2.Tables(0).Rows.Count
            ObjPBPrint.CellPCode.DataBindings.Add("Text", ds2, "Products.ProductCode")
            ObjPBPrint.CellPName.DataBindings.Add("Text", ds2, "Products.ProductName")
            ObjPBPrint.CellQty.DataBindings.Add("Text", ds2, "Products.StockReceivedNew")
            ObjPBPrint.CellUnits.DataBindings.Add("Text", ds2, "Products.Units")
            ErrChk = 15
            ObjPBPrint.CellPPrice.DataBindings.Add("Text", ds2, "Products.PurchasePrice")
            ObjPBPrint.CellPTax.DataBindings.Add("Text", ds2, "Products.PTax")
            ObjPBPrint.CellMRP.DataBindings.Add("Text", ds2, "Products.MRP")

            'BugID 8013
            ObjPBPrint.CellItemCost.DataBindings.Add("Text", ds2, "Products.STax")
            ObjPBPrint.CellAmt.DataBindings.Add("Text", ds2, "Products.Amount")

            ' Totals come from the header row as stored, not from summing the bound item rows.
            ObjPBPrint.CellTotItems.Text = CType(ds1.Tables(0).Rows(0).Item("TotalItems"), String)
            ObjPBPrint.cellTotQty.Text = CType(ds1.Tables(0).Rows(0).Item("TotalQuantity"), String)
            ObjPBPrint.CellTotAmt.Text = CType(ds1.Tables(0).Rows(0).Item("GrossAmount"), String)


            ErrChk = 16

            ' A group-running sum formatted with PrecisionText.
            Summary = New XRSummary()
            Summary.Func = SummaryFunc.Sum
            Summary.Running = SummaryRunning.Group
            Summary.FormatString = PrecisionText

            ErrChk = 17
            Dim Taxtable_New As New DataTable("TaxTable")
            Taxtable_New.Columns.Add(New DataColumn("TaxDesc", GetType(String)))
            Taxtable_New.Columns.Add(New DataColumn("TaxAmt", GetType(Decimal)))
            Taxtable_New.Columns.Add(New DataColumn("GrossAmount", GetType(Decimal)))
            Taxtable_New.Columns.Add(New DataColumn("TotalAmount", GetType(Decimal)))
            ' TaxDesc is the key so that Rows.Find can locate an existing group by an item's PTax
            ' value.
            PrimaryKey(0) = Taxtable_New.Columns("TaxDesc")
            Taxtable_New.PrimaryKey = PrimaryKey
            TransPrecisionText = Fennoren.Web.Help.Helper.GetPrecision4Trans

            ErrChk = 18
            ' One row is kept per distinct PTax. TaxAmt and GrossAmount accumulate, and
            ' TotalAmount is recomputed as their sum using the transaction precision. For example,
            ' two 5-rate items with tax 5 and 10 and gross 100 and 200 give TaxAmt 15, GrossAmount
            ' 300 and TotalAmount 315.
            For Each drDetails As DataRow In ds2.Tables(0).Rows
                Row1 = Taxtable_New.Rows.Find(drDetails("PTax"))
                If Not (Row1 Is Nothing) Then
                    Row1(1) = Val(Row1(1)) + Val(drDetails("TotalTax"))
                    Row1(2) = Val(Row1(2)) + Val(drDetails("Gross"))
                    ' Format returns text, which the Decimal column converts when it is stored.
                    Row1(3) = Format(Val(Row1(1)) + Val(Row1(2)), TransPrecisionText)

                Else
                    Row1 = Taxtable_New.NewRow
                    Row1(0) = drDetails("PTax")
                    Row1(1) = drDetails("TotalTax")
                    Row1(2) = drDetails("Gross")
                    Row1(3) = Format(Val(Row1(1)) + Val(Row1(2)), TransPrecisionText)

                    Taxtable_New.Rows.Add(Row1)
                End If

                Taxtable_New.AcceptChanges()
            Next


            ErrChk = 19
            Dim TaxFont As Font = New Font("Tahoma", 8, FontStyle.Regular)
            Dim i As Integer
            ' The first tax group fills the fixed cells already in TableTaxDetails. Each further
            ' group gets a new row whose four cell widths (208, 267, 158 and 134) add up to the
            ' 767 row width. The cells run in order: description, gross, tax, total.
            For i = 0 To Taxtable_New.Rows.Count - 1
                Dim RowTax As DataRow = Taxtable_New.Rows(i)
                Select Case (i + 1)
                    Case 1

                        ObjPBPrint.CellTaxRate1.Text = CType(RowTax("TaxDesc"), String)
                        ' Only this first row prints a zero tax as the literal "0.00". Added rows
                        ' format zero with PrecisionText instead.
                        If Val(RowTax("TaxAmt")) <> 0 Then
                            ObjPBPrint.CellTaxAmt1.Text = Format(Val(RowTax("TaxAmt")), PrecisionText)
                        Else
                            ObjPBPrint.CellTaxAmt1.Text = "0.00"
                        End If
                        ObjPBPrint.CellTotal1.Text = Format(Val(RowTax("TotalAmount")), PrecisionText)
                        ObjPBPrint.CellPValue1.Text = Format(Val(RowTax("GrossAmount")), PrecisionText)


                    Case Else
                        ''''''''''''''''''''Dynamic Creation Of Controls and Adding to Taxdetails Table
                        Dim objrow As New XRTableRow
                        objrow.Font = TaxFont
                        objrow.Height = 25
                        objrow.Width = 767
                        Dim cellrow As New XRTableCell
                        cellrow.Width = 208
                        cellrow.Text = CType(RowTax("TaxDesc"), String)
                        cellrow.TextAlignment = (TextAlignment.MiddleRight)
                        cellrow.Borders = (BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom)
                        cellrow.BorderColor = System.Drawing.Color.Black
                        cellrow.Font = TaxFont
                        objrow.Cells.Add(cellrow)
                        cellrow = New XRTableCell
                        cellrow.Width = 267
                        cellrow.Font = TaxFont
                        cellrow.BorderColor = System.Drawing.Color.Black
                        cellrow.Text = Format(Val(RowTax("GrossAmount")), PrecisionText)  ''Gross Amount
                        cellrow.TextAlignment = (TextAlignment.MiddleRight)
                        cellrow.Borders = (BorderSide.Right Or BorderSide.Bottom)
                        objrow.Cells.Add(cellrow)
                        cellrow = New XRTableCell
                        cellrow.Width = 158
                        cellrow.Font = TaxFont
                        cellrow.BorderColor = System.Drawing.Color.Black
                        cellrow.Text = Format(Val(RowTax("TaxAmt")), PrecisionText)    '' Total Tax Value
                        cellrow.Borders = (BorderSide.Right Or BorderSide.Bottom)
                        cellrow.TextAlignment = (TextAlignment.MiddleRight)
                        objrow.Cells.Add(cellrow)
                        cellrow = New XRTableCell
                        cellrow.Width = 134
                        cellrow.Font = TaxFont
                        cellrow.BorderColor = System.Drawing.Color.Black
                        cellrow.TextAlignment = TextAlignment.MiddleRight
                        cellrow.Text = Format(Val(RowTax("TotalAmount")), PrecisionText)  ''Total Amount
                        cellrow.Borders = (BorderSide.Right Or BorderSide.Bottom)
                        objrow.Cells.Add(cellrow)
                        ObjPBPrint.TableTaxDetails.Rows.Add(objrow)
                End Select
            Next
            ErrChk = 20
            'Inserting Empty rows in the Grid
            If RowCount < 22 Then
                For i = 1 To (22 - RowCount)
                    Dim newrow3 As DataRow = ds2.Tables(0).NewRow
                    ds2.Tables(0).Rows.Add(newrow3)
                Next
            End If

            ErrChk = 21
            Return ObjPBPrint

        Catch ex As Exception
            ' Every failure, including the stored procedure errors thrown above, is rewrapped so
            ' that the message ends with the last stage marker.
            Throw New ApplicationException(ex.Message & "ErrChk: " & ErrChk & " ")
        End Try
    End Function

#Region "Implementing Public Interface"
    ''' <summary>
    ''' This getter assigns to the property name rather than using Return, which has the same
    ''' effect. None of these properties validates its value.
    ''' </summary>
    Public Property FilePath() As String Implements Interfaces.IInvoicePrint.FilePath
        Get
            FilePath = Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode() As String Implements Interfaces.IInvoicePrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Public Property StoreCode() As Integer Implements Interfaces.IInvoicePrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Interfaces.IInvoicePrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Interfaces.IInvoicePrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements Interfaces.IInvoicePrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements Interfaces.IInvoicePrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property Type() As String Implements Interfaces.IInvoicePrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Read by CreatePrint to choose the Temp header and detail calls and the pending header lookup
    ''' in place of the indent lookup.
    ''' </summary>
    Public Property isTempGRN() As Boolean Implements Interfaces.IInvoicePrint.isTempGRN
        Get
            Return Print_isTempGrn
        End Get
        Set(ByVal value As Boolean)
            Print_isTempGrn = value
        End Set
    End Property

    Public Property ImagePath() As String Implements Interfaces.IInvoicePrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

#End Region

End Class
