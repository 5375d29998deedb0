''' <summary>
''' The transfer-in print, posted to ShowTIPrintNew.aspx on the running site and read back by the
''' report's control names.
''' </summary>
Public Class PrintTests
    Private Const Br As String = vbLf

    <Fact>
    Public Sub PrintsAPostedTransferIn()
        Dim t As New TransferIn(2001, 2002)
        t.Bill("ttl_mrp_value") = 998D
        t.Bill("grand_total") = 998D
        t.Line("SH1", "FS", "40", 2, 499D)

        Dim report As Report = t.Print()

        Assert.Equal("Receiving Store", report.Text("storebrandname"))
        Assert.Equal("1 Main Road" & Br, report.Text("lblCurrentCustDetails1"))
        Assert.Equal("M/s. Sending Store" & Br & "9 Mill Road" & Br, report.Text("lblCustomerAddress"))
        Assert.Equal("GRN/2001", report.Text("CellInvoiceNumber"))
        Assert.Equal("15/01/2016", report.Text("CellInvoiceDate"))
        Assert.Equal({"1", "SH1", "FS", "2/0", "2"}, {report.Texts("cellSlNo")(0), report.Texts("cellProductName")(0), _
            report.Texts("cellStyle")(0), report.Texts("cellAttr2")(0), report.Texts("cellQuantity")(0)})
        Assert.Equal({"499/0", "998.00"}, {report.Texts("cellAttr2")(1), report.Texts("cellAmount")(1)})
        Assert.Equal("2", report.Text("cellTotalQty"))
        Assert.Equal("998.00", report.Text("cellTotalAmount"))
        Assert.Equal("Rupees Nine Hundred Ninety Eight Only", report.Text("lblAmtInWords"))
    End Sub

    <Theory>
    <InlineData(2011, "Main Road", "", "", "", "", "", "", "", "", "")>
    <InlineData(2013, "Store", "Chennai", "600040", "L1", "M1", "F1", "E1", "T1", "C1",
        "1 Main Road\nChennai - 600040\nPh.no : L1 Mobile : M1Fax : F1\nEmail : E1\nTIN No-T1,CST-C1")>
    <InlineData(2015, "Store", "", "600040", "L1", "M1", "", "E1", "T1", "", "1 Main Road\nPh.no : L1 Mobile : M1\nEmail : E1\nTIN No-T1")>
    <InlineData(2017, "Store", "", "", "L1", "", "", "E1", "", "", "1 Main Road\nPh.no : L1Email : E1")>
    Public Sub PrintsTheReceivingStoresBlock(ByVal code As Integer, ByVal brand As String, ByVal address3 As String, ByVal pincode As String,
                                             ByVal landLine As String, ByVal mobile As String, ByVal fax As String, ByVal email As String,
                                             ByVal tin As String, ByVal cst As String, ByVal expected As String)
        Dim t As New TransferIn(code, code + 1)
        t.Store = New Dictionary(Of String, Object) From {{"store_brand_name", brand}, {"address1", If(brand = "Main Road", "Main Road", "1 Main Road")},
            {"address3", address3}, {"pincode", pincode}, {"land_line", landLine}, {"mobile", mobile}, {"fax", fax}, {"email", email},
            {"tin_number", tin}, {"cst_number", cst}}
        t.Line("SH1", "FS", "40", 1, 100D)

        Dim report As Report = t.Print()

        Assert.Equal(brand, report.Text("storebrandname"))
        Assert.Equal(expected.Replace("\n", Br), report.Text("lblCurrentCustDetails1"))
    End Sub

    <Theory>
    <InlineData(2021, "Sending Store", "600032", "M/s. Sending Store\n9 Mill Road\nArea\nChennai - 600032\nPhone : L\nMobile : M\nTin : T\nCST : C\n")>
    <InlineData(2023, "9 Mill Road", "", "M/s. 9 Mill Road\nArea\nPhone : L\nMobile : M\nTin : T\nCST : C\n")>
    Public Sub PrintsTheSendingStoresBlock(ByVal code As Integer, ByVal brand As String, ByVal pincode As String, ByVal expected As String)
        Dim t As New TransferIn(code, code + 1)
        t.FromStore = New Dictionary(Of String, Object) From {{"store_brand_name", brand}, {"address1", "9 Mill Road"}, {"address3", "Area"},
            {"city_name", "Chennai"}, {"pincode", pincode}, {"land_line", "L"}, {"mobile", "M"}, {"tin_number", "T"}, {"cst_number", "C"}}
        t.Line("SH1", "FS", "40", 1, 100D)

        Assert.Equal(expected.Replace("\n", Br), t.Print().Text("lblCustomerAddress"))
    End Sub

    <Theory>
    <InlineData(2031, True, True, "Inter Division Transaction Return")>
    <InlineData(2033, False, True, "Inter Division Transaction")>
    <InlineData(2035, True, False, "Inter Division Transaction")>
    Public Sub CaptionsAReturnOnlyFromAWarehouse(ByVal code As Integer, ByVal warehouseSender As Boolean, ByVal warehouseBill As Boolean, ByVal expected As String)
        Dim t As New TransferIn(code, code + 1)
        t.FromStore("is_warehouse") = warehouseSender
        t.Bill("is_warehouse") = warehouseBill
        t.Line("SH1", "FS", "40", 1, 100D)

        Assert.Equal(expected, t.Print().Text("cellInvoiceCaption"))
    End Sub

    <Fact>
    Public Sub GroupsLinesIntoSizeSlots()
        Dim t As New TransferIn(2041, 2042)
        t.Line("A", "FS", "40", 3, 499D).Line("A", "FS", "30", 2, 599D).Line("A", "FS", "40", 4, 549D)
        t.Line("B", "FS", "42", 3, 700D).Line("B", "FS", "32", 2, 800D).Line("B", "FS", "32", 4, 800D)
        t.Line("C", "PL", "M", 2, 500D).Line("C", "PL", "M", 3, 500D).Line("C", "PL", "38", 1, 999D).Line("C", "PL", "100", 2, 1099D)

        Dim report As Report = t.Print()

        Assert.Equal({"1", "", "2", "", "3", "", "", "", "", "", ""}, report.Texts("cellSlNo"))
        Assert.Equal({"A", "", "B", "", "C", ""}, report.Texts("cellProductName").Take(6))
        Assert.Equal({"7/2", "549/599", "", "", "5", "500"}, report.Texts("cellAttr2").Take(6))
        Assert.Equal({"", "", "3/6", "700/800"}, report.Texts("cellAttr3").Take(4))
        Assert.Equal({"", "", "", "", "3", "1099"}, report.Texts("cellAttr6").Take(6))
        Assert.Equal({"9", "", "9", "", "8", ""}, report.Texts("cellQuantity").Take(6))
        Assert.Equal({"", "4891.00", "", "6900.00", "", "5697.00"}, report.Texts("cellAmount").Take(6))
    End Sub

    <Theory>
    <InlineData(2051, 10000, 1500, 600, 420, 476, 9996.4, "8500.00", "1020.00", "9520.00", "9996.00", "-0.40", "9996.00", "Rupees Nine Thousand Nine Hundred Ninety Six Only")>
    <InlineData(2053, 124999.6, Nothing, 0, 0, Nothing, 124999.6, "124999.60", "0.00", "124999.60", "124999.60", "0.40", "125000.00", "Rupees One Lakh Twenty Five Thousand Only")>
    <InlineData(2055, Nothing, 250, 0, 0, Nothing, 250.2, "250.00", "0.00", "250.00", "250.00", "-0.20", "250.00", "Rupees Two Hundred Fifty Only")>
    Public Sub TotalsTheBill(ByVal code As Integer, ByVal mrpValue As Object, ByVal discount As Object, ByVal cenvat1 As Double, ByVal cenvat2 As Double,
                             ByVal tax As Object, ByVal grandTotal As Double, ByVal subTotal1 As String, ByVal excise As String, ByVal subTotal2 As String,
                             ByVal subTotal3 As String, ByVal roundOff As String, ByVal totalAmount As String, ByVal words As String)
        Dim t As New TransferIn(code, code + 1)
        t.Bill("ttl_mrp_value") = mrpValue
        t.Bill("discount_amount") = discount
        t.Bill("ttl_tngst_amount") = tax
        t.Bill("grand_total") = grandTotal
        t.Bill("abate") = 40D
        t.Line("SH1", "FS", "40", 1, 100D, 3000D, CDec(cenvat1)).Line("SH2", "FS", "40", 1, 100D, 2000D, CDec(cenvat2))

        Dim report As Report = t.Print()

        Assert.Equal(subTotal1, report.Text("CellSubTotal1"))
        Assert.Equal("Value (40% On MRP) - RS. 5000.00", report.Text("CellAccessableValue"))
        Assert.Equal({excise, subTotal2, subTotal3}, {report.Text("CellEDutyAmt"), report.Text("CellSubTotal2"), report.Text("CellSubTotal3")})
        Assert.Equal(roundOff, report.Text("CellRoundOff"))
        Assert.Equal(totalAmount, report.Text("cellTotalAmount"))
        Assert.Equal(words, report.Text("lblAmtInWords"))
    End Sub

    <Theory>
    <InlineData(2101, Nothing, 600, "Value (% On MRP) - RS. 5000.00", "1200.00", "9700.00", "10176.00")>
    <InlineData(2103, 40, Nothing, "Value (40% On MRP) - RS. 5000.00", "", "8500.00", "8976.00")>
    Public Sub TotalsABillWithoutAbateOrCenVAT(ByVal code As Integer, ByVal abate As Object, ByVal cenvat As Object, ByVal accessableValue As String,
                                               ByVal excise As String, ByVal subTotal2 As String, ByVal subTotal3 As String)
        Dim t As New TransferIn(code, code + 1)
        t.Bill("ttl_mrp_value") = 10000D
        t.Bill("discount_amount") = 1500D
        t.Bill("ttl_tngst_amount") = 476D
        t.Bill("abate") = abate
        t.Line("SH1", "FS", "40", 1, 100D, 3000D).Line("SH2", "FS", "40", 1, 100D, 2000D)
        For Each productLine In t.Lines
            productLine("cenvat") = cenvat
        Next

        Dim report As Report = t.Print()

        Assert.Equal(accessableValue, report.Text("CellAccessableValue"))
        Assert.Equal({excise, subTotal2, subTotal3}, {report.Text("CellEDutyAmt"), report.Text("CellSubTotal2"), report.Text("CellSubTotal3")})
    End Sub

    <Fact>
    Public Sub PrintsATextBlockFilePresentAndLeavesAMissingOneBlank()
        Dim folder As String = IO.Path.Combine(TransferIn.SiteDir, "shopaid", "ZalterixPrintRTF")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "TIPrint1.txt"), "Goods once received" & vbLf & "are not taken back")
        Try
            Dim t As New TransferIn(2061, 2062)
            t.Line("SH1", "FS", "40", 1, 100D)

            Dim report As Report = t.Print()

            Assert.Equal("Goods once received" & Br & "are not taken back", report.Text("CellTIPrint1"))
            Assert.Equal("", report.Text("CellTIPrint2"))
        Finally
            IO.Directory.Delete(IO.Path.Combine(TransferIn.SiteDir, "shopaid"), True)
        End Try
    End Sub

    <Fact>
    Public Sub ClosesItsConnectionAfterEachPrint()
        Dim t As New TransferIn(2091, 2092)
        t.Line("SH1", "FS", "40", 1, 100D)
        t.Print()

        For i As Integer = 1 To 100
            t.Post()
        Next

        Assert.Equal("GRN/2091", t.Post().Text("CellInvoiceNumber"))
    End Sub

    <Fact>
    Public Sub FailsForAnUnknownPrintFormat()
        Dim t As New TransferIn(2071, 2072)
        t.PrintFormat = "NoSuchFormat"
        t.Line("SH1", "FS", "40", 1, 100D)

        Dim report As Report = t.Print()

        Assert.Equal(500, report.Status)
        Assert.Contains("Show To PageUnknown print format: NoSuchFormat", report.Body)
    End Sub

    <Fact>
    Public Sub FailsForAStoreThatTheDatabaseLacks()
        Dim t As New TransferIn(2081, 2082)
        t.FromStore = Nothing
        t.Line("SH1", "FS", "40", 1, 100D)

        Dim report As Report = t.Print()

        Assert.Equal(500, report.Status)
        Assert.Contains("No store found for store code 2082-ssp_GetStoreDetails4PrintOut", report.Body)
    End Sub
End Class
