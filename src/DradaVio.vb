' Builds a printable purchase order report for one store's transaction. A caller first sets the
' IPOPrint properties and then calls CreatePrint. CreatePrint opens a connection and fetches store
' details, PO header XML, PO detail XML and supplier details. It checks each result for an
' expected root element before using it, and loads the header and detail into DataSets. Report
' labels are filled from store and supplier attributes and the first header row, detail rows are
' bound to the report's repeating cells, and cancelled orders get extra styling. The connection is
' kept in a field and closed in the Finally block whether the build succeeds or fails.
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.PO4SQL
Imports Fennoren.Shopaid.Setup4SQL
Imports System.data.common
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Admin
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Shopaid.Interfaces.ComboConfigConstants
Imports Fennoren.Shopaid.Data4Sql
Imports System.IO
Imports System.Math
Imports System.Xml
Imports System.Text

''' <summary>
''' The properties only store values. CreatePrint reads StoreCode, TransactionNumber,
''' TransactionDate and IsPending, so these must be set before it is called; the other properties
''' are not read anywhere in this class.
''' </summary>
Public Class DradaVio
    Implements IPOPrint

#Region " Dummy Property declaration "

    Private m_FilePath As String
    Private m_imagePath As String
    Private m_IsPending As Boolean
    Private m_Mode As String
    Private m_StoreCode As Integer
    Private m_TerminalNumber As Integer
    Private m_TransDate As DateTime
    Private m_TransNumber As Integer
    Private m_TransSeries As String
    Private m_Type As String
    ''' <summary>
    ''' Set and opened inside CreatePrint and closed in its Finally block; it is instance state, so
    ''' it stays assigned between calls but is left closed.
    ''' </summary>
    Private Con As DbConnection

    Public Property FilePath() As String Implements IPOPrint.FilePath
        Get
            Return m_FilePath
        End Get
        Set(ByVal Value As String)
            m_FilePath = Value
        End Set
    End Property
    Public Property ImagePath() As String Implements IPOPrint.ImagePath
        Get
            Return m_imagePath
        End Get
        Set(ByVal Value As String)
            m_imagePath = Value
        End Set
    End Property
    Public Property IsPending() As Boolean Implements IPOPrint.IsPending
        Get
            Return m_IsPending
        End Get
        Set(ByVal Value As Boolean)
            m_IsPending = Value
        End Set
    End Property
    Public Property Mode() As String Implements IPOPrint.Mode
        Get
            Return m_Mode
        End Get
        Set(ByVal Value As String)
            m_Mode = Value
        End Set
    End Property
    Public Property StoreCode() As Integer Implements IPOPrint.StoreCode
        Get
            Return m_StoreCode
        End Get
        Set(ByVal Value As Integer)
            m_StoreCode = Value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements IPOPrint.TerminalNumber
        Get
            Return m_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            m_TerminalNumber = Value
        End Set
    End Property
    Public Property TransactionDate() As System.DateTime Implements IPOPrint.TransactionDate
        Get
            Return m_TransDate
        End Get
        Set(ByVal Value As System.DateTime)
            m_TransDate = Value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements IPOPrint.TransactionNumber
        Get
            Return m_TransNumber
        End Get
        Set(ByVal Value As Integer)
            m_TransNumber = Value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements IPOPrint.TransactionSeries
        Get
            Return m_TransSeries
        End Get
        Set(ByVal Value As String)
            m_TransSeries = Value
        End Set
    End Property
    Public Property Type() As String Implements IPOPrint.Type
        Get
            Return m_Type
        End Get
        Set(ByVal Value As String)
            m_Type = Value
        End Set

    End Property

#End Region

#Region " Dummy Methods "

    ''' <summary>
    ''' Returns the filled RCWPO report as Object. An ApplicationException is thrown when the store,
    ''' header, detail or supplier result lacks its expected root element; its message combines the
    ''' returned text with a label naming its source.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IPOPrint.CreatePrint

        Dim _ProductsDetailDS As DataSet
        Dim _ProductsHeaderDS As DataSet
        Dim _ProductsDetailXML As String
        Dim _ProductsHeaderXML As String
        Dim _ProductsDetailXMLDocument As XmlDocument
        Dim _ProductsHeaderXMLDocument As XmlDocument
        Dim _htc As Hashtable
        Dim ClientName As String = ""
        Dim Precision As String
        Dim strSuppXML As String
        Dim SuppNode As XmlNode
        Dim objSupplier As XmlDocument
        Dim objCurrency As Data4Sql.Currency

        Dim StoreDetailsNode As XmlNode
        Dim StoreDetailsXMLDocument As XmlDocument
        Dim strStoreXML As String

        Dim _ProductsHeaderXMLStringReader As StringReader
        Dim _ProductsDetailXMLStringReader As StringReader
        Dim _LogicalFileHeader As StringBuilder

        Dim _watermarkText As String = String.Empty
        Dim _bindingFormat As String

        Try

            Dim objReport As New RCWPO


            Con = GetConnection()
            ' Opens only when GetConnection hands back a connection that is not already open.
            If Con.State <> ConnectionState.Open Then Con.Open()
            ' Parameter bag for the header and detail helpers, keyed PODate, PONumber, SCode and
            ' Status.
            _htc = New Hashtable
            ' Format yields a "yyyy-MM-dd" string that is implicitly converted back to DateTime on
            ' assignment, dropping any time of day, so a value at 14:30 becomes midnight of the
            ' same day. This changes the field itself, so TransactionDate reads back the truncated
            ' value after the call.
            m_TransDate = Format(m_TransDate, "yyyy-MM-dd")

            strStoreXML = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", m_StoreCode)

            ' A plain text test, not a parse: any result without this marker is treated as an
            ' error message and wrapped into the exception together with the procedure name.
            If strStoreXML.Contains("<StoreDetails>") Then
                StoreDetailsXMLDocument = New XmlDocument
                StoreDetailsXMLDocument.LoadXml(strStoreXML)
            Else
                Throw New ApplicationException(strStoreXML & "-" & "ssp_GetStoreDetails4PrintOut")
            End If

            ' Every attribute read from this node below must exist, since GetNamedItem returns
            ' Nothing for a missing attribute and reading its Value would then fail.
            StoreDetailsNode = StoreDetailsXMLDocument.SelectSingleNode("//StoreDetails/Store")
            ' The same Precision attribute is used twice: as an Integer to build the Format
            ' pattern for header totals, and as a string here to build the data-binding format for
            ' the rate and amount cells.
            Precision = GetPrecision4FormatFnc(CType(StoreDetailsNode.Attributes.GetNamedItem("Precision").Value, Integer))

            _bindingFormat = GetStorePrecision4Reports(StoreDetailsNode.Attributes.GetNamedItem("Precision").Value)

            ' These keys are what the header and detail helpers receive; PODate is the already
            ' truncated date.
            _htc.Add("PODate", m_TransDate)


            _htc.Add("PONumber", m_TransNumber)
            _htc.Add("SCode", m_StoreCode)
            _htc.Add("Status", IsPending)

            _ProductsHeaderXML = POPrintHelper.GetPOCopyHeader4Print(Con, _htc, Precision)
            ' The detail is requested with a fixed "0.00" rather than the store precision; the
            ' rate and amount cells are formatted again later through _bindingFormat.
            _ProductsDetailXML = POPrintHelper.GetPOCopyDetail4Print(Con, _htc, "0.00")

            ' The header must contain a POCopy element and the detail a PODetails element. LoadXml
            ' also throws on malformed XML, so these documents act as a validity check before the
            ' DataSet loads.
            If _ProductsHeaderXML.Contains("<POCopy>") Then
                _ProductsHeaderXMLDocument = New XmlDocument
                _ProductsHeaderXMLDocument.LoadXml(_ProductsHeaderXML)
            Else
                Throw New ApplicationException(_ProductsHeaderXML & " - " & "ssp_POCopyHeaderXML")
            End If

            If _ProductsDetailXML.Contains("<PODetails>") Then
                _ProductsDetailXMLDocument = New XmlDocument
                _ProductsDetailXMLDocument.LoadXml(_ProductsDetailXML)
            Else
                Throw New ApplicationException(_ProductsDetailXML & " - " & "ssp_POCopyDetailXML")
            End If

            ' The same XML strings are read a second time into DataSets, which are what the report
            ' actually uses.
            _ProductsHeaderXMLStringReader = New StringReader(_ProductsHeaderXML)
            _ProductsHeaderDS = New DataSet
            _ProductsHeaderDS.ReadXml(_ProductsHeaderXMLStringReader)
            _ProductsDetailXMLStringReader = New StringReader(_ProductsDetailXML)
            _ProductsDetailDS = New DataSet
            _ProductsDetailDS.ReadXml(_ProductsDetailXMLStringReader)


            ' Renamed because DataMember and every "Products.X" binding path below refer to the
            ' table by this name.
            _ProductsDetailDS.Tables(0).TableName = "Products"

            _LogicalFileHeader = New StringBuilder
            ClientName = GetClientName(Con)

            _LogicalFileHeader.Append(ClientName & vbNewLine)

            Dim _currencyCode As Integer = CType(StoreDetailsNode.Attributes.GetNamedItem("CurrencyCode").Value, Integer)

            ' A currency code of 0 falls back to 1, so the lookup string becomes "CurrencyCode=1".
            If _currencyCode = 0 Then _currencyCode = 1

            objCurrency = New Data4Sql.Currency("CurrencyCode=" & _currencyCode, Con)

            objReport.CellStoreBrandName.Text = StoreDetailsNode.Attributes.GetNamedItem("StoreBrandName").Value
            objReport.lblsName.Text = StoreDetailsNode.Attributes.GetNamedItem("StoreBrandName").Value
            ' An empty Address1 explicitly clears the cell instead of leaving designer text.
            If StoreDetailsNode.Attributes.GetNamedItem("Address1").Value <> "" Then
                objReport.CellAddress1.Text = StoreDetailsNode.Attributes.GetNamedItem("Address1").Value
            Else
                objReport.CellAddress1.Text = ""
            End If

            If StoreDetailsNode.Attributes.GetNamedItem("Address2").Value <> "" Then
                ' Address2 and Address3 are joined with ", " only when Address2 is non-empty, so
                ' "Main Rd" with an empty Address3 prints "Main Rd, ".
                objReport.CellAddress2.Text = StoreDetailsNode.Attributes.GetNamedItem("Address2").Value & ", " & StoreDetailsNode.Attributes.GetNamedItem("Address3").Value
            Else
                objReport.CellAddress2.Text = ""
            End If

            ' City is compared with the number 0, so VB converts the attribute text to a number.
            ' CityName, plus the pincode after two spaces, is shown only for a non-zero city;
            ' otherwise the cell keeps its designer text.
            If StoreDetailsNode.Attributes.GetNamedItem("City").Value <> 0 Then
                objReport.CellAddress3.Text = StoreDetailsNode.Attributes.GetNamedItem("CityName").Value
                If StoreDetailsNode.Attributes.GetNamedItem("Pincode").Value <> "" Then
                    objReport.CellAddress3.Text = objReport.CellAddress3.Text & "  " & StoreDetailsNode.Attributes.GetNamedItem("Pincode").Value
                End If
            End If

            ' With no Else branch, the phone label keeps its designer text when LandLine is empty.
            If StoreDetailsNode.Attributes.GetNamedItem("LandLine").Value <> "" Then
                objReport.lblPhoneNo.Text = "Phone No  " & StoreDetailsNode.Attributes.GetNamedItem("LandLine").Value
            End If

            If StoreDetailsNode.Attributes.GetNamedItem("TINNumber").Value <> "" Then
                objReport.lblTinNumber.Text = "TIN NO     " & StoreDetailsNode.Attributes.GetNamedItem("TINNumber").Value
            Else
                objReport.lblTinNumber.Text = ""
            End If

            If StoreDetailsNode.Attributes.GetNamedItem("CSTNumber").Value <> "" Then
                objReport.lblCstNo.Text = "CST NO  " & StoreDetailsNode.Attributes.GetNamedItem("CSTNumber").Value
            Else
                objReport.lblCstNo.Text = ""
            End If

            If StoreDetailsNode.Attributes.GetNamedItem("DLNumber").Value <> "" Then
                objReport.lblDLNUmber.Text = "DL No     " & StoreDetailsNode.Attributes.GetNamedItem("DLNumber").Value
            Else
                objReport.lblDLNUmber.Text = ""
            End If

            ' The supplier is looked up by the SupplierCode in the first header row, so the header
            ' must hold at least one row.
            strSuppXML = GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", _ProductsHeaderDS.Tables(0).Rows(0).Item("SupplierCode"))
            If strSuppXML.Contains("<SupplierDetails>") Then
                objSupplier = New XmlDocument
                objSupplier.LoadXml(strSuppXML)
            Else
                Throw New ApplicationException(strSuppXML & "-" & "ssp_GetSupplierDetails4PrintOut")
            End If


            SuppNode = objSupplier.SelectSingleNode("//SupplierDetails/Supplier")
            objReport.cellSupName.Text = " " & SuppNode.Attributes.GetNamedItem("SupplierName").Value
            ' Each supplier address line is set only when non-empty and gets a leading space;
            ' SPAddress2 goes into cellAddress.
            If SuppNode.Attributes.GetNamedItem("SPAddress1").Value <> String.Empty Then objReport.cellSupAddress1.Text = " " & SuppNode.Attributes.GetNamedItem("SPAddress1").Value
            If SuppNode.Attributes.GetNamedItem("SPAddress2").Value <> String.Empty Then objReport.cellAddress.Text = " " & SuppNode.Attributes.GetNamedItem("SPAddress2").Value
            If SuppNode.Attributes.GetNamedItem("SPAddress3").Value <> String.Empty Then objReport.cellSupAddress3.Text = " " & SuppNode.Attributes.GetNamedItem("SPAddress3").Value
            ' Always written, so empty city and pincode still print "-".
            objReport.cellsupcode.Text = SuppNode.Attributes.GetNamedItem("SPCity").Value & "-" & SuppNode.Attributes.GetNamedItem("SPPinCode").Value
            objReport.Cellsup.Text = "  Supplier: " & SuppNode.Attributes.GetNamedItem("SupplierCode").Value

            If SuppNode.Attributes.GetNamedItem("TDCSTNumber").Value <> "" Then
                objReport.cellCSTNumber.Text = " CST No    " & SuppNode.Attributes.GetNamedItem("TDCSTNumber").Value
            Else
                objReport.cellCSTNumber.Text = ""
            End If
            If SuppNode.Attributes.GetNamedItem("TDTINNumber").Value <> "" Then
                objReport.cellTINNumber.Text = " TIN No       " & SuppNode.Attributes.GetNamedItem("TDTINNumber").Value
            Else
                objReport.cellTINNumber.Text = ""
            End If
            If SuppNode.Attributes.GetNamedItem("TDDLNumber").Value <> "" Then
                objReport.cellDLNumber.Text = " DL.No      " & SuppNode.Attributes.GetNamedItem("TDDLNumber").Value
            Else
                objReport.cellDLNumber.Text = ""
            End If
            ' A landline is preferred; the mobile number is used only when there is no landline.
            If SuppNode.Attributes.GetNamedItem("SPLandLine").Value <> "" Then
                objReport.CellPNo.Text = " Phone No   " & SuppNode.Attributes.GetNamedItem("SPLandLine").Value
            ElseIf SuppNode.Attributes.GetNamedItem("SPMobile").Value <> "" Then
                objReport.CellPNo.Text = " Phone No   " & SuppNode.Attributes.GetNamedItem("SPMobile").Value
            Else
                objReport.CellPNo.Text = ""
            End If

            ' TransactionValidity = 1 marks a cancelled order; the same test later drives the
            ' watermark and the cancellation fields.
            If _ProductsHeaderDS.Tables(0).Rows(0).Item("TransactionValidity") = 1 Then
                objReport.CellTitle.Text = "Purchase Order Cancelled"
            Else
                objReport.CellTitle.Text = "Purchase Order"
            End If

            ' Uses the date already truncated above, so it prints in a form like 05-Mar-2021.
            Dim _poDate As String = m_TransDate.ToString("dd-MMM-yyyy")

            objReport.CellPONo.Text = CType(m_TransNumber, String)
            objReport.CellPodate.Text = _poDate

            objReport.cellDeliverMode.Text = _ProductsHeaderDS.Tables(0).Rows(0).Item("DeliveryMode")
            objReport.CellRemarks.Text = _ProductsHeaderDS.Tables(0).Rows(0).Item("Remarks")

            Dim _row As Integer

            ' Serial numbers are rewritten as 1..n in row order, overriding any SNo value in the
            ' XML; the Products table must therefore have an SNo column.
            For _row = 0 To _ProductsDetailDS.Tables(0).Rows.Count() - 1

                _ProductsDetailDS.Tables(0).Rows(_row).Item("SNo") = _row + 1

            Next

            ' Binds the report's repeating detail band to the renamed table; the cell bindings
            ' below rely on it.
            objReport.DataSource = _ProductsDetailDS
            objReport.DataMember = "Products"

            objReport.cellSNo.DataBindings.Add("Text", _ProductsDetailDS, "Products.SNo")
            objReport.cellPName.DataBindings.Add("Text", _ProductsDetailDS, "Products.ProductName")
            objReport.cellAltCode.DataBindings.Add("Text", _ProductsDetailDS, "Products.AlternateProductCodes")
            objReport.cellUnit.DataBindings.Add("Text", _ProductsDetailDS, "Products.PurchaseUnit")
            objReport.cellQty.DataBindings.Add("Text", _ProductsDetailDS, "Products.StockOrdered")
            ' _bindingFormat is the format string for both the rate and amount bindings.
            objReport.cellRate.DataBindings.Add("Text", _ProductsDetailDS, "Products.PurchasePrice", _bindingFormat)
            ' The total-items label is the count of detail rows, which matches the last serial
            ' number.
            objReport.lblTotItems.Text = _ProductsDetailDS.Tables(0).Rows.Count()
            ' Fixed widths in report units are set for each caption and its cell in matching
            ' pairs, so the headings stay aligned with the values: 238 for name, 40 for unit and
            ' 64 for quantity.
            objReport.cellPNameCaption.Size = New Size(238, 20)
            objReport.cellPName.Size = New Size(238, 20)
            objReport.cellUnitCaption.Size = New Size(40, 20)
            objReport.cellUnit.Size = New Size(40, 20)
            objReport.cellQtyCaption.Size = New Size(64, 20)
            objReport.cellQty.Size = New Size(64, 20)


            ' Total quantity comes from the header row, not from summing the detail rows.
            objReport.lblQuantity.Text = _ProductsHeaderDS.Tables(0).Rows(0).Item("TotalQty")

            objReport.cellTax.DataBindings.Add("Text", _ProductsDetailDS, "Products.TaxDescription")
            objReport.cellAmt.DataBindings.Add("Text", _ProductsDetailDS, "Products.NetAmount", _bindingFormat)
            ' Val takes the leading numeric part of the text, and Format applies the store
            ' precision pattern; with a pattern such as "0.00", "1234.5" prints as "1234.50".
            objReport.CellsubTot.Text = Format(Val(_ProductsHeaderDS.Tables(0).Rows(0).Item("SubTotal")), Precision)
            objReport.CellTotVAt.Text = Format(Val(_ProductsHeaderDS.Tables(0).Rows(0).Item("TotalVat")), Precision)

            objReport.cellTotAmt.Text = Format(Val(_ProductsHeaderDS.Tables(0).Rows(0).Item("TotalAmount")), Precision)
            objReport.lblPreparedBy.Text = _ProductsHeaderDS.Tables(0).Rows(0).Item("UserName")
            objReport.lblCheckedBy.Text = _ProductsHeaderDS.Tables(0).Rows(0).Item("ApprovedBY")
            Dim _strTotalAmount As String
            ' The raw, unformatted total is passed to AmountInWords. Every "Rupees" in the result
            ' is then replaced with the description of the loaded currency.
            _strTotalAmount = _ProductsHeaderDS.Tables(0).Rows(0).Item("TotalAmount").ToString()

            objReport.lblAmtInWords.Text = "Amount In Words: " & Helper.AmountInWords(_strTotalAmount).Replace("Rupees", objCurrency.CurrencyDescription)

            ' PDPaymentMode 1 prints Cash and 2 prints Credit; -1 and any other value leave the
            ' field blank.
            If SuppNode.Attributes.GetNamedItem("PDPaymentMode").Value = 1 Then
                objReport.Xrpaymentmode.Text = "Cash"
            ElseIf SuppNode.Attributes.GetNamedItem("PDPaymentMode").Value = 2 Then
                objReport.Xrpaymentmode.Text = "Credit"
            ElseIf SuppNode.Attributes.GetNamedItem("PDPaymentMode").Value = -1 Then
                objReport.Xrpaymentmode.Text = ""
            Else
                objReport.Xrpaymentmode.Text = ""
            End If
            objReport.Remarks.Text = SuppNode.Attributes.GetNamedItem("SPRemarks").Value

            ' Remarks1 shows the delivery mode, not the header Remarks.
            objReport.Remarks1.Text = _ProductsHeaderDS.Tables(0).Rows(0).Item("DeliveryMode")
            ' The signature line is set only when StoreName is non-empty; otherwise it keeps its
            ' designer text.
            If StoreDetailsNode.Attributes.GetNamedItem("StoreName").Value <> "" Then
                objReport.lblStoreName.Text = "For Sylezo World (" & StoreDetailsNode.Attributes.GetNamedItem("StoreName").Value & ")"
            End If

            If _ProductsHeaderDS.Tables(0).Rows(0).Item("TransactionValidity") = 1 Then
                ' Option 118 acts as a switch and is honoured only when its value is 1. Option 119
                ' supplies the watermark text, which is drawn in upper case, diagonally, in red
                ' and behind the content, and only when non-empty.
                If GetOptionValue(1, 118, m_StoreCode, Con, Nothing) = 1 Then
                    _watermarkText = GetOptionValue(1, 119, m_StoreCode, Con, Nothing)
                    If _watermarkText <> "" Then
                        objReport.Watermark.Text = _watermarkText.ToUpper
                        objReport.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.ForwardDiagonal
                        objReport.Watermark.ShowBehind = True
                        objReport.Watermark.TextTransparency = 2
                        objReport.Watermark.ForeColor = Color.Red
                    End If

                End If
                ' A cancelled order shows its reason and the cancelling user in red.
                objReport.txtcancelledreason.Text = "Cancelled Reason :  " & _ProductsHeaderDS.Tables(0).Rows(0).Item("CancelledReason")
                objReport.txtcancelledreason.ForeColor = Color.Red
                objReport.txtusercancelled.ForeColor = Color.Red
                objReport.txtusercancelled.Text = "Cancelled By :  " & _ProductsHeaderDS.Tables(0).Rows(0).Item("UserCancelled")
            Else
                ' A valid order shows the header Remarks in the reason field and clears the
                ' cancelled-by field.
                objReport.txtcancelledreason.Text = "Remarks : " & _ProductsHeaderDS.Tables(0).Rows(0).Item("Remarks")
                objReport.txtusercancelled.Text = ""
            End If
            ' The logo path is built from the client name under /shopaid/logo/; GetClientName is
            ' called again here instead of reusing ClientName.
            objReport.pbxLogo.ImageUrl = "/shopaid/logo/" & GetClientName(Con) & "/POLogo.jpg"
            Return objReport

        Catch ex As Exception

            Throw ex

        Finally

            ' Runs after the return as well as after an exception, so the connection never stays
            ' open past the call.
            If Con IsNot Nothing Then Con.Close()

        End Try

    End Function

#End Region

End Class
