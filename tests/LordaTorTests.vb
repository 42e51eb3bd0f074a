<Collection("Shop database")>
Public Class LordaTorTests

    <Fact>
    Public Sub PrintsThePOWithItsLinesTotalsAndTaxBreakUp()
        Enter()
        Dim Report = Print()
        Assert.Equal("TP56", Report.lblOrderNo.Text)
        Assert.Equal("2017-02-15", Report.lblOrdDate.Text)
        Assert.Equal("2017-02-28", Report.lblDelDate.Text)
        Assert.Equal("2017-03-15", Report.lblPOExpDate.Text)
        Assert.Equal("Garlalor Fashion", Report.lblStoreBrandName.Text)
        Assert.Contains("Linking Road, " & vbNewLine & "Mumbai-400050" & vbNewLine & "TIN : TIN27001", Report.lblCorpAddress.Text)
        Assert.Equal("Demoza Textiles," & vbNewLine & "4 Ring Road, " & vbNewLine & "Surat-395002" & vbNewLine & "TIN : TIN24009", Report.lblSupAddress.Text)
        Assert.Equal("INR", Report.lblCurrency.Text)

        Dim Blazer = Lines(Report)(2)
        Assert.Equal(3, Lines(Report).Count)
        Assert.Equal({"Wool Blazer", "30", "1280.00", "2560.00", "5000.00", "320.00", "2880.00"},
                     {Blazer("ProductName"), Blazer("Excise").ToString, Blazer("UnitCost").ToString, Blazer("BasicAmt").ToString, Blazer("TotalMRP").ToString, Blazer("Vat"), Blazer("GrandTotal").ToString})

        Assert.Equal("16", Report.cellTotalQty.Text)
        Assert.Equal("16988.00", Report.celltotMRPTotal.Text)
        Assert.Equal("8560.00", Report.TotalBasicAmt.Text)
        Assert.Equal("637.50", Report.cellTotTaxVal.Text)
        Assert.Equal("9097.50", Report.cellGrTotal.Text)

        Assert.Equal({"CST 2%", "4000.00", "80.00", "0.00", "4080.00"},
                     {Report.RowTax.Text, Report.RowBasicAmount.Text, Report.RowTaxValue.Text, Report.RowDiscVal.Text, Report.RowTotalValue.Text})
        Assert.Equal(3, Report.TaxBrkUp.Rows.Count)
        Assert.Equal({"VAT 12.5%", "4560.00", "557.50", "100.00", "5017.50"}, Report.TaxBrkUp.Rows(2).Cells.Select(Function(Cell) Cell.Text))
    End Sub

    <Fact>
    Public Sub OneTaxCodeAddsNoRowToTheTaxBreakUp()
        Enter("UPDATE PODetail SET PurchaseTaxCode = 1")
        Dim Report = Print()
        Assert.Equal(2, Report.TaxBrkUp.Rows.Count)
        Assert.Equal("8560.00", Report.RowBasicAmount.Text)
    End Sub

    <Fact>
    Public Sub ExciseIsAddedFromAnMRPOf1000()
        Enter("UPDATE Product SET MRP = 999.99 WHERE BarCode = '8901000000028'", "UPDATE Product SET MRP = 1000 WHERE BarCode = '8901000000035'")
        Dim Report = Print()
        Assert.Equal({"0", "500.00", "2000.00"}, {Lines(Report)(1)("Excise").ToString, Lines(Report)(1)("UnitCost").ToString, Lines(Report)(1)("BasicAmt").ToString})
        Assert.Equal({"12", "1262.00", "2524.00"}, {Lines(Report)(2)("Excise").ToString, Lines(Report)(2)("UnitCost").ToString, Lines(Report)(2)("BasicAmt").ToString})
    End Sub

    <Fact>
    Public Sub VatComesFromTheCentralSalesTaxElseTheLocalElseThePO()
        Enter("UPDATE Tax SET CentralSalesTax = 4 WHERE TaxCode = 2", "UPDATE Tax SET CentralSalesTax = 0 WHERE TaxCode = 1", "UPDATE PODetail SET Vat = 55 WHERE SerialNo = 1")
        Dim Report = Print()
        Assert.Equal("55.00", Lines(Report)(0)("Vat"))
        Assert.Equal("76.00", Lines(Report)(1)("Vat"))
    End Sub

    <Fact>
    Public Sub ASupplierWithNoCodeIsLeftOut()
        Enter("UPDATE POHeader SET SupplierCode = ''")
        Dim Report = Print()
        Assert.Equal("", Report.lblSupAddress.Text)
        Assert.Null(Report.lblCurrency.Text)
    End Sub

    <Fact>
    Public Sub AStoreWithNoBrandNameIsHeadedByTheClientName()
        Enter("UPDATE Store SET StoreBrandName = ''")
        Assert.Equal("Garlalor & Sons", Print().lblStoreBrandName.Text)
    End Sub

    <Fact>
    Public Sub APOThatIsNotThereNamesTheHeaderProcedure()
        Enter()
        Dim Failure = Assert.Throws(Of ApplicationException)(Sub() Print(57))
        Assert.Contains("ssp_POCopyHeaderXML", Failure.Message)
    End Sub

End Class
