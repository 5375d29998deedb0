' Builds a printable transfer-in report. It reads the bill's header, totals and line items, plus
' the details of two stores, from the database as XML text, then fills labels and a bound line
' table on a report object that it returns. The properties only store what a caller sets.
' CreatePrint reads the two store codes and the transaction date, number and series from their
' backing fields, so those must be set before it is called. It parses each XML reply, writes the
' address blocks and header fields, works the money totals down to a rounded grand total, and
' merges product lines into pairs of quantity and MRP rows grouped by size column. The connection
' is closed in the Finally block whether the build succeeds or throws.
Imports System.Xml
Imports System.IO
Imports System.Web
Imports System.Text
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help.Helper
Imports Fennoren.Web.Util4TIPrint.TIPrintHelper
Imports System.Data.Common
''' <summary>
''' Report builder behind ITIPrint. Its state is the caller-set print parameters, plus the
''' connection that one CreatePrint call opens and closes.
''' </summary>
Public Class ObvaRix : Implements ITIPrint
    ''' <summary>
    ''' Backing fields for the ITIPrint properties below. CreatePrint reads only the two store codes
    ''' and the transaction date, number and series. The file path, image path, mode, terminal
    ''' number and type are kept for callers.
    ''' </summary>
    Dim Print_FilePath As String
    Dim Print_ImagePath As String
    Dim Print_Mode As String
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FromStoreCode As Integer
    ''' <summary>
    ''' Connection used by one CreatePrint call. It is opened at the start if it is not already open
    ''' and closed in the Finally block, on success or failure. Every helper call inside CreatePrint
    ''' that takes a connection receives this one.
    ''' </summary>
    Dim Con As DbConnection

    ''' <summary>
    ''' Returns Object as the interface requires; the value is the filled report with its line table
    ''' bound. Any failure propagates to the caller after the connection is closed. This includes a
    ''' reply without the expected XML root, a missing Store attribute, or a non-numeric amount.
    ''' </summary>
    Function CreatePrint() As Object Implements ITIPrint.CreatePrint
        Dim Stage As String = "1"
        Dim xr As IO.StreamReader
        Dim headerDs As DataSet
        Dim totalStr As String
        Dim totalDoc As XmlDocument
        Dim productDs As DataSet
        Dim headerStr As String
        Dim headerDoc As XmlDocument
        Dim ht As Hashtable
        Dim PriceFormatFnc As String
        Dim PricePrecision As String
        Dim rTIPrint As RTIPrint4Mirevio

        Dim city As String
        Dim strBuider As New StringBuilder

        Dim custDetails As New StringBuilder
        Dim storeData As String
        Dim xmlstoreDoc As XmlDocument
        Dim StoreNode As XmlNode
        ' The running totals start at zero, so a total whose source attribute is missing or empty
        ' adds nothing to the later sums. Undeclared-start Doubles such as vatTotal and
        ' AccessableValue also begin at 0.
        Dim ProductTotalValue As Double = 0
        Dim vatTotal As Double
        Dim NetAmount As Double = 0

        Dim TNVatAmount As Double = 0
        Dim rwData As Object
        Dim rwData1 As Object
        Dim rwData2 As Object
        Dim dtTIDetail As DataTable
        Dim AccessableValue As Double
        Dim HeaderRow1 As DataRow()
        Dim searchIndex As Integer
        Dim headerCell As String
        ' A size cell may hold a "left/right" pair of counts or prices. These arrays hold the two
        ' halves after splitting on the slash, and the RightSlot strings hold the part after it.
        Dim headerSlots() As String
        Dim mrpCell As String
        Dim mrpSlots() As String
        Dim headerRightSlot As String
        Dim mrpRightSlot As String
        Dim rowIndex As Integer
        Try


            ' Open is called only when the connection is not already open, because Open on an open
            ' connection throws InvalidOperationException.
            Con = GetConnection()

            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            ' Price precision is a per-store option turned into a format string. Every money value
            ' below passes through Format with it, so all printed amounts share one number of
            ' decimals. CInt requires the option text to be numeric.
            PricePrecision = GetOptionValue4ParamKey("PricePrecision", Me.StoreCode, Con, Nothing)
            PriceFormatFnc = GetPrecision4FormatFnc(CInt(PricePrecision))
            rTIPrint = New RTIPrint4Mirevio

            ' The header and totals lookups take the same five keys and differ only in the Mode
            ' entry and the third argument. Each lookup gets a fresh Hashtable because Add throws
            ' on a duplicate key.
            ht = New Hashtable
            ht.Add("BillDate", Print_TransactionDate)
            ht.Add("BNumber", Print_TransactionNumber)
            ht.Add("BSeries", Print_TransactionSeries)
            ht.Add("SCode", Me.Print_StoreCode)
            ht.Add("FromStore", Print_FromStoreCode)
            ht.Add("Mode", "Header")

            ' Expected to be XML whose BillInfo root holds a BillHeader element, with repeating
            ' rows that headerDs reads as its first table.
            headerStr = GetTInDetails4PrintNew(Con, ht, "Header")

            Stage = "2"
            ht = New Hashtable
            ht.Add("BillDate", Print_TransactionDate)
            ht.Add("BNumber", Print_TransactionNumber)
            ht.Add("BSeries", Print_TransactionSeries)
            ht.Add("SCode", Me.Print_StoreCode)
            ht.Add("FromStore", Print_FromStoreCode)
            ht.Add("Mode", "BillHeaderTotal")
            totalStr = GetTInDetails4PrintNew(Con, ht, "BillHeaderTotal")

            Stage = "2.1"
            ' The copy-detail lookup takes its own key names (gDate, gNumber, gSeries, SCode,
            ' FSCode) for the same transaction values. Its reply becomes the product lines.
            ht = New Hashtable
            ht.Add("gDate", Print_TransactionDate)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("SCode", Print_StoreCode)
            ht.Add("FSCode", Print_FromStoreCode)

            Dim tiCopyDetails As String = GetTransferInCopyDetail4PrintNew(Con, ht, 0)


            Stage = "3"


            ' ReadXml turns each reply into tables, and only the first table of each set is used,
            ' renamed. Each reply must yield at least one table, or Tables(0) throws.
            Dim headerReader As New StringReader(headerStr)
            headerDs = New DataSet
            headerDs.ReadXml(headerReader)
            headerDs.Tables(0).TableName = "Header"
            Dim copyDetailsReader As New StringReader(tiCopyDetails)

            ' The products table supplies SizeDesc, Quantity, MRP, AlternateProductCodes,
            ' GarmentTypeDesc, ChapterNumber and ProductDescription for every line. Each of these
            ' columns must exist.
            productDs = New DataSet
            productDs.ReadXml(copyDetailsReader)
            productDs.Tables(0).TableName = "Products"
            Stage = "4"

            ' The header text is loaded as a document only when it contains a <BillInfo> tag. The
            ' BillHeader lookup right after needs that document.
            If headerStr.Contains("<BillInfo>") Then
                headerDoc = New XmlDocument
                headerDoc.LoadXml(headerStr)
            End If

            ' This node supplies the Abate, AccessableValue, HCenvat and CenVAT attributes used in
            ' the excise section.
            Dim BillInfoBillHeadernode As XmlNode = headerDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")


            ' Same rule for the totals XML: the BillHeaderTotal lookup needs a <BillInfo>
            ' document. Any other text is raised as an error, as for the store below.
            If totalStr.Contains("<BillInfo>") Then
                totalDoc = New XmlDocument
                totalDoc.LoadXml(totalStr)
            Else
                Throw New ApplicationException(totalStr & "-ssp_GetTInDetails4PrintNew")
            End If
            ' This node supplies the invoice number series, transfer date, transport, discount,
            ' tax, quantity and grand total attributes.
            Dim BillInfoBillHeaderTotalnode As XmlNode = totalDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeaderTotal")

            Stage = "5"
            ' The own store, keyed by StoreCode, fills the top address block. The reply must
            ' contain <StoreDetails>; otherwise its text is raised with the procedure name
            ' appended, so the message shows what the procedure returned.
            storeData = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Me.Print_StoreCode))
            If storeData.Contains("<StoreDetails>") Then
                xmlstoreDoc = New XmlDocument
                xmlstoreDoc.LoadXml(storeData)
            Else
                Throw New ApplicationException(storeData & "-ssp_GetStoreDetails4PrintOut")
            End If
            ' Every Store attribute read by name below must be present. Attributes(name) returns
            ' Nothing for an absent attribute, and the Is Nothing tests here apply to its value,
            ' not to the attribute.
            StoreNode = xmlstoreDoc.SelectSingleNode("//StoreDetails/Store")
            city = StoreNode.Attributes("CityName").Value

            ' The brand name goes to its own label. Address1 starts the address text only when it
            ' differs from the brand name, so a store whose first address line repeats its brand
            ' prints it once. Both must be non-empty to print.
            If Not StoreNode.Attributes("StoreBrandName").Value Is Nothing Then


                If Not StoreNode.Attributes("Address1").Value Is Nothing Then
                    If StoreNode.Attributes("StoreBrandName").Value = StoreNode.Attributes("Address1").Value Then
                        If Not StoreNode.Attributes("StoreBrandName").Value = "" Then
                            rTIPrint.storebrandname.Text = StoreNode.Attributes("StoreBrandName").Value
                        End If

                    Else
                        If Not StoreNode.Attributes("StoreBrandName").Value = "" Then
                            rTIPrint.storebrandname.Text = StoreNode.Attributes("StoreBrandName").Value
                        End If
                        If Not StoreNode.Attributes("Address1").Value = "" Then
                            strBuider.Append(StoreNode.Attributes("Address1").Value)
                            strBuider.Append(vbNewLine)
                        End If
                    End If
                End If
            End If

            ' Each address line is appended with a trailing break only when it is non-empty, so
            ' blank attributes leave no empty lines.
            If Not StoreNode.Attributes("Address2").Value Is Nothing Then
                If Not StoreNode.Attributes("Address2").Value = "" Then
                    strBuider.Append(StoreNode.Attributes("Address2").Value)
                    strBuider.Append(vbNewLine)
                End If
            End If


            If Not StoreNode.Attributes("Address3").Value Is Nothing Then

                If Not StoreNode.Attributes("Address3").Value = "" Then

                    ' Address3 and Pincode share one line when the pincode is non-empty, for
                    ' example "Ring Road - 123456". Otherwise Address3 stands alone.
                    If Not StoreNode.Attributes("Pincode").Value Is Nothing And Not StoreNode.Attributes("Pincode").Value = "" Then

                        strBuider.Append(StoreNode.Attributes("Address3").Value & " - " & StoreNode.Attributes("Pincode").Value)
                        strBuider.Append(vbNewLine)
                    Else
                        strBuider.Append(StoreNode.Attributes("Address3").Value)
                        strBuider.Append(vbNewLine)
                    End If
                End If
            End If

            ' LandLine and Mobile go on the same line with no break between them, for example
            ' "Ph.no : 111 Mobile : 222".
            If Not StoreNode.Attributes("LandLine").Value Is Nothing Then
                If Not StoreNode.Attributes("LandLine").Value = "" Then
                    strBuider.Append("Ph.no : " & StoreNode.Attributes("LandLine").Value)
                End If
            End If

            If Not StoreNode.Attributes("Mobile").Value Is Nothing Then
                If Not StoreNode.Attributes("Mobile").Value = "" Then
                    strBuider.Append(" Mobile : " & StoreNode.Attributes("Mobile").Value)
                End If
            End If

            ' A non-empty Fax ends the phone line with its own break. With no fax, a break is
            ' added only when both LandLine and Mobile are set; with just one of them, the next
            ' item follows on the same line.
            If Not StoreNode.Attributes("Fax").Value Is Nothing Then
                If Not StoreNode.Attributes("Fax").Value = "" Then
                    strBuider.Append("Fax : " & StoreNode.Attributes("Fax").Value & vbNewLine)
                Else
                    If Not StoreNode.Attributes("LandLine").Value Is Nothing Then
                        If Not StoreNode.Attributes("LandLine").Value = "" Then
                            If Not StoreNode.Attributes("Mobile").Value Is Nothing Then
                                If Not StoreNode.Attributes("Mobile").Value = "" Then
                                    strBuider.Append(vbNewLine)
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Email has no trailing break. The TIN block below adds one before itself when Email
            ' is non-empty.
            If Not StoreNode.Attributes("Email").Value Is Nothing Then
                If Not StoreNode.Attributes("Email").Value = "" Then
                    strBuider.Append("Email : " & StoreNode.Attributes("Email").Value)
                End If
            End If


            ' When CSTNumber is non-empty, TIN ends with a comma and CST follows right after,
            ' giving "TIN No-123,CST-456" on one line. With no CST, TIN ends the block.
            If Not StoreNode.Attributes("TINNumber").Value Is Nothing Then
                If Not StoreNode.Attributes("TINNumber").Value = "" Then
                    If Not StoreNode.Attributes("CSTNumber").Value = "" Then
                        If Not StoreNode.Attributes("Email").Value Is Nothing Then
                            If Not StoreNode.Attributes("Email").Value = "" Then
                                strBuider.Append(vbNewLine)
                            End If
                        End If

                        strBuider.Append("TIN No-" & StoreNode.Attributes("TINNumber").Value & ",")
                    Else
                        If Not StoreNode.Attributes("Email").Value Is Nothing Then
                            If Not StoreNode.Attributes("Email").Value = "" Then
                                strBuider.Append(vbNewLine)
                            End If
                        End If
                        strBuider.Append("TIN No-" & StoreNode.Attributes("TINNumber").Value)
                    End If

                End If
            End If

            ' CST is appended directly after whatever came before. With no TIN it follows the
            ' email or phone text on the same line.
            If Not StoreNode.Attributes("CSTNumber").Value Is Nothing Then
                If Not StoreNode.Attributes("CSTNumber").Value = "" Then
                    strBuider.Append("CST-" & StoreNode.Attributes("CSTNumber").Value)
                End If
            End If
            ' The whole own-store block goes into one label as a single multi-line string.
            rTIPrint.lblCurrentCustDetails1.Text = strBuider.ToString()
            Stage = "CustomerStoreDetail"
            ' The second lookup uses FromStoreCode, and that store is printed as the customer with
            ' an "M/s." prefix. The same <StoreDetails> rule and error text apply.
            storeData = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Me.Print_FromStoreCode))
            If storeData.Contains("<StoreDetails>") Then
                xmlstoreDoc = New XmlDocument
                xmlstoreDoc.LoadXml(storeData)
            Else
                Throw New ApplicationException(storeData & "-ssp_GetStoreDetails4PrintOut")

            End If
            ' The same attribute rules as the first store apply. Here every printed item ends with
            ' its own break, so the customer block is one item per line.
            StoreNode = xmlstoreDoc.SelectSingleNode("//StoreDetails/Store")
            If Not StoreNode.Attributes("StoreBrandName").Value Is Nothing Then


                ' As in the own-store block, Address1 is skipped when it equals the brand name, so
                ' the brand line is not printed twice.
                If Not StoreNode.Attributes("Address1").Value Is Nothing Then
                    If StoreNode.Attributes("StoreBrandName").Value = StoreNode.Attributes("Address1").Value Then
                        If Not StoreNode.Attributes("StoreBrandName").Value = "" Then

                            custDetails.Append("M/s. " & StoreNode.Attributes("StoreBrandName").Value & vbNewLine)
                        End If

                    Else
                        If Not StoreNode.Attributes("StoreBrandName").Value = "" Then

                            custDetails.Append("M/s. " & StoreNode.Attributes("StoreBrandName").Value & vbNewLine)
                        End If
                        If Not StoreNode.Attributes("Address1").Value = "" Then

                            custDetails.Append(StoreNode.Attributes("Address1").Value & vbNewLine)
                        End If
                    End If
                End If
            End If

            If Not StoreNode.Attributes("Address2").Value Is Nothing Then
                If Not StoreNode.Attributes("Address2").Value = "" Then
                    custDetails.Append(StoreNode.Attributes("Address2").Value & vbNewLine)

                End If
            End If

            If Not StoreNode.Attributes("Address3").Value Is Nothing Then
                If Not StoreNode.Attributes("Address3").Value = "" Then
                    custDetails.Append(StoreNode.Attributes("Address3").Value & vbNewLine)
                End If
            End If

            ' IsDBNull is False for any string, so this test lets a present value through. The
            ' empty-string test decides, and the city prints with the pincode, for example "City -
            ' 123456".
            If Not IsDBNull(StoreNode.Attributes("Pincode").Value) Then
                If Not StoreNode.Attributes("Pincode").Value = "" Then
                    custDetails.Append(StoreNode.Attributes("CityName").Value & " - " & StoreNode.Attributes("Pincode").Value & vbNewLine)
                End If
            End If
            If Not StoreNode.Attributes("LandLine").Value Is Nothing Then
                If Not StoreNode.Attributes("LandLine").Value = "" Then
                    custDetails.Append("Phone : " & StoreNode.Attributes("LandLine").Value & vbNewLine)
                End If
            End If
            If Not StoreNode.Attributes("Mobile").Value Is Nothing Then
                If Not StoreNode.Attributes("Mobile").Value = "" Then
                    custDetails.Append("Mobile : " & StoreNode.Attributes("Mobile").Value & vbNewLine)
                End If
            End If
            If Not StoreNode.Attributes("TINNumber").Value Is Nothing Then
                If Not StoreNode.Attributes("TINNumber").Value = "" Then
                    custDetails.Append("Tin : " & StoreNode.Attributes("TINNumber").Value & vbNewLine)
                End If
            End If

            If Not StoreNode.Attributes("CSTNumber").Value Is Nothing Then
                If Not StoreNode.Attributes("CSTNumber").Value = "" Then
                    custDetails.Append("CST : " & StoreNode.Attributes("CSTNumber").Value & vbNewLine)
                End If
            End If

            ' The customer label's height is set to a fixed 130, whatever number of lines the
            ' block has.
            rTIPrint.lblCustomerAddress.Text = custDetails.ToString()
            rTIPrint.lblCustomerAddress.Height = 130

            ' The caption switches to the return wording only when two things hold. The customer
            ' store's IsWarehouse must be non-empty, and the totals node's IsWarehouse must be
            ' "True" or "1". Any other value keeps the report's default caption.
            If Not IsDBNull(StoreNode.Attributes("IsWarehouse").Value) Then
                If Not StoreNode.Attributes("IsWarehouse").Value = "" Then
                    If BillInfoBillHeaderTotalnode.Attributes("IsWarehouse").Value = "True" Or _
                    BillInfoBillHeaderTotalnode.Attributes("IsWarehouse").Value = "1" Then
                        rTIPrint.cellInvoiceCaption.Text = "Inter Division Transaction Return"
                    End If
                End If
            End If


            ' Six optional text files fill six free-text cells. MapPath needs a current
            ' HttpContext, so this method only works inside a web request.
            Dim Path As String = HttpContext.Current.Server.MapPath("/shopaid/ZalterixPrintRTF/TIPrint1.txt")
            Dim Path01 As String = HttpContext.Current.Server.MapPath("/shopaid/ZalterixPrintRTF/TIPrint2.txt")
            Dim Path02 As String = HttpContext.Current.Server.MapPath("/shopaid/ZalterixPrintRTF/TIPrint3.txt")
            Dim Path03 As String = HttpContext.Current.Server.MapPath("/shopaid/ZalterixPrintRTF/TIPrint4.txt")
            Dim Path04 As String = HttpContext.Current.Server.MapPath("/shopaid/ZalterixPrintRTF/TIPrint5.txt")
            Dim Path05 As String = HttpContext.Current.Server.MapPath("/shopaid/ZalterixPrintRTF/TIPrint6.txt")


            ' A missing file leaves its cell empty instead of failing. An existing file is read
            ' whole and its reader closed before the next file is opened.
            If Not File.Exists(Path) Then
                rTIPrint.CellTIPrint1.Text = ""

            Else
                xr = File.OpenText(Path)
                rTIPrint.CellTIPrint1.Text = xr.ReadToEnd()
                xr.Close()
            End If

            If Not File.Exists(Path01) Then
                rTIPrint.CellTIPrint2.Text = ""
            Else
                xr = File.OpenText(Path01)
                rTIPrint.CellTIPrint2.Text = xr.ReadToEnd()
                xr.Close()
            End If

            If Not File.Exists(Path02) Then
                rTIPrint.CellTIPrint3.Text = ""
            Else
                xr = File.OpenText(Path02)
                rTIPrint.CellTIPrint3.Text = xr.ReadToEnd()
                xr.Close()
            End If

            If Not File.Exists(Path03) Then
                rTIPrint.CellTIPrint4.Text = ""
            Else
                xr = File.OpenText(Path03)
                rTIPrint.CellTIPrint4.Text = xr.ReadToEnd()
                xr.Close()
            End If

            If Not File.Exists(Path04) Then
                rTIPrint.CellTIPrint5.Text = ""
            Else
                xr = File.OpenText(Path04)
                rTIPrint.CellTIPrint5.Text = xr.ReadToEnd()
                xr.Close()
            End If

            If Not File.Exists(Path05) Then
                rTIPrint.CellTIPrint6.Text = ""
            Else
                xr = File.OpenText(Path05)
                rTIPrint.CellTIPrint6.Text = xr.ReadToEnd()
                xr.Close()
            End If

            Stage = "BillSeries"
            ' The invoice number joins the totals node's GRNSeries and the transaction number with
            ' a slash, for example "TI/1045". GRNSeries and TransferInDate must exist on the node.
            rTIPrint.lblInvoiceNo.Text = BillInfoBillHeaderTotalnode.Attributes("GRNSeries").Value & "/" & Print_TransactionNumber.ToString()
            rTIPrint.CellInvoiceNumber.Text = BillInfoBillHeaderTotalnode.Attributes("GRNSeries").Value & "/" & Print_TransactionNumber.ToString()
            rTIPrint.CellInvoiceDate.Text = BillInfoBillHeaderTotalnode.Attributes("TransferInDate").Value


            ' These transport, bank and agent fields are optional. GetNamedItem returns Nothing
            ' for an absent attribute, and an empty value leaves the report's existing cell text
            ' in place.
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TransportName") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("TransportName").Value = "" Then
                    rTIPrint.CellTransport.Text = BillInfoBillHeaderTotalnode.Attributes("TransportName").Value
                End If
            End If
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("LRNumber") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("LRNumber").Value = "" Then
                    rTIPrint.CellLRNo.Text = BillInfoBillHeaderTotalnode.Attributes("LRNumber").Value
                End If
            End If

            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("LRDate") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("LRDate").Value = "" Then
                    rTIPrint.CellDate.Text = BillInfoBillHeaderTotalnode.Attributes("LRDate").Value
                End If
            End If

            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("AreaName") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("AreaName").Value = "" Then
                    rTIPrint.CellDestination.Text = BillInfoBillHeaderTotalnode.Attributes("AreaName").Value
                End If
            End If

            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DocBy") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("DocBy").Value = "" Then
                    rTIPrint.CellDoc.Text = BillInfoBillHeaderTotalnode.Attributes("DocBy").Value
                End If
            End If
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("BankName") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("BankName").Value = "" Then
                    rTIPrint.CellBankPlace.Text = BillInfoBillHeaderTotalnode.Attributes("BankName").Value
                End If
            End If

            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("AgentName") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("AgentName").Value = "" Then
                    rTIPrint.CellAgent.Text = BillInfoBillHeaderTotalnode.Attributes("AgentName").Value
                End If
            End If

            rTIPrint.CellInvoiceDate.Text = BillInfoBillHeaderTotalnode.Attributes("TransferInDate").Value
            rTIPrint.lblInvoiceNo.Text = BillInfoBillHeaderTotalnode.Attributes("GRNSeries").Value & "/" & Print_TransactionNumber.ToString()

            ' MRP total and discount label and amount are optional in the same way. The discount
            ' percentage is shown inside the label text, for example "Less Disc(15)".
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value = "" Then
                    rTIPrint.CellMRPValue.Text = BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value
                End If
            End If

            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DiscountPercentage") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("DiscountPercentage").Value = "" Then
                    rTIPrint.lblDiscountAmt.Text = "Less Disc(" & BillInfoBillHeaderTotalnode.Attributes("DiscountPercentage").Value & ")"
                End If
            End If


            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DiscountAmount") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value = "" Then
                    rTIPrint.CellDiscountAmt.Text = BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value
                End If
            End If

            ' Subtotal 1 picks its formula by which of TtlMRPValue and DiscountAmount exist and
            ' are non-empty. Both give MRP minus discount, for example 10000 - 1500 = 8500, and
            ' only one uses that value alone. Neither leaves the cell untouched and
            ' ProductTotalValue at 0.
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue") Is Nothing And Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DiscountAmount") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue").Value = "" And Not BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value = "" Then
                    rTIPrint.CellSubTotal1.Text = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value) - CDbl(BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value), PriceFormatFnc)
                    ' Format returns text, which is converted back when assigned to the Double.
                    ' ProductTotalValue therefore carries the amount rounded to the price
                    ' precision into the later sums.
                    ProductTotalValue = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value) - CDbl(BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value), PriceFormatFnc)
                ElseIf Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue").Value = "" Then
                    rTIPrint.CellSubTotal1.Text = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value), PriceFormatFnc)
                    ProductTotalValue = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value), PriceFormatFnc)
                ElseIf Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DiscountAmount").Value = "" Then
                    rTIPrint.CellSubTotal1.Text = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value), PriceFormatFnc)
                    ProductTotalValue = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value), PriceFormatFnc)
                End If
            ElseIf Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue").Value = "" Then
                    rTIPrint.CellSubTotal1.Text = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value), PriceFormatFnc)
                    ProductTotalValue = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value), PriceFormatFnc)
                End If
            ElseIf Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DiscountAmount") Is Nothing Then

                If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("DiscountAmount").Value = "" Then
                    rTIPrint.CellSubTotal1.Text = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value), PriceFormatFnc)
                    ProductTotalValue = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("DiscountAmount").Value), PriceFormatFnc)
                End If
            End If

            ' The MRP total is also printed as a sentence-style label, separate from the numeric
            ' MRP cell above.
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlMRPValue") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value = "" Then
                    rTIPrint.CellMRPVal.Text = "MRP Value - Rs. " & BillInfoBillHeaderTotalnode.Attributes("TtlMRPValue").Value
                End If
            End If

            ' Sums each header row's AccessableValue text. VB converts it to Double on addition,
            ' so rows "100.50" and "200" give 300.5. Every row needs a numeric value here.
            For Each rwData In headerDs.Tables(0).Rows
                AccessableValue += rwData("AccessableValue")
            Next

            ' The excise amount printed below is this sum over the rows; an empty CenVAT adds
            ' nothing. The CenVAT attribute on the bill header only decides whether it is shown.
            For Each rwData1 In headerDs.Tables(0).Rows
                If Not rwData1("CenVAT") = "" Then
                    vatTotal += rwData1("CenVAT")
                End If
            Next

            ' The label is set when either Abate or AccessableValue is present and non-empty. With
            ' ?. a missing attribute gives Nothing, which VB compares equal to "", so a missing
            ' attribute counts as empty.
            If Not BillInfoBillHeadernode.Attributes.GetNamedItem("Abate") Is Nothing Or _
            Not BillInfoBillHeadernode.Attributes.GetNamedItem("AccessableValue") Is Nothing Then


                If Not BillInfoBillHeadernode.Attributes("Abate")?.Value = "" Or _
                     Not BillInfoBillHeadernode.Attributes("AccessableValue")?.Value = "" Then
                    ' The label shows the Abate percentage from the header (blank when it has
                    ' none), next to the summed assessable value.
                    rTIPrint.CellAccessableValue.Text = "Value (" & BillInfoBillHeadernode.Attributes("Abate")?.Value & "% On MRP) - RS. " & Format(AccessableValue, PriceFormatFnc)
                End If
            End If


            ' The excise rate label uses HCenvat as a percentage, for example "Central Excise Duty
            ' @ 12%". The amount cell below is filled from the summed vatTotal, not from the
            ' header's CenVAT value.
            If Not BillInfoBillHeadernode.Attributes.GetNamedItem("HCenvat") Is Nothing Then
                If Not BillInfoBillHeadernode.Attributes("HCenvat").Value = "" Then
                    rTIPrint.lblEDutyPer.Text = "Central Excise Duty @ " & BillInfoBillHeadernode.Attributes("HCenvat").Value & "%"
                End If
            End If


            If Not BillInfoBillHeadernode.Attributes.GetNamedItem("CenVAT") Is Nothing Then
                If Not BillInfoBillHeadernode.Attributes("CenVAT").Value = "" Then
                    rTIPrint.CellEDutyAmt.Text = Format(vatTotal, PriceFormatFnc)
                End If

            End If

            ' Subtotal 2 adds the summed excise to subtotal 1 only when the header carries a
            ' non-empty CenVAT; otherwise it is subtotal 1. For example, 8500 + 1020 = 9520.
            If Not BillInfoBillHeadernode.Attributes("CenVAT")?.Value = "" Then
                rTIPrint.CellSubTotal2.Text = Format(ProductTotalValue + vatTotal, PriceFormatFnc)
                ' NetAmount goes through the same Format round trip, so it holds the rounded
                ' subtotal 2 used in subtotal 3.
                NetAmount = Format(ProductTotalValue + vatTotal, PriceFormatFnc)

            Else

                rTIPrint.CellSubTotal2.Text = Format(ProductTotalValue, PriceFormatFnc)
                NetAmount = Format(ProductTotalValue, PriceFormatFnc)

            End If


            ' The tax label and amount are optional. TNVatAmount stays 0 when TtlTNGSTAmount is
            ' absent or empty.
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TaxDescription") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("TaxDescription").Value = "" Then
                    rTIPrint.lblTNCSTAmt.Text = "Add TNVAT/CST (" & BillInfoBillHeaderTotalnode.Attributes("TaxDescription").Value & ")"
                End If
            End If
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("TtlTNGSTAmount") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("TtlTNGSTAmount").Value = "" Then
                    rTIPrint.CellTNCSTAmt.Text = BillInfoBillHeaderTotalnode.Attributes("TtlTNGSTAmount").Value
                    ' TNVatAmount is rounded to the price precision through Format before it is
                    ' added, while the cell shows the attribute text as received.
                    TNVatAmount = Format(CDbl(BillInfoBillHeaderTotalnode.Attributes("TtlTNGSTAmount").Value), PriceFormatFnc)
                End If

            End If
            ' Subtotal 3 is net amount plus tax, for example 9520 + 476 = 9996. It is computed
            ' here and not read from the totals node.
            rTIPrint.CellSubTotal3.Text = Format(NetAmount + TNVatAmount, PriceFormatFnc)

            ' CType to Integer rounds GrandTotal to the nearest whole number, with ties going to
            ' the even number. The round-off printed is the whole minus the exact value. For
            ' example, 9996.44 becomes 9996 with round-off -0.44, and 9995.60 becomes 9996 with
            ' +0.40. GrandTotal must exist and be numeric.
            rTIPrint.CellRoundOff.Text = Format((CDbl(BillInfoBillHeaderTotalnode.Attributes("GrandTotal").Value) - _
                                      CType(BillInfoBillHeaderTotalnode.Attributes("GrandTotal").Value, Integer)) * -1, PriceFormatFnc)

            ' Total quantity prints as received. The total amount and the amount in words both use
            ' the rounded whole number, so they agree with the round-off line.
            rTIPrint.cellTotalQty.Text = BillInfoBillHeaderTotalnode.Attributes("TtlQuantity").Value
            rTIPrint.cellTotalAmount.Text = Format(CType(BillInfoBillHeaderTotalnode.Attributes("GrandTotal").Value, Integer), PriceFormatFnc)

            rTIPrint.lblAmtInWords.Text = AmountInWords(CType(BillInfoBillHeaderTotalnode.Attributes("GrandTotal").Value, Integer))

            ' Optional free text is shown only when the attribute exists and is non-empty.
            If Not BillInfoBillHeaderTotalnode.Attributes.GetNamedItem("AdditionalInformation") Is Nothing Then
                If Not BillInfoBillHeaderTotalnode.Attributes("AdditionalInformation").Value = "" Then
                    rTIPrint.XrAdditionalInfo.Text = BillInfoBillHeaderTotalnode.Attributes("AdditionalInformation").Value
                End If
            End If

            Stage = "Products"

            ' The line table stores each product as a pair of rows. The quantity row holds the
            ' serial, chapter, codes, style, per-size counts and TotalQuantity; the MRP row right
            ' after it holds per-size prices and TotalAmount. Size columns are strings so a cell
            ' can hold a "left/right" pair.
            dtTIDetail = New DataTable()
            With dtTIDetail
                .Columns.Add(New DataColumn("SlNo", GetType(String)))
                .Columns.Add(New DataColumn("ChapterNumber", GetType(String)))
                .Columns.Add(New DataColumn("ProductDescription", GetType(String)))
                .Columns.Add(New DataColumn("AlternateProductCodes", GetType(String)))
                .Columns.Add(New DataColumn("Style", GetType(String)))
                .Columns.Add(New DataColumn("Size1", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("Size2", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("Size3", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("Size4", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("Size5", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("Size6", System.Type.GetType("System.String")))

                .Columns.Add(New DataColumn("TotalQuantity", System.Type.GetType("System.Decimal")))
                .Columns.Add(New DataColumn("TotalAmount", System.Type.GetType("System.Decimal")))

            End With
            Dim HeaderRow As DataRow
            Dim blankRow As DataRow
            Dim MRPRow As DataRow
            Dim slNo As Integer = 1
            ' Each product line either merges into the existing pair with the same
            ' AlternateProductCodes and style, or appends a new pair. Rows are processed in reply
            ' order.
            For Each rwData2 In productDs.Tables(0).Rows
                Dim Quantity As Integer
                ' SizeDesc, Quantity and MRP are read by late binding. Quantity must convert to
                ' Integer and MRP to Double, or the loop throws.
                Dim sizeDesc As String = rwData2("SizeDesc")
                Quantity = rwData2("Quantity")
                Dim mrp As Double = rwData2("MRP")
                headerCell = ""
                headerRightSlot = ""
                mrpCell = ""
                mrpRightSlot = ""

                ' This finds an existing quantity row by codes and style. Single quotes are
                ' doubled so the filter expression accepts names containing them. MRP rows leave
                ' these columns null, so only quantity rows can match.
                HeaderRow1 = dtTIDetail.Select("AlternateProductCodes='" & rwData2("AlternateProductCodes").ToString().Replace("'", "''") & "' AND Style='" & rwData2("GarmentTypeDesc").ToString().Replace("'", "''") & "'")
                If HeaderRow1.Length > 0 Then

                    ' The MRP row is always the row right after its quantity row, because pairs
                    ' are added together and never removed or reordered. Every searchIndex + 1
                    ' below depends on this.
                    searchIndex = dtTIDetail.Rows.IndexOf(HeaderRow1(0))
                    ' Codes "40", "30", "80", "M" and "110" share column Size2. "80" and "40"
                    ' count in the left slot, "110" and "30" in the right slot, and "M" as a plain
                    ' number.
                    If sizeDesc = "40" Or sizeDesc = "30" Or sizeDesc = "80" Or sizeDesc = "M" Or sizeDesc = "110" Then
                        ' A null cell reads as 0. The split then yields one part, and its right
                        ' slot is treated as "0" just below.
                        headerCell = IIf(Not dtTIDetail.Rows(searchIndex)("Size2") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex)("Size2"), 0)

                        headerSlots = headerCell.Split("/")

                        mrpCell = IIf(Not dtTIDetail.Rows(searchIndex + 1)("Size2") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex + 1)("Size2"), 0)

                        mrpSlots = mrpCell.Split("/")

                        ' A cell with no slash has only a left part, so its right slot defaults to
                        ' "0".
                        If headerSlots.Count = 1 Then
                            headerRightSlot = "0"
                        Else
                            headerRightSlot = headerSlots(1)
                        End If
                        If mrpSlots.Count = 1 Then
                            mrpRightSlot = "0"
                        Else
                            mrpRightSlot = mrpSlots(1)
                        End If

                        ' The left-slot update adds Quantity to the left count and keeps the right
                        ' count. For example, "3/2" plus 1 becomes "4/2", and a first "0" plus 3
                        ' becomes "3/0".
                        If sizeDesc = "80" Or sizeDesc = "40" Then

                            ' Comparing the string with 0 converts it to a number, so a right part
                            ' of "0" becomes "/0" and any other right part is kept after a slash.
                            If headerRightSlot = 0 Then
                                headerRightSlot = "/0"
                            Else
                                headerRightSlot = "/" & headerRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex)("Size2") = CStr(CDbl(headerSlots(0)) + Quantity) & headerRightSlot

                            If mrpRightSlot = 0 Then
                                mrpRightSlot = "/0"
                            Else
                                mrpRightSlot = "/" & mrpRightSlot
                            End If

                            ' The MRP cell's left slot is replaced by this line's price rather
                            ' than summed, and its right slot is kept. For example, "499/549" with
                            ' MRP 520 becomes "520/549".
                            dtTIDetail.Rows(searchIndex + 1)("Size2") = CStr(mrp) & mrpRightSlot

                        ElseIf sizeDesc = "110" Or sizeDesc = "30" Then
                            If headerSlots(0) = "" Then
                                headerSlots(0) = "0/"
                            Else
                                headerSlots(0) = headerSlots(0) & "/"
                            End If
                            dtTIDetail.Rows(searchIndex)("Size2") = headerSlots(0) & CDbl(headerRightSlot) + Quantity

                            If mrpSlots(0) = "" Then
                                mrpSlots(0) = "0/"
                            Else
                                mrpSlots(0) = mrpSlots(0) & "/"
                            End If

                            ' The MRP cell's right slot is replaced by this price, and its left
                            ' slot is kept.
                            dtTIDetail.Rows(searchIndex + 1)("Size2") = mrpSlots(0) & CStr(mrp)

                        Else

                            ' For a plain code the left part plus Quantity is written as one
                            ' number with no slash. The MRP cell is replaced by this price.
                            dtTIDetail.Rows(searchIndex)("Size2") = CDbl(headerSlots(0)) + Quantity
                            dtTIDetail.Rows(searchIndex + 1)("Size2") = CStr(mrp)

                        End If

                    ElseIf sizeDesc = "42" Or sizeDesc = "32" Or sizeDesc = "85" Or sizeDesc = "L" Then
                        headerCell = IIf(Not dtTIDetail.Rows(searchIndex)("Size3") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex)("Size3"), 0)

                        headerSlots = headerCell.Split("/")

                        mrpCell = IIf(Not dtTIDetail.Rows(searchIndex + 1)("Size3") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex + 1)("Size3"), 0)

                        mrpSlots = mrpCell.Split("/")

                        If headerSlots.Count = 1 Then
                            headerRightSlot = "0"
                        Else
                            headerRightSlot = headerSlots(1)
                        End If

                        If mrpSlots.Count = 1 Then
                            mrpRightSlot = "0"
                        Else
                            mrpRightSlot = mrpSlots(1)
                        End If

                        If sizeDesc = "42" Or sizeDesc = "85" Then
                            If headerRightSlot = 0 Then
                                headerRightSlot = "/0"
                            Else
                                headerRightSlot = "/" & headerRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex)("Size3") = CStr(CDbl(headerSlots(0)) + Quantity) & headerRightSlot

                            If mrpRightSlot = 0 Then
                                mrpRightSlot = "/0"
                            Else
                                mrpRightSlot = "/" & mrpRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex + 1)("Size3") = CStr(mrp) & mrpRightSlot
                        Else
                            If headerSlots(0) = "" Then
                                headerSlots(0) = "0/"
                            Else
                                headerSlots(0) = headerSlots(0) & "/"
                            End If

                            dtTIDetail.Rows(searchIndex)("Size3") = headerSlots(0) & CStr(CDbl(headerRightSlot) + Quantity)

                            If mrpSlots(0) = "" Then
                                mrpSlots(0) = "0/"
                            Else
                                mrpSlots(0) = mrpSlots(0) & "/"
                            End If
                            dtTIDetail.Rows(searchIndex + 1)("Size3") = mrpSlots(0) & CStr(mrp)
                        End If
                    ElseIf sizeDesc = "44" Or sizeDesc = "34" Or sizeDesc = "90" Or sizeDesc = "XL" Then
                        headerCell = IIf(Not dtTIDetail.Rows(searchIndex)("Size4") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex)("Size4"), 0)
                        headerSlots = headerCell.Split("/")

                        mrpCell = IIf(Not dtTIDetail.Rows(searchIndex + 1)("Size4") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex + 1)("Size4"), 0)

                        mrpSlots = mrpCell.Split("/")
                        If headerSlots.Count = 1 Then
                            headerRightSlot = "0"
                        Else
                            headerRightSlot = headerSlots(1)
                        End If

                        If mrpSlots.Count = 1 Then
                            mrpRightSlot = "0"
                        Else
                            mrpRightSlot = mrpSlots(1)
                        End If

                        If sizeDesc = "44" Or sizeDesc = "90" Then

                            If headerRightSlot = 0 Then
                                headerRightSlot = "/0"
                            Else
                                headerRightSlot = "/" & headerRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex)("Size4") = CStr(CDbl(headerSlots(0)) + Quantity) & headerRightSlot

                            If mrpRightSlot = 0 Then
                                mrpRightSlot = "/0"
                            Else
                                mrpRightSlot = "/" & mrpRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex + 1)("Size4") = CStr(mrp) & mrpRightSlot

                        Else
                            If headerSlots(0) = "" Then
                                headerSlots(0) = "0/"
                            Else
                                headerSlots(0) = headerSlots(0) & "/"
                            End If

                            dtTIDetail.Rows(searchIndex)("Size4") = headerSlots(0) & CStr(CDbl(headerRightSlot) + Quantity)

                            If mrpSlots(0) = "" Then
                                mrpSlots(0) = "0/"
                            Else
                                mrpSlots(0) = mrpSlots(0) & "/"
                            End If
                            dtTIDetail.Rows(searchIndex + 1)("Size4") = mrpSlots(0) & CStr(mrp)
                        End If

                    ElseIf sizeDesc = "46" Or sizeDesc = "36" Or sizeDesc = "95" Or sizeDesc = "XXL" Then
                        headerCell = IIf(Not dtTIDetail.Rows(searchIndex)("Size5") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex)("Size5"), 0)
                        headerSlots = headerCell.Split("/")

                        mrpCell = IIf(Not dtTIDetail.Rows(searchIndex + 1)("Size5") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex + 1)("Size5"), 0)

                        mrpSlots = mrpCell.Split("/")
                        If headerSlots.Count = 1 Then
                            headerRightSlot = "0"
                        Else
                            headerRightSlot = headerSlots(1)
                        End If

                        If mrpSlots.Count = 1 Then
                            mrpRightSlot = "0"
                        Else
                            mrpRightSlot = mrpSlots(1)
                        End If

                        If sizeDesc = "46" Or sizeDesc = "95" Then

                            If headerRightSlot = 0 Then
                                headerRightSlot = "/0"
                            Else
                                headerRightSlot = "/" & headerRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex)("Size5") = CStr(CDbl(headerSlots(0)) + Quantity) & headerRightSlot

                            If mrpRightSlot = 0 Then
                                mrpRightSlot = "/0"
                            Else
                                mrpRightSlot = "/" & mrpRightSlot
                            End If

                            dtTIDetail.Rows(searchIndex + 1)("Size5") = CStr(mrp) & mrpRightSlot
                        Else
                            If headerSlots(0) = "" Then
                                headerSlots(0) = "0/"
                            Else
                                headerSlots(0) = headerSlots(0) & "/"
                            End If

                            dtTIDetail.Rows(searchIndex)("Size5") = headerSlots(0) & CStr(CDbl(headerRightSlot) + Quantity)

                            If mrpSlots(0) = "" Then
                                mrpSlots(0) = "0/"
                            Else
                                mrpSlots(0) = mrpSlots(0) & "/"
                            End If
                            dtTIDetail.Rows(searchIndex + 1)("Size5") = mrpSlots(0) & CStr(mrp)
                        End If

                    ElseIf sizeDesc = "38" Or sizeDesc = "100" Then
                        ' Codes "38" and "100" share Size6 as a single summed count with no slots.
                        ' A null cell starts at 0, and the MRP cell is replaced by this price.
                        dtTIDetail.Rows(searchIndex)("Size6") = IIf(Not dtTIDetail.Rows(searchIndex)("Size6") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex)("Size6"), 0) + Quantity
                        dtTIDetail.Rows(searchIndex + 1)("Size6") = CStr(mrp)

                    Else
                        ' Any other code falls into Size1. "75" and "39" use the left slot, "105"
                        ' and "28" the right slot, and every remaining code is summed as a plain
                        ' number.
                        headerCell = IIf(Not dtTIDetail.Rows(searchIndex)("Size1") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex)("Size1"), 0)

                        headerSlots = headerCell.Split("/")

                        mrpCell = IIf(Not dtTIDetail.Rows(searchIndex + 1)("Size1") Is System.DBNull.Value, dtTIDetail.Rows(searchIndex + 1)("Size1"), 0)

                        mrpSlots = mrpCell.Split("/")
                        If headerSlots.Count = 1 Then
                            headerRightSlot = "0"
                        Else
                            headerRightSlot = headerSlots(1)
                        End If

                        If mrpSlots.Count = 1 Then
                            mrpRightSlot = "0"
                        Else
                            mrpRightSlot = mrpSlots(1)
                        End If

                        If sizeDesc = "75" Or sizeDesc = "39" Then

                            If headerRightSlot = 0 Then
                                headerRightSlot = "/0"

                            Else
                                headerRightSlot = "/" & headerRightSlot
                            End If
                            dtTIDetail.Rows(searchIndex)("Size1") = CStr(CDbl(headerSlots(0)) + Quantity) & headerRightSlot
                            If mrpRightSlot = 0 Then
                                mrpRightSlot = "/0"
                            Else
                                mrpRightSlot = "/" & mrpRightSlot
                            End If
                            dtTIDetail.Rows(searchIndex + 1)("Size1") = CStr(mrp) & mrpRightSlot

                        ElseIf sizeDesc = "105" Or sizeDesc = "28" Then
                            If headerSlots(0) = "" Then
                                headerSlots(0) = "0/"
                            Else
                                headerSlots(0) = headerSlots(0) & "/"
                            End If
                            dtTIDetail.Rows(searchIndex)("Size1") = headerSlots(0) & CStr(CDbl(headerRightSlot) + Quantity)
                            If mrpSlots(0) = "" Then
                                mrpSlots(0) = "0/"
                            Else
                                mrpSlots(0) = mrpSlots(0) & "/"
                            End If
                            dtTIDetail.Rows(searchIndex + 1)("Size1") = mrpSlots(0) & CStr(mrp)

                        Else

                            dtTIDetail.Rows(searchIndex)("Size1") = CDbl(headerSlots(0)) + Quantity
                            dtTIDetail.Rows(searchIndex + 1)("Size1") = CStr(mrp)

                        End If
                    End If
                    ' Row totals are kept on different rows of the pair. TotalQuantity grows on
                    ' the quantity row. TotalAmount grows on the MRP row as a running sum of MRP
                    ' times Quantity, for example 998.00 + 549 × 1 = 1547.00.
                    dtTIDetail.Rows(searchIndex)("TotalQuantity") = dtTIDetail.Rows(searchIndex)("TotalQuantity") + Quantity
                    dtTIDetail.Rows(searchIndex + 1)("TotalAmount") = Format(dtTIDetail.Rows(searchIndex + 1)("TotalAmount") + (mrp * Quantity), PriceFormatFnc)
                Else

                    ' A new pair is started for a product not seen before. Only the quantity row
                    ' gets a serial, and slNo rises once per new product, so serials follow first
                    ' appearance.
                    HeaderRow = dtTIDetail.NewRow
                    MRPRow = dtTIDetail.NewRow()
                    HeaderRow("SlNo") = slNo.ToString()
                    HeaderRow("ChapterNumber") = rwData2("ChapterNumber")
                    HeaderRow("ProductDescription") = rwData2("ProductDescription")
                    HeaderRow("AlternateProductCodes") = rwData2("AlternateProductCodes")
                    HeaderRow("Style") = rwData2("GarmentTypeDesc")
                    ' Initial cell text follows the same slot rules, with the other slot set to
                    ' "0". For example, code "40" with quantity 3 at MRP 499 gives "3/0" and
                    ' "499/0".
                    If sizeDesc = "40" Or sizeDesc = "30" Or sizeDesc = "80" Or sizeDesc = "M" Or sizeDesc = "110" Then
                        If sizeDesc = "80" Or sizeDesc = "40" Then
                            HeaderRow("Size2") = CStr(Quantity) & "/0"
                            MRPRow("Size2") = CStr(mrp) & "/0"
                        ElseIf sizeDesc = "110" Or sizeDesc = "30" Then
                            HeaderRow("Size2") = "0/" & CStr(Quantity)
                            MRPRow("Size2") = "0/" & CStr(mrp)
                        Else
                            HeaderRow("Size2") = CDbl(Quantity)
                            MRPRow("Size2") = CStr(mrp)
                        End If
                    ElseIf sizeDesc = "42" Or sizeDesc = "32" Or sizeDesc = "85" Or sizeDesc = "L" Then
                        If sizeDesc = "42" Or sizeDesc = "85" Then
                            HeaderRow("Size3") = CStr(Quantity) & "/0"
                            MRPRow("Size3") = CStr(mrp) & "/0"
                        ElseIf sizeDesc = "32" Or sizeDesc = "L" Then
                            HeaderRow("Size3") = "0/" & CStr(Quantity)
                            MRPRow("Size3") = "0/" & CStr(mrp)
                        End If
                    ElseIf sizeDesc = "44" Or sizeDesc = "34" Or sizeDesc = "90" Or sizeDesc = "XL" Then
                        If sizeDesc = "44" Or sizeDesc = "90" Then
                            HeaderRow("Size4") = CStr(Quantity) & "/0"
                            MRPRow("Size4") = CStr(mrp) & "/0"
                        Else
                            HeaderRow("Size4") = "0/" & CStr(Quantity)
                            MRPRow("Size4") = "0/" & CStr(mrp)
                        End If

                    ElseIf sizeDesc = "46" Or sizeDesc = "36" Or sizeDesc = "95" Or sizeDesc = "XXL" Then

                        If sizeDesc = "46" Or sizeDesc = "95" Then
                            HeaderRow("Size5") = CStr(Quantity) & "/0"
                            MRPRow("Size5") = CStr(mrp) & "/0"
                        Else
                            HeaderRow("Size5") = "0/" & CStr(Quantity)
                            MRPRow("Size5") = "0/" & CStr(mrp)
                        End If

                    ElseIf sizeDesc = "38" Or sizeDesc = "100" Then

                        ' DataRow column lookup falls back to a case-insensitive match, so "size6"
                        ' and "size1" write the Size6 and Size1 columns.
                        HeaderRow("size6") = Quantity

                        MRPRow("Size6") = CStr(mrp)

                    ElseIf sizeDesc = "75" Or sizeDesc = "39" Then

                        HeaderRow("size1") = CStr(Quantity) & "/0"
                        MRPRow("Size1") = CStr(mrp) & "/0"

                    ElseIf sizeDesc = "105" Or sizeDesc = "28" Then

                        HeaderRow("size1") = "0/" & CStr(Quantity)
                        MRPRow("Size1") = "0/" & CStr(mrp)
                    Else
                        HeaderRow("size1") = Quantity
                        MRPRow("Size1") = CStr(mrp)
                    End If
                    ' The new pair's totals start from this line alone. Later lines for the same
                    ' product add to them through the merge branch.
                    HeaderRow("TotalQuantity") = Quantity
                    MRPRow("TotalAmount") = Format(mrp * Quantity, PriceFormatFnc)
                    ' The quantity row is added before its MRP row, and this order gives the
                    ' searchIndex + 1 pairing used above.
                    dtTIDetail.Rows.Add(HeaderRow)
                    dtTIDetail.Rows.Add(MRPRow)
                    slNo += 1
                End If
            Next

            ' When there are fewer than 20 rows, blank rows are added until the count reaches 11.
            ' For example, 4 rows get 7 blank rows. With 11 to 19 rows the For loop adds none.
            If dtTIDetail.Rows.Count < 20 Then
                For rowIndex = dtTIDetail.Rows.Count To 10
                    blankRow = dtTIDetail.NewRow()
                    dtTIDetail.Rows.Add(blankRow)
                Next
            End If

            ' The table becomes the report's data source and each detail cell is bound to one
            ' column. The product-name cell shows the AlternateProductCodes column.
            rTIPrint.DataSource = dtTIDetail

            rTIPrint.cellSlNo.DataBindings.Add("Text", dtTIDetail, "SlNo")
            rTIPrint.CellChaptorNo.DataBindings.Add("Text", dtTIDetail, "ChapterNumber")
            rTIPrint.cellProductName.DataBindings.Add("Text", dtTIDetail, "AlternateProductCodes")
            rTIPrint.cellStyle.DataBindings.Add("Text", dtTIDetail, "Style")
            rTIPrint.cellAttr1.DataBindings.Add("Text", dtTIDetail, "Size1")
            rTIPrint.cellAttr2.DataBindings.Add("Text", dtTIDetail, "Size2")
            rTIPrint.cellAttr3.DataBindings.Add("Text", dtTIDetail, "Size3")
            rTIPrint.cellAttr4.DataBindings.Add("Text", dtTIDetail, "Size4")
            rTIPrint.cellAttr5.DataBindings.Add("Text", dtTIDetail, "Size5")
            rTIPrint.cellAttr6.DataBindings.Add("Text", dtTIDetail, "Size6")
            rTIPrint.cellQuantity.DataBindings.Add("Text", dtTIDetail, "TotalQuantity")
            rTIPrint.cellAmount.DataBindings.Add("Text", dtTIDetail, "TotalAmount")

            ' The Finally block still runs after this Return and closes the connection. The
            ' returned report holds the data table, not the connection.
            Return rTIPrint


        Catch ex As Exception
            Throw ex
        Finally
            ' Con is Nothing when GetConnection failed before assigning it, and the check avoids a
            ' second exception in that case.
            If Con IsNot Nothing Then
                Con.Close()
            End If
        End Try


    End Function
    ''' <summary>
    ''' Stored for callers; CreatePrint does not read it.
    ''' </summary>
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.ITIPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value

        End Set
    End Property


    ''' <summary>
    ''' Stored for callers; CreatePrint does not read it.
    ''' </summary>
    Property ImagePath() As String Implements Fennoren.Shopaid.Interfaces.ITIPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property
    ''' <summary>
    ''' Stored for callers; CreatePrint does not read it. The "Mode" entries in CreatePrint's
    ''' lookups are fixed strings.
    ''' </summary>
    Property Mode() As String Implements Fennoren.Shopaid.Interfaces.ITIPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    ''' <summary>
    ''' Own store code. CreatePrint uses it for the price precision option, the top address block
    ''' and the SCode key of all three lookups.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.ITIPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    ''' <summary>
    ''' Stored for callers; CreatePrint does not read it.
    ''' </summary>
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.ITIPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Passed as the bill date key to all three lookups. It is not printed; the printed date comes
    ''' from TransferInDate.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.ITIPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    ''' <summary>
    ''' Passed as the number key to all three lookups and printed after GRNSeries in the invoice
    ''' number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.ITIPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Passed as the series key to all three lookups. The printed series comes from the totals
    ''' node's GRNSeries, not from this value.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.ITIPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' Customer store code. It is the FromStore/FSCode key of the lookups and selects the store
    ''' printed as the customer.
    ''' </summary>
    Public Property FromStoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.ITIPrint.FromStoreCode
        Get
            Return Print_FromStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_FromStoreCode = value
        End Set
    End Property

    ''' <summary>
    ''' Stored for callers; CreatePrint does not read it.
    ''' </summary>
    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.ITIPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

End Class
