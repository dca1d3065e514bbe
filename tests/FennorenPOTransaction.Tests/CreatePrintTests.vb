Imports Fennoren.Shopaid.Interfaces

''' <summary>DradaVio.CreatePrint as a caller uses it, against the sample data of db/shopaid.sql.</summary>
Public Class CreatePrintTests

    Private Shared Function Print(ByVal storeCode As Integer, ByVal transactionDate As Date, ByVal transactionNumber As Integer, Optional ByVal isPending As Boolean = False) As RCWPO
        Dim po As IPOPrint = New DradaVio
        po.StoreCode = storeCode
        po.TransactionDate = transactionDate
        po.TransactionNumber = transactionNumber
        po.IsPending = isPending
        Return CType(po.CreatePrint(), RCWPO)
    End Function

    <Fact>
    Public Sub ConfirmedOrderFillsTheReport()
        Dim report As RCWPO = Print(1, New Date(2026, 12, 1, 15, 45, 0), 101)

        Assert.Equal("Purchase Order", report.CellTitle.Text)
        Assert.Equal("101", report.CellPONo.Text)
        Assert.Equal("01-Dec-2026", report.CellPodate.Text)
        Assert.Equal("Sylezo Pharmacy", report.CellStoreBrandName.Text)
        Assert.Equal("Kochi  682031", report.CellAddress3.Text)
        Assert.Equal(" Kerala Drug House", report.cellSupName.Text)
        Assert.Equal(" Phone No   0484-2367890", report.CellPNo.Text)
        Assert.Equal("Credit", report.Xrpaymentmode.Text)
        Assert.Equal("Door Delivery", report.cellDeliverMode.Text)
        Dim products As DataTable = CType(report.DataSource, DataSet).Tables(report.DataMember)
        Assert.Equal({"1", "2", "3"}, products.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("SNo"))))
        Assert.Equal("12.50", products.Rows(0)("PurchasePrice"))
        Assert.Equal("3", report.lblTotItems.Text)
        Assert.Equal("35", report.lblQuantity.Text)
        Assert.Equal("1070.00", report.CellsubTot.Text)
        Assert.Equal("106.38", report.CellTotVAt.Text)
        Assert.Equal("1176.38", report.cellTotAmt.Text)
        Assert.Equal("Amount In Words: Indian Rupees One Thousand One Hundred Seventy Six and Thirty Eight Paise Only", report.lblAmtInWords.Text)
        Assert.Equal("For Sylezo World (Kochi)", report.lblStoreName.Text)
        Assert.Equal("Remarks : Urgent", report.txtcancelledreason.Text)
        Assert.Equal("", report.Watermark.Text)
        Assert.Equal("/shopaid/logo/SylezoWorld/POLogo.jpg", report.pbxLogo.ImageUrl)
    End Sub

    <Fact>
    Public Sub PendingFlagPicksThePendingOrder()
        Dim report As RCWPO = Print(1, New Date(2026, 12, 2), 102, True)

        Assert.Equal("Awaiting approval", report.CellRemarks.Text)
        ' This supplier has no landline, so its mobile number is printed; it is paid in cash.
        Assert.Equal(" Phone No   9841098765", report.CellPNo.Text)
        Assert.Equal("Cash", report.Xrpaymentmode.Text)
        Assert.Throws(Of ApplicationException)(Function() Print(1, New Date(2026, 12, 2), 102, False))
    End Sub

    <Fact>
    Public Sub CancelledOrderShowsReasonUserAndWatermark()
        Dim report As RCWPO = Print(2, New Date(2026, 12, 3), 201)

        Assert.Equal("Purchase Order Cancelled", report.CellTitle.Text)
        Assert.Equal("Cancelled Reason :  Supplier out of stock", report.txtcancelledreason.Text)
        Assert.Equal("Cancelled By :  Latha", report.txtusercancelled.Text)
        Assert.Equal(Color.Red, report.txtcancelledreason.ForeColor)
        Assert.Equal(Color.Red, report.txtusercancelled.ForeColor)
        Assert.Equal("CANCELLED", report.Watermark.Text)
        ' This store has no second address line; its first line is still printed.
        Assert.Equal("45 Anna Salai", report.CellAddress1.Text)
        ' This store prints three decimals and its own currency.
        Assert.Equal("3833.025", report.cellTotAmt.Text)
        Assert.Equal("Amount In Words: Dinars Three Thousand Eight Hundred Thirty Three and Three Paise Only", report.lblAmtInWords.Text)
    End Sub

    <Theory>
    <InlineData(99, 101, "Store 99 not found", "ssp_GetStoreDetails4PrintOut")>
    <InlineData(1, 999, "Purchase order 999 of 2026-12-01 not found", "ssp_POCopyHeaderXML")>
    Public Sub UnknownStoreOrOrderThrowsWithTheProcedureName(ByVal storeCode As Integer, ByVal transactionNumber As Integer, ByVal reason As String, ByVal procedureName As String)
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(storeCode, New Date(2026, 12, 1), transactionNumber))

        Assert.Contains(reason, ex.Message)
        Assert.EndsWith(procedureName, ex.Message)
    End Sub

End Class
