Imports System.Xml
Imports System.Text
Imports System.Data.Common
Imports System.IO
Imports System.Web
Imports System.Drawing
Imports DevExpress.XtraReports.UI
Imports Fennoren
Imports Fennoren.Shopaid
Imports Fennoren.Web
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Shopaid.Data4Sql

''' <summary>
''' Builds a purchase-order print for the order that the caller identifies. The caller sets
''' StoreCode, TransactionDate, TransactionSeries, TransactionNumber and IsPending first, then calls
''' CreatePrint, which reads the order's header and lines through the Shopaid data helpers and
''' returns a filled RPOObleDor report. Type, FilePath and Mode are stored but are not read by
''' CreatePrint.
''' </summary>
Public Class LordaTor
    Implements Shopaid.Interfaces.IPOPrint

    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Private Print_Type As String
    Public Property Type() As String Implements Shopaid.Interfaces.IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Private Print_FilePath As String
    Public Property FilePath() As String Implements Shopaid.Interfaces.IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property ImagePath() As String Implements Shopaid.Interfaces.IPOPrint.ImagePath
        Get
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Progress marker that CreatePrint updates as it moves through its steps. When anything
    ''' throws, the catch block appends the marker to the message, so a failure can be traced to a
    ''' step. It is a field, so it keeps its last value between calls until CreatePrint sets it to
    ''' "1" again.
    ''' </summary>
    Private Errorcheck As String = ""

    Private Print_Mode As String
    Public Property Mode() As String Implements Shopaid.Interfaces.IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Private Print_IsPending As Boolean
    Property IsPending() As Boolean Implements Shopaid.Interfaces.IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property


    ''' <summary>
    ''' The connection is held in a field rather than a local so that the Finally block in
    ''' CreatePrint can close it on both success and failure.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand

    ''' <summary>
    ''' Runs in a fixed order: precision formats, header XML, detail XML loaded into a DataSet,
    ''' per-line cost and tax columns, grand totals, store and supplier address blocks, a tax
    ''' breakup grouped by purchase tax code, then data bindings, logos and terms. Every failure is
    ''' rethrown as an ApplicationException that carries the Errorcheck marker.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.IPOPrint.CreatePrint
        Try

            Dim POCopyDetailXML As String
            Dim xd As XmlDocument, ds As DataSet, XRTref As XRTableCell
            Dim sbStoreAddress As New StringBuilder, sbSupplierAddress As New StringBuilder
            Dim sbStoreName As New StringBuilder
            Dim xn As XmlNode, ctyname As String, objCity As City, Cur As Currency
            Dim Taxtable As DataTable
            Dim TaxRow As DataRow
            Dim objPrint As RPOObleDor
            Dim sr As System.IO.StringReader
            Dim objSupplier As Supplier
            Dim PrecisionAmt As String, PrecisionCost As String, PrecisionQty As String, objStore As Store
            Dim TotalTaxAmount As Double = 0.0, TotalQuantity As Double = 0.0, TotalMRP As Double = 0.0
            Dim ClientName As String
            Dim TotalgrandTotal As Double = 0.0, TotalTotalValue As Double = 0.0, TotalDiscValue As Double = 0.0, TotalBasicAmt As Double = 0.0

            ' Opened only when not already open, because Helper.GetConnection may return a
            ' connection in any state; the Finally block closes it again.
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()
            objPrint = New RPOObleDor
            Errorcheck = "1"
            ' The same parameter set (date, series, number, store and pending flag) is passed to
            ' both the header and the detail helper calls, so both queries see the same order.
            Dim Param As New Hashtable
            Param.Add("PODate", Print_TransactionDate)
            Param.Add("POSeries", Print_TransactionSeries)
            Param.Add("PONumber", Print_TransactionNumber)
            Param.Add("SCode", Print_StoreCode)
            Param.Add("Status", IsPending)
            ' Each setting is read from the store's options and converted into a pattern for
            ' Format. Amounts, costs and quantities each use their own pattern, so a change to one
            ' setting affects only the columns formatted with it.
            PrecisionAmt = Helper.GetPrecision4FormatFnc(Helper.GetOptionValue4ParamKey("Precision", Print_StoreCode, Con, Nothing))
            PrecisionCost = Helper.GetPrecision4FormatFnc(Helper.GetOptionValue4ParamKey("Precision4Cost", Print_StoreCode, Con, Nothing))
            PrecisionQty = Helper.GetPrecision4FormatFnc(Helper.GetOptionValue4ParamKey("Precision4Quantity", Print_StoreCode, Con, Nothing))

            Errorcheck = "2"
            Dim POCopyHeaderXML As String
            ' The header is requested with the cost precision; the detail call below passes a
            ' fixed "0.00" instead.
            POCopyHeaderXML = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyHeader4Print(Con, Param, PrecisionCost)

            ' A reply without the <POCopy> tag is treated as an error text from the helper and
            ' thrown with the procedure name appended, so nothing is loaded from it.
            If POCopyHeaderXML.Contains("<POCopy>") Then
                xd = New System.Xml.XmlDocument()
                If Not POCopyHeaderXML Is Nothing Then xd.LoadXml(POCopyHeaderXML)
            Else
                Throw New ApplicationException(POCopyHeaderXML & " - " & "ssp_POCopyHeaderXML")

            End If
            Errorcheck = "3"
            ' This PO element supplies SupplierCode, PODate, PODeliveryDate and POValidityDate
            ' later on. xd is reassigned below, but xn still points into the header document.
            xn = xd.DocumentElement.SelectSingleNode("//POCopy/PO")

            POCopyDetailXML = POPrintHelper.GetPOCopyDetail4Print(Con, Param, "0.00")
            Errorcheck = "4"

            Errorcheck = "5"
            If POCopyDetailXML.Contains("<PODetails>") Then
                xd = New System.Xml.XmlDocument()
                If Not POCopyDetailXML Is Nothing Then
                    xd.LoadXml(POCopyDetailXML)
                End If
            Else
                ' As with the header, a reply without <PODetails> is thrown as an error together
                ' with the procedure name.
                Throw New ApplicationException(POCopyDetailXML & " - " & "ssp_POCopyDetailXML4Torrezo")
            End If
            Errorcheck = "6"
            ' The detail XML is parsed a second time into a DataSet because the report binds to
            ' table rows. ReadXml without a schema infers String columns, so arithmetic on MRP,
            ' PurchasePrice, StockOrdered and similar columns relies on late-bound conversion.
            sr = New System.IO.StringReader(POCopyDetailXML)
            ds = New DataSet("Products")
            ds.ReadXml(sr)
            ' These computed columns do not exist in the XML, so they are added here as Decimal
            ' before the loop fills them. Every later step reads ds.Tables(0) and assumes it is
            ' the product-line table.
            ds.Tables(0).Columns.Add("Excise", GetType(System.Decimal))
            ds.Tables(0).Columns.Add("BasicAmt", GetType(System.Decimal))
            ds.Tables(0).Columns.Add("TotalMRP", GetType(System.Decimal))
            ds.Tables(0).Columns.Add("TotalValue", GetType(System.Decimal))
            ds.Tables(0).Columns.Add("GrandTotal", GetType(System.Decimal))
            ds.Tables(0).Columns.Add("UnitCost", GetType(System.Decimal))
            ds.Tables(0).AcceptChanges()
            Errorcheck = "7"
            ' calculate Unit cost
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Lines with MRP below 1000 carry no excise, and their unit cost equals the
                ' purchase price. From 1000 upward, excise is 1.2 percent of MRP and is added to
                ' the cost. Example: MRP 1500 gives excise 1500*1.2/100 = 18; with PurchasePrice
                ' 900, UnitCost is 918, and with StockOrdered 10, BasicAmt is 9180.
                If ds.Tables(0).Rows(i)("MRP") < 1000 Then
                    ds.Tables(0).Rows(i)("Excise") = 0
                    ds.Tables(0).Rows(i)("UnitCost") = ds.Tables(0).Rows(i)("PurchasePrice")
                    ds.Tables(0).Rows(i)("BasicAmt") = Format(ds.Tables(0).Rows(i)("PurchasePrice") * ds.Tables(0).Rows(i)("StockOrdered"), PrecisionAmt)
                Else
                    ds.Tables(0).Rows(i)("Excise") = (ds.Tables(0).Rows(i)("MRP") * 1.2) / 100
                    ds.Tables(0).Rows(i)("UnitCost") = Format(ds.Tables(0).Rows(i)("PurchasePrice") + ds.Tables(0).Rows(i)("Excise"), PrecisionCost)
                    ds.Tables(0).Rows(i)("BasicAmt") = Format(ds.Tables(0).Rows(i)("UnitCost") * ds.Tables(0).Rows(i)("StockOrdered"), PrecisionAmt)
                End If
                ' TotalMRP is MRP times the ordered quantity, whatever the excise branch. Example:
                ' 1500 * 10 = 15000.
                ds.Tables(0).Rows(i)("TotalMRP") = Format(ds.Tables(0).Rows(i)("MRP") * ds.Tables(0).Rows(i)("StockOrdered"), PrecisionAmt)
                Errorcheck = "7.1"
                ' The tax record is loaded once per line using that line's PurchaseTaxCode, so the
                ' number of lookups grows with the number of lines.
                Dim TaxObj As New Fennoren.Shopaid.Data4Sql.Tax("TaxCode=" & ds.Tables(0).Rows(i)("PurchaseTaxCode"), Con)
                Errorcheck = "7.2"
                ' The central rate takes precedence over the local rate. When both are zero, Vat
                ' keeps the value it had in the detail XML. Tax is charged on BasicAmt after the
                ' discount. Example: (9180 - 180) * 2 / 100 = 180.
                If TaxObj.CentralSalesTax <> 0.0 Then
                    ds.Tables(0).Rows(i)("Vat") = Format((ds.Tables(0).Rows(i)("BasicAmt") - ds.Tables(0).Rows(i)("DiscountAmt")) * TaxObj.CentralSalesTax / 100, PrecisionAmt)
                ElseIf TaxObj.LocalSalesTax <> 0.0 Then
                    ds.Tables(0).Rows(i)("Vat") = Format((ds.Tables(0).Rows(i)("BasicAmt") - ds.Tables(0).Rows(i)("DiscountAmt")) * TaxObj.LocalSalesTax / 100, PrecisionAmt)
                End If
                Errorcheck = "7.3"
                ' TotalValue is BasicAmt less DiscountAmt, and GrandTotal adds Vat to it. Example:
                ' 9180 - 180 = 9000, and 9000 + 180 = 9180. Format returns text, which is
                ' converted back to Decimal when stored in these columns.
                ds.Tables(0).Rows(i)("TotalValue") = Format(ds.Tables(0).Rows(i)("BasicAmt") - ds.Tables(0).Rows(i)("DiscountAmt"), PrecisionAmt)
                ds.Tables(0).Rows(i)("GrandTotal") = Format(ds.Tables(0).Rows(i)("TotalValue") + ds.Tables(0).Rows(i)("Vat"), PrecisionAmt)
            Next
            ds.Tables(0).AcceptChanges()
            Errorcheck = "8"

            Errorcheck = "9"
            ' Sums the already rounded per-line figures, so the footer totals equal the sum of the
            ' printed line values rather than a recomputation from raw prices.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                TotalTotalValue = TotalTotalValue + ds.Tables(0).Rows(i)("TotalValue")
                TotalDiscValue = TotalDiscValue + ds.Tables(0).Rows(i)("DiscountAmt")
                TotalgrandTotal = TotalgrandTotal + ds.Tables(0).Rows(i)("GrandTotal")
                TotalMRP = TotalMRP + ds.Tables(0).Rows(i)("TotalMRP")
                TotalTaxAmount = TotalTaxAmount + ds.Tables(0).Rows(i)("Vat")
                TotalQuantity = TotalQuantity + ds.Tables(0).Rows(i)("StockOrdered")
                TotalBasicAmt = TotalBasicAmt + ds.Tables(0).Rows(i)("BasicAmt")
            Next
            Errorcheck = "10"
            ' The store's brand name is used when it is set. Otherwise the client name from setup
            ' is printed.
            objStore = New Data4Sql.Store("StoreCode = " & Print_StoreCode, Con)
            If objStore.StoreBrandName <> "" And objStore.StoreBrandName Is Nothing = False Then
                ClientName = objStore.StoreBrandName
            Else
                ClientName = Data4Sql.Setup.GetClientName(Con)
            End If
            Errorcheck = "11"
            ' Address lines are added only when non-empty, each followed by a comma and a line
            ' break, so blank lines are skipped without leaving empty rows.
            If objStore.Address1 <> "" Then sbStoreAddress.Append(objStore.Address1 & ", " & vbNewLine)

            If objStore.Address2 <> "" Then sbStoreAddress.Append(objStore.Address2 & ", " & vbNewLine)
            If objStore.Address3 <> "" Then sbStoreAddress.Append(objStore.Address3)
            Errorcheck = "12"
            ' City is tested as a number, so the city and pincode part is added only for a
            ' non-zero city code. It prints as "City-Pincode", or just "City" when no pincode is
            ' set.
            If objStore.City Then
                objCity = New City("CityCode=" & objStore.City, Con)
                ctyname = objCity.CityName
                If objStore.Pincode <> "" Then
                    sbStoreAddress.Append(", " & vbNewLine & ctyname & "-" & objStore.Pincode)
                Else
                    sbStoreAddress.Append(", " & vbNewLine & ctyname)
                End If
            End If
            Errorcheck = "13"
            ' TIN and CST numbers each go on their own line after the address, and only when
            ' present.
            If objStore.TINNumber <> "" Then sbStoreAddress.Append(vbNewLine & "TIN : " & objStore.TINNumber)
            If objStore.CSTNumber <> "" Then sbStoreAddress.Append(vbNewLine & "CST : " & objStore.CSTNumber)
            Errorcheck = "14"

            objPrint.lblCorpAddress.Text = sbStoreAddress.ToString
            objPrint.lblStoreBrandName.Text = ClientName
            Errorcheck = "15"
            objSupplier = Nothing
            ' Or does not short-circuit, so the SupplierCode attribute is read twice and must
            ' exist on the PO element. The test passes for any non-empty code, numeric or not.
            ' Quotes are doubled in the filter text, so a code such as O'Neil becomes 'O''Neil'.
            If Val(xn.Attributes("SupplierCode").Value) <> 0.0 Or xn.Attributes("SupplierCode").Value <> "" Then
                objSupplier = New Data4Sql.Supplier("SupplierCode='" & xn.Attributes("SupplierCode").Value.Replace("'", "''") & "'", Con)
                ' The currency label is filled only when the supplier has a currency code.
                ' Otherwise the label keeps its design-time text.
                If objSupplier.CurrencyCode <> 0 Then
                    Cur = New Currency("CurrencyCode=" & objSupplier.CurrencyCode, Con)
                    objPrint.lblCurrency.Text = Cur.ShortDescription
                End If
                Errorcheck = "16"
                ' The supplier block follows the same pattern as the store block: name, address
                ' parts, city with optional pincode, then TIN and CST. Each part is added only
                ' when it is non-empty.
                If objSupplier.SupplierName <> "" Then sbSupplierAddress.Append(objSupplier.SupplierName & "," & vbNewLine)
                Errorcheck = "17"
                If objSupplier.SPAddress1 <> "" Then sbSupplierAddress.Append(objSupplier.SPAddress1)
                Errorcheck = "18"
                If objSupplier.SPAddress2 <> "" Then sbSupplierAddress.Append(", " & vbNewLine & objSupplier.SPAddress2)
                If objSupplier.SPAddress3 <> "" Then sbSupplierAddress.Append(", " & vbNewLine & objSupplier.SPAddress3)
                Errorcheck = "19"
                If objSupplier.SPCity Then
                    objCity = New City("CityCode=" & objSupplier.SPCity, Con)
                    ctyname = objCity.CityName
                    If objSupplier.SPPinCode <> "" Then
                        sbSupplierAddress.Append(", " & vbNewLine & ctyname & "-" & objSupplier.SPPinCode)
                    Else
                        sbSupplierAddress.Append(", " & vbNewLine & ctyname)
                    End If
                End If
                Errorcheck = "20"
                If objSupplier.TDTINNumber <> "" Then sbSupplierAddress.Append(vbNewLine & "TIN : " & objSupplier.TDTINNumber)
                Errorcheck = "21"
                If objSupplier.TDCSTNumber <> "" Then sbSupplierAddress.Append(vbNewLine & "CST : " & objSupplier.TDCSTNumber)
            End If
            Errorcheck = "22"
            ' When no supplier is found, this label is set to an empty string.
            objPrint.lblSupAddress.Text = sbSupplierAddress.ToString
            ' Series and number are joined without a separator. Example: series "PO" and number
            ' 123 print as "PO123".
            objPrint.lblOrderNo.Text = Print_TransactionSeries & Print_TransactionNumber
            Errorcheck = "23"
            ' Dates are copied as the text held in the header XML, with no reformatting.
            objPrint.lblOrdDate.Text = xn.Attributes("PODate").Value
            Errorcheck = "24"
            objPrint.lblDelDate.Text = xn.Attributes("PODeliveryDate").Value
            objPrint.lblPOExpDate.Text = xn.Attributes("POValidityDate").Value
            Errorcheck = "25"
            ' Builds the distinct (PurchaseTaxCode, TaxDescription) pairs, one for each row of the
            ' tax breakup.
            Dim tbl As DataTable = ds.Tables(0).DefaultView.ToTable(True, New String() {"PurchaseTaxCode", "TaxDescription"})

            Taxtable = New DataTable("TAX")
            ' The breakup table stores the tax description in its PurchaseTaxCode column; the code
            ' itself is used only for matching.
            Taxtable.Columns.Add(New DataColumn("PurchaseTaxCode", System.Type.GetType("System.String")))
            Taxtable.Columns.Add(New DataColumn("BasicAmount", System.Type.GetType("System.Decimal")))
            Taxtable.Columns.Add(New DataColumn("TaxValue", System.Type.GetType("System.Decimal")))
            Taxtable.Columns.Add(New DataColumn("DiscountValue", System.Type.GetType("System.Decimal")))
            Taxtable.Columns.Add(New DataColumn("TotalValue", System.Type.GetType("System.Decimal")))
            Errorcheck = "26"
            For i As Integer = 0 To tbl.Rows.Count - 1
                Dim basicAmount As Decimal = 0
                Dim TaxAmount As Decimal = 0
                Dim DiscountValue As Decimal = 0
                Dim TotalValue As Decimal = 0

                Errorcheck = "27"
                ' For each distinct pair, adds up every product line with the same code. Matching
                ' is on the code alone, and Val turns each stored value into a number before it is
                ' added.
                For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    If tbl.Rows(i)("PurchaseTaxCode") = ds.Tables(0).Rows(j)("PurchaseTaxCode") Then
                        basicAmount = basicAmount + Val(ds.Tables(0).Rows(j)("BasicAmt"))
                        TaxAmount = TaxAmount + Val(ds.Tables(0).Rows(j)("Vat"))
                        DiscountValue = DiscountValue + Val(ds.Tables(0).Rows(j)("DiscountAmt"))
                        TotalValue = TotalValue + Val(ds.Tables(0).Rows(j)("GrandTotal"))
                    End If
                Next
                Dim TaxRow1 As DataRow = Taxtable.NewRow()
                TaxRow1("PurchaseTaxCode") = tbl.Rows(i)("TaxDescription")
                TaxRow1("BasicAmount") = basicAmount
                TaxRow1("TaxValue") = TaxAmount
                TaxRow1("DiscountValue") = DiscountValue
                TaxRow1("TotalValue") = TotalValue
                Taxtable.Rows.Add(TaxRow1)
                Errorcheck = "28"
            Next

            Taxtable.AcceptChanges()
            Errorcheck = "29"
            Dim Fontstl As New Font("Tahoma", 8.25, FontStyle.Bold)
            Errorcheck = "30"
            ' The first tax group fills the cells already placed on the report design. Each
            ' further group is drawn as a new five-cell row appended to TaxBrkUp.
            If Taxtable.Rows.Count > 0 Then
                For j As Integer = 0 To Taxtable.Rows.Count - 1
                    TaxRow = Taxtable.Rows(j)
                    Select Case j + 1
                        Case 1
                            Errorcheck = "31"
                            objPrint.RowTax.Text = TaxRow("PurchaseTaxCode")
                            objPrint.RowBasicAmount.Text = Format(Val(TaxRow("BasicAmount")), PrecisionAmt)
                            objPrint.RowTaxValue.Text = Format(Val(TaxRow("TaxValue")), PrecisionAmt)
                            objPrint.RowDiscVal.Text = Format(Val(TaxRow("DiscountValue")), PrecisionAmt)
                            objPrint.RowTotalValue.Text = Format(Val(TaxRow("TotalValue")), PrecisionAmt)
                        Case Else
                            Errorcheck = "32"
                            Dim XRTrow As XRTableRow
                            XRTrow = New XRTableRow
                            ' Row and cells use a bold 8.25 Tahoma font with fixed widths of 100
                            ' and a height of 17 to line up with the designed first row.
                            XRTrow.Font = Fontstl
                            XRTrow.Width = 100
                            XRTrow.Height = 17
                            Errorcheck = "33"
                            XRTref = New XRTableCell
                            XRTref.Width = 100
                            XRTref.Font = Fontstl
                            XRTref.Text = TaxRow("PurchaseTaxCode")
                            XRTref.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
                            XRTref.BorderColor = System.Drawing.Color.Black

                            ' Only the first cell has a left border. The others draw bottom and
                            ' right borders, so the cells together form a closed grid under the
                            ' row above.
                            XRTref.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
                            XRTrow.Cells.Add(XRTref)
                            Errorcheck = "34"
                            XRTref = New XRTableCell
                            XRTref.Width = 100
                            XRTref.Font = Fontstl
                            XRTref.Text = Format(Val(TaxRow("BasicAmount")), PrecisionAmt)
                            XRTref.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                            XRTref.BorderColor = System.Drawing.Color.Black
                            XRTref.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
                            XRTrow.Cells.Add(XRTref)
                            Errorcheck = "35"
                            XRTref = New XRTableCell
                            XRTref.Width = 100
                            XRTref.Font = Fontstl
                            XRTref.Text = Format(Val(TaxRow("TaxValue")), PrecisionAmt)
                            XRTref.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                            XRTref.BorderColor = System.Drawing.Color.Black
                            XRTref.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
                            XRTrow.Cells.Add(XRTref)
                            Errorcheck = "36"
                            XRTref = New XRTableCell
                            XRTref.Width = 100
                            XRTref.Font = Fontstl
                            XRTref.Text = Format(Val(TaxRow("DiscountValue")), PrecisionAmt)
                            XRTref.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                            XRTref.BorderColor = System.Drawing.Color.Black
                            XRTref.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
                            XRTrow.Cells.Add(XRTref)
                            Errorcheck = "37"
                            XRTref = New XRTableCell
                            XRTref.Width = 100
                            XRTref.Font = Fontstl
                            XRTref.Text = Format(Val(TaxRow("TotalValue")), PrecisionAmt)
                            XRTref.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                            XRTref.BorderColor = System.Drawing.Color.Black
                            XRTref.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
                            XRTrow.Cells.Add(XRTref)
                            Errorcheck = "38"
                            objPrint.TaxBrkUp.Rows.Add(XRTrow)
                    End Select
                Next
            End If
            ' The marker is set to "13" here as well as before the TIN/CST step, so a failure
            ' message ending in 13 can come from either point.
            Errorcheck = "13"
            ' DataMember and each binding path name the table Products, so the line cells repeat
            ' once per product row and show the columns computed above.
            objPrint.DataSource = ds
            Errorcheck = "39"
            objPrint.DataMember = "Products"

            objPrint.cellEANCode.DataBindings.Add("Text", ds, "Products.BarCode")
            objPrint.cellStyleGroupCode.DataBindings.Add("Text", ds, "Products.AlternateProductCodes")
            objPrint.cellStyleDesc.DataBindings.Add("Text", ds, "Products.ProductName")
            objPrint.cellBaseCost.DataBindings.Add("Text", ds, "Products.PurchasePrice")
            objPrint.cellExcise.DataBindings.Add("Text", ds, "Products.Excise")
            objPrint.cellUnitCost.DataBindings.Add("Text", ds, "Products.UnitCost")
            objPrint.cellQty.DataBindings.Add("Text", ds, "Products.StockOrdered")
            objPrint.cellMRP.DataBindings.Add("Text", ds, "Products.MRP")
            objPrint.cellBasicAmt.DataBindings.Add("Text", ds, "Products.BasicAmt")
            objPrint.cellTotalMRP.DataBindings.Add("Text", ds, "Products.TotalMRP")
            objPrint.cellCSTVAT.DataBindings.Add("Text", ds, "Products.TaxDescription")
            objPrint.cellTaxValue.DataBindings.Add("Text", ds, "Products.Vat")
            objPrint.cellDiscPer.DataBindings.Add("Text", ds, "Products.DiscountPer")
            objPrint.cellDiscVal.DataBindings.Add("Text", ds, "Products.DiscountAmt")
            objPrint.cellGrandTotal.DataBindings.Add("Text", ds, "Products.GrandTotal")
            Errorcheck = "40"

            ' Footer totals are formatted here from the sums. Quantity uses the quantity
            ' precision, and all the other totals use the amount precision.
            objPrint.cellTotalQty.Text = Format(TotalQuantity, PrecisionQty)
            objPrint.celltotMRPTotal.Text = Format(TotalMRP, PrecisionAmt)
            Errorcheck = "41"
            objPrint.cellTotTaxVal.Text = Format(TotalTaxAmount, PrecisionAmt)
            objPrint.TotalBasicAmt.Text = Format(TotalBasicAmt, PrecisionAmt)
            objPrint.cellGrTotal.Text = Format(TotalgrandTotal, PrecisionAmt)
            Errorcheck = "42"
            ' The logo folder is the client name with ampersands and spaces removed. Example: "A &
            ' B Co" becomes "ABCo", giving /shopaid/logo/ABCo/audazlogo.jpg.
            objPrint.GarlalorLogo.ImageUrl = "/shopaid/logo/" & Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/audazlogo.jpg"
            objPrint.Demozalogo.ImageUrl = "/shopaid/logo/" & Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/demozalogo.jpg"
            Errorcheck = "43"
            ' Terms are loaded only when the RTF exists for this client. MapPath needs
            ' HttpContext.Current, so this step runs only inside a web request.
            If File.Exists(HttpContext.Current.Request.MapPath("/shopaid/popages/poprint/" & Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/Terms.rtf")) Then
                objPrint.lblTerms.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/popages/poprint/" & Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/Terms.rtf"))
            End If

            Return objPrint
        Catch ex As Exception
            ' Only the message and the progress marker are kept. The original exception's type and
            ' stack trace are not passed on in the new exception.
            Throw New ApplicationException(ex.Message & " Errorcheck - " & Errorcheck)
        Finally
            ' Runs on both success and failure, closing the connection opened at the start of
            ' CreatePrint.
            If Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
    End Function

    Private ParentFolderName As String

    Private ParamTable As Hashtable
    Private ParamTable1 As Hashtable
End Class
