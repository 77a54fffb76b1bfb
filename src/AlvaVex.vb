' Builds a bill printout for one sales transaction, identified by store code, date, series and
' number, and returns it as a report object. The caller sets the properties first, because
' CreatePrint reads their backing fields directly. CreatePrint opens a connection and fetches the
' bill header, the bill lines and the store details as XML. It loads the lines into a DataSet for
' the report's row bindings and sums their amounts into the total cells. It then fills the seller
' and buyer blocks and loads the terms text. The ErrorCheck field records how far the method got,
' so a failure can report its stage, and the connection is closed on every exit path.
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Text
Imports Fennoren.Web.Help
Imports System.Data.SqlClient
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Imports System.Data.Common
Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Util4BillPrint
Imports DevExpress.XtraPrinting

Public Class AlvaVex
    Implements IISPrint

#Region "Variables"

    ''' <summary>
    ''' Backing fields for the IISPrint properties; CreatePrint reads these fields directly instead
    ''' of going through the properties.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Dim PrintResult As String = "1"

    ''' <summary>
    ''' Opened at the start of CreatePrint and closed in its Finally block, so it is only open while
    ''' a print is being built.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private ParentFolderName As String

    ''' <summary>
    ''' Holds the format text derived from the Precision attribute of whichever store node
    ''' CreatePrint last selected.
    ''' </summary>
    Private PrecisionText As String
    ''' <summary>
    ''' Raw XML returned for the buyer store; it is filled only when the bill header carries a
    ''' nonzero CustomerCode.
    ''' </summary>
    Private StoreDetail As String

    'for bal print
    Private ParamTable As Hashtable

    Private T As DCHeaderOtherInfo
    ''' <summary>
    ''' Stage marker that CreatePrint advances as it goes; the Catch block puts its last value into
    ''' the error message.
    ''' </summary>
    Dim ErrorCheck As String
    'for test printing
    Dim testprint As String = ""
    Dim teststorecode As Integer

#End Region

#Region "Properties"

    ''' <summary>
    ''' Each property only stores or returns its backing field with no validation, so CreatePrint
    ''' sees exactly the values the caller set.
    ''' </summary>
    Property StoreCode() As Integer Implements Shopaid.Interfaces.IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Property TransactionDate() As Date Implements Shopaid.Interfaces.IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As DateTime)
            Print_TransactionDate = value
        End Set
    End Property

    Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Property TransactionSeries() As String Implements Shopaid.Interfaces.IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Property Type() As String Implements Shopaid.Interfaces.IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Property FilePath() As String Implements Shopaid.Interfaces.IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Property Mode() As String Implements Shopaid.Interfaces.IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

#End Region

#Region "Functions"

    ''' <summary>
    ''' Returns the filled report, with its rows bound to an in-memory DataSet so the report no
    ''' longer needs the connection closed in Finally. Any failure is rethrown as an
    ''' ApplicationException that carries the stage and the message text of the original error.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IISPrint.CreatePrint
        Dim XmlDoc4Transation As New Xml.XmlDocument
        Dim Billedqty As Integer = AscW("A")
        Dim SNo As Integer
        Dim tt As Integer

        Dim itemAmount As Decimal = 0
        Dim SIAmount As Decimal = 0
        Dim ItemTax As Decimal = 0
        Dim ISAmt As Decimal = 0
        Dim storeBrandName As String
        Dim TaxAmt As Decimal = 0
        Dim ItemQuantity As Decimal = 0
        Dim PrePrintedGms As String
        Dim TotalGrossWt As Decimal = 0
        Dim tiTOTALNET As String
        Dim tiPURITY As String

        Dim TotalPDiscountAmount, GpriceTEMP, TotalMRPAmount, TotalDiscountAmount, SIGpriceTEMP, ItemMRP, ItemDiscount As Double
        Dim TotalPDiscountAmount4Minus, TotalMRPAmount4Minus, TotalDiscountAmount4Minus, ItemPuritywsgWeight As Double
        Try
            ErrorCheck = "1"
            Con = Helper.GetConnection
            ' The connection is opened only when it is not already open, so stage "2" is recorded
            ' only when this call opened it.
            If Con.State <> ConnectionState.Open Then
                Con.Open()
                ErrorCheck = "2"
            End If
            Dim oReport As New TelvaLio4IS

            ErrorCheck = "3"
            ParamTable = New Hashtable
            StoreCode = Print_StoreCode

            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)
            ' The printed bill number is the series followed by the number; for example, series
            ' "IS" with number 42 gives "IS42".
            Dim NewFNum As String = Print_TransactionSeries + CStr(Print_TransactionNumber)
            'changed for new stored procedure changes
            Dim XmlDoc4Billheader As String = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)

            ErrorCheck = "4"

            ErrorCheck = "5"

            ' The Information value of this setup row supplies the client folder that is used
            ' later to find the terms file.
            Dim oSetup As New Setup("SetupID=1", Con)

            ' Spaces are removed from the client name to form the folder, so "Client A" gives
            ' "/shopaid/logo/ClientA/billlogo.jpg".
            oReport.logoTelvaLio.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con).Replace(" ", "") & "/billlogo.jpg"

            Dim XmlDoc4PTQty As String = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)
            Dim PTQtyDoc As Xml.XmlDocument

            ' The helper returns either bill XML or some other text; the <BillInfo> tag tells the
            ' two apart, and any other text is thrown along with the procedure name.
            If XmlDoc4Billheader.Contains("<BillInfo>") = True Then
                XmlDoc4Transation = New Xml.XmlDocument
                XmlDoc4Transation.LoadXml(XmlDoc4Billheader)
            Else
                Throw New ApplicationException(XmlDoc4Billheader & " - ssp_BillCopyHeader4Print")
            End If

            Dim nodeQuanPTQty As Xml.XmlNode
            Dim rowsCollectionPTQty As Xml.XmlNodeList

            ErrorCheck = "7"

            ' The detail text gets the same check; it is parsed once here for the XPath totals and
            ' read again below into the DataSet used for binding.
            If XmlDoc4PTQty.Contains("<BillInfo>") = True Then
                PTQtyDoc = New Xml.XmlDocument
                PTQtyDoc.LoadXml(XmlDoc4PTQty)
                ErrorCheck = "7.1"
            Else
                ErrorCheck = "7.2"

                Throw New ApplicationException(XmlDoc4PTQty & " - ssp_BillCopyDetail4Print")
            End If

            ErrorCheck = "8"

            Dim XmlDoc4StoreDet As Xml.XmlDocument

            ' Store details are requested for every store code, zero included, since the
            ' sending store's header below reads them.
            Dim XmlDoc4StoreDetails As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)

            ' Store details must contain <StoreDetails>; otherwise the returned text becomes the
            ' error message.
            If XmlDoc4StoreDetails.Contains("<StoreDetails>") = True Then
                XmlDoc4StoreDet = New Xml.XmlDocument
                XmlDoc4StoreDet.LoadXml(XmlDoc4StoreDetails)
            Else
                Throw New ApplicationException(XmlDoc4StoreDetails & " - ssp_GetStoreDetails4PrintOut")
            End If

            ErrorCheck = "12"

            ErrorCheck = "9"

            ' Only the first Store node is used, and this variable is later pointed at the buyer
            ' store when CustomerCode is nonzero.
            Dim nodestorePTQty As Xml.XmlNode = XmlDoc4StoreDet.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            ErrorCheck = "10"

            Dim nodeHeader As Xml.XmlNode = XmlDoc4Transation.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            ErrorCheck = "11"

            ' ***************** Fetching Into the DataSet ****************** '

            Dim sR As New StringReader(XmlDoc4PTQty)
            ' ReadXml without a schema infers the tables from the element names, so the Product
            ' elements become the table that DataMember "Product" points to.
            Dim oDs As New DataSet("Products")
            oDs.ReadXml(sR)

            ErrorCheck = "13"

            Dim TotalSI As Double = oDs.Tables(0).Rows.Count

            Dim j As Integer
            Dim originalSNo As Integer

            ' Rows are renumbered in document order, so each component row must come after the
            ' billed item it belongs to. With billed SNo 3 followed by two components, those get
            ' "3.1" and "3.2", and j restarts at the next billed row. A component before any
            ' billed row gets "0.1". IsBilledItem is converted from its text value to Boolean.
            For Each dRow As DataRow In oDs.Tables(0).Rows
                If dRow("IsBilledItem") Then  'the original transaction
                    originalSNo = dRow("SNo")  'original is 3
                    j = 0
                Else
                    'component
                    j = j + 1
                    dRow("SNo") = originalSNo & "." & j  'component is may be 3.1 3.2 3.3 etc.
                End If
            Next

            ErrorCheck = "14"

            ' These are the same Product nodes that fill the DataSet, so the XPath totals and the
            ' bound rows describe the same lines.
            Dim rowsPTQty As Xml.XmlNodeList = PTQtyDoc.DocumentElement.SelectNodes("//BillInfo/Product")

            Dim TotalQuantitySum As Decimal = 0

            Dim ItemTotalRageWgtSum As Double = 0
            Dim ITEMTAMT As Double = 0
            ErrorCheck = "15"

            ' Val turns an empty attribute into 0, but a missing attribute raises an error that
            ' the outer Catch wraps. The unit amount is the sum of quantity times rate; for
            ' example, 2 × 50.5 plus 1 × 100 gives 201.
            For Each NODEPTQty As Object In rowsPTQty

                ItemTax += Val(NODEPTQty.Attributes("TaxAmount").value)
                ISAmt += Val(NODEPTQty.Attributes("TransactionAmount").value)
                ItemQuantity += Val(NODEPTQty.Attributes("Quantity").value)
                TotalPDiscountAmount += Val(NODEPTQty.Attributes("PDiscountAmt").value)
                TotalMRPAmount += Val(NODEPTQty.Attributes("MRP").value)
                TotalDiscountAmount += Val(NODEPTQty.Attributes("Discount").value)
                SIGpriceTEMP += Val(NODEPTQty.Attributes("Quantity").value) * Val(NODEPTQty.Attributes("Rate").value)

            Next
            ErrorCheck = "16"

            ' F2 writes two decimals, so a tax sum of 12.5 shows as "12.50"; each total is written
            ' to two cells that show the same value.
            oReport.cellGtax.Text = String.Format("{0:F2}", ItemTax)
            oReport.cellGtotal.Text = String.Format("{0:F2}", ISAmt)
            oReport.cellGtax1.Text = String.Format("{0:F2}", ItemTax)

            oReport.cellTotalUAmt.Text = String.Format("{0:F2}", SIGpriceTEMP)
            oReport.cellTotalUAmt1.Text = String.Format("{0:F2}", SIGpriceTEMP)


            oReport.CellGqty.Text = String.Format("{0:F2}", ItemQuantity)
            oReport.CellGqty1.Text = String.Format("{0:F2}", ItemQuantity)

            ' The grand total shown in words comes from the header's BillAmount, not from the
            ' summed line amounts; when that attribute is empty, the cell keeps whatever text the
            ' report layout gave it.
            If nodeHeader.Attributes("BillAmount") Is Nothing OrElse Trim(nodeHeader.Attributes("BillAmount").Value) = "" Then
            Else
                ' The attribute value is text, which the F2 pattern leaves as it is, so Val
                ' reads it as a number first.
                oReport.cellGtotal1.Text = String.Format("{0:F2}", Val(nodeHeader.Attributes("BillAmount").Value))
            End If
            ErrorCheck = "17"
            ' The words are built from the display text of cellGtotal1, so they follow BillAmount,
            ' or the layout text when BillAmount is blank.
            oReport.CellAmtWords.Text = Helper.AmountInWords(oReport.cellGtotal1.Text)

            Dim ogroup4Print As New OptionGroup("OptionGroupDescription = 'Bill'", Con)

            ErrorCheck = "18"

            Dim parameter4Print As New Shopaid.Data4Sql.OptionParameter("ParameterKey = 'BillFormat'", Con)

            ErrorCheck = "19"

            ' Single quotes in the series are doubled so the series stays inside the quoted
            ' literal of the filter.
            Dim oPrintavail As New Shopaid.Data4Sql.NumberSeries("SeriesName = '" & Replace(Print_TransactionSeries, "'", "''") & "'", Con)

            ErrorCheck = "20"

            ' This check and the next one are complementary: the brand name is used when it is
            ' non-blank, and the store name is used otherwise.
            If nodestorePTQty.Attributes("StoreBrandName") Is Nothing OrElse Trim(nodestorePTQty.Attributes("StoreBrandName").Value) = "" Then
            Else
                oReport.lblStoreBrandName.Text = nodestorePTQty.Attributes("StoreBrandName").Value
                oReport.CellStorenameEnd.Text = "For " + nodestorePTQty.Attributes("StoreBrandName").Value
            End If

            ' When the brand name is blank, the StoreName attribute is read without a null check,
            ' so a missing StoreName raises an error here.
            If nodestorePTQty.Attributes("StoreBrandName") Is Nothing OrElse Trim(nodestorePTQty.Attributes("StoreBrandName").Value) = "" Then
                oReport.lblStoreBrandName.Text = nodestorePTQty.Attributes("StoreName").Value
                oReport.CellStorenameEnd.Text = "For " + nodestorePTQty.Attributes("StoreName").Value

            Else

            End If

            ErrorCheck = "21"

            ErrorCheck = "22"

            ' The address is appended to the existing label text, so any layout text stays in
            ' front of it. With every part present it reads "A1, A2", then "A3, City - Pin", then
            ' "Phone : L  Fax : F", each on its own line.
            If nodestorePTQty.Attributes("Address1") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Address1").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += nodestorePTQty.Attributes("Address1").Value + ", "
            End If

            ErrorCheck = "23"

            If nodestorePTQty.Attributes("Address2") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Address2").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += nodestorePTQty.Attributes("Address2").Value + vbNewLine
            End If

            ErrorCheck = "24"

            If nodestorePTQty.Attributes("Address3") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Address3").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += nodestorePTQty.Attributes("Address3").Value + ", "
            End If

            ErrorCheck = "25"

            If nodestorePTQty.Attributes("CityName") Is Nothing OrElse Trim(nodestorePTQty.Attributes("CityName").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += nodestorePTQty.Attributes("CityName").Value
            End If

            ErrorCheck = "26"

            If nodestorePTQty.Attributes("Pincode") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Pincode").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += " - " + nodestorePTQty.Attributes("Pincode").Value + vbNewLine
            End If

            ErrorCheck = "27"

            If nodestorePTQty.Attributes("LandLine") Is Nothing OrElse Trim(nodestorePTQty.Attributes("LandLine").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += "Phone : " + nodestorePTQty.Attributes("LandLine").Value
            End If

            ErrorCheck = "28"

            If nodestorePTQty.Attributes("Fax") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Fax").Value) = "" Then
            Else
                oReport.lblStoreAddress.Text += "  Fax : " + nodestorePTQty.Attributes("Fax").Value + vbNewLine
            End If

            ErrorCheck = "29"

            ErrorCheck = "30"

            If nodestorePTQty.Attributes("TINNumber") Is Nothing OrElse Trim(nodestorePTQty.Attributes("TINNumber").Value) = "" Then
            Else
                oReport.lblStTIN.Text = nodestorePTQty.Attributes("TINNumber").Value
            End If

            ErrorCheck = "31"

            If nodestorePTQty.Attributes("CSTNumber") Is Nothing OrElse Trim(nodestorePTQty.Attributes("CSTNumber").Value) = "" Then
            Else
                oReport.lblStCST.Text = nodestorePTQty.Attributes("CSTNumber").Value
            End If

            ErrorCheck = "32"

            Dim tmpAdd = New StringBuilder
            Dim TmpStr As New StringBuilder

            Dim XmlDoc4CustDetails As Xml.XmlDocument
            Dim CutStoreCity As String

            ' A nonzero CustomerCode means the buyer is another store, and its details come from
            ' the same store procedure keyed by that code.
            If Val(nodeHeader.Attributes("CustomerCode").Value) <> 0 Then
                StoreDetail = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", nodeHeader.Attributes("CustomerCode").Value)

                If StoreDetail.Contains("<StoreDetails>") = True Then
                    XmlDoc4CustDetails = New Xml.XmlDocument
                    XmlDoc4CustDetails.LoadXml(StoreDetail)
                Else
                    Throw New ApplicationException(StoreDetail & "-" & "ssp_GetStoreDetails4PrintOut")
                End If

                ErrorCheck = "11"

                ' The seller node is replaced here, so the Precision read further down comes from
                ' the buyer store whenever this branch runs.
                nodestorePTQty = XmlDoc4CustDetails.SelectSingleNode("//StoreDetails/Store")

                ' CutStoreCity is assigned only in this branch and is read only under the same
                ' condition below.
                CutStoreCity = nodestorePTQty.Attributes("CityName").Value

            End If


            If Val(nodeHeader.Attributes("CustomerCode").Value) <> 0 Then
                Dim cName As String

                ' The buyer name falls back to StoreName when StoreBrandName is empty; this branch
                ' does not check either attribute for absence.
                If nodestorePTQty.Attributes("StoreBrandName").Value <> "" Then
                    cName = nodestorePTQty.Attributes("StoreBrandName").Value
                Else
                    cName = nodestorePTQty.Attributes("StoreName").Value
                End If
                oReport.lblBuystrore.Text = cName & vbNewLine

                If nodestorePTQty.Attributes("Address1") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Address1").Value) = "" Then
                Else
                    oReport.lbladd.Text = nodestorePTQty.Attributes("Address1").Value & vbNewLine
                End If

                If nodestorePTQty.Attributes("Address2") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Address2").Value) = "" Then
                Else
                    oReport.lbladd.Text += nodestorePTQty.Attributes("Address2").Value & vbNewLine
                End If

                If nodestorePTQty.Attributes("Address3") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Address3").Value) = "" Then
                Else
                    oReport.lbladd.Text += nodestorePTQty.Attributes("Address3").Value & vbNewLine
                End If

                If nodestorePTQty.Attributes("Mobile") Is Nothing OrElse Trim(nodestorePTQty.Attributes("Mobile").Value) = "" Then
                Else
                    oReport.lblContact.Text = (nodestorePTQty.Attributes("Mobile").Value)
                End If

                ' City and pincode are joined as "City - Pin", and the Pincode attribute is read
                ' without a null check.
                If CutStoreCity <> "" Then
                    oReport.lbladd.Text += CutStoreCity + " - " + nodestorePTQty.Attributes("Pincode").Value
                End If

                If nodestorePTQty.Attributes("TINNumber") Is Nothing OrElse Trim(nodestorePTQty.Attributes("TINNumber").Value) = "" Then
                Else
                    oReport.lblTIN.Text = nodestorePTQty.Attributes("TINNumber").Value & vbNewLine
                End If

                If nodestorePTQty.Attributes("CSTNumber") Is Nothing OrElse Trim(nodestorePTQty.Attributes("CSTNumber").Value) = "" Then
                Else
                    oReport.lblCST.Text = nodestorePTQty.Attributes("CSTNumber").Value
                End If
            End If
            ErrorCheck = "43"

            Dim SQft As String = Helper.GetPrecision4Trans()
            ' This format text is passed to the Rate, Tax, TaxAmount and TransactionAmount
            ' bindings below; SNo, name, weight, quantity and BillAmount are bound without a
            ' format.
            Dim prectext As String = Helper.GetPrecision4Reports()

            ErrorCheck = "44"
            oReport.lblISNo.Text = NewFNum
            ErrorCheck = "45"

            Dim OrderRef As String = ""
            Dim BuyerOrdNo As String = ""

            ' A blank or missing OrderReference leaves OrderRef empty, which skips the parsing
            ' that follows.
            If Not (nodeHeader.Attributes("OrderReference") Is Nothing OrElse Trim(nodeHeader.Attributes("OrderReference").Value) = "") Then
                OrderRef = nodeHeader.Attributes("OrderReference").Value
            End If

            ErrorCheck = "46"
            ' The reference is split on ";" and the first part is taken as the buyer order number
            ' only when there are at least two parts. Any error in this block is swallowed so that
            ' printing continues.
            Try
                If OrderRef <> "" Then
                    OrderRef.Replace(" ", "")
                    Dim SplitOrderRef() As String = OrderRef.Split(";")

                    If SplitOrderRef.Length > 1 Then
                        BuyerOrdNo = SplitOrderRef(0)
                        Dim strBOrdDate As String = SplitOrderRef(1)
                    End If
                End If
            Catch ex As Exception

            End Try

            ErrorCheck = "47"
            ' The date is printed with a two-digit day and month followed by the four-digit year.
            oReport.lblISDate.Text = Format(Print_TransactionDate, "dd/MM/yyyy")

            ' This commits the SNo renumbering so the DataSet has no pending row changes when it
            ' is bound.
            oDs.AcceptChanges()
            ErrorCheck = "58"
            oReport.DataSource = oDs
            oReport.DataMember = "Product"

            ErrorCheck = "59"


            ' Each binding path is the table name followed by the column name, so it works only
            ' because ReadXml named the table "Product" after the detail elements.
            oReport.cellSno.DataBindings.Add("Text", oDs, "Product.SNo")
            oReport.cellGoods.DataBindings.Add("Text", oDs, "Product.ProductFullName")
            oReport.CellGms.DataBindings.Add("Text", oDs, "Product.Weight")
            oReport.cellQuantity.DataBindings.Add("Text", oDs, "Product.Quantity")
            oReport.cellRate.DataBindings.Add("Text", oDs, "Product.Rate", prectext)
            oReport.cellUnitAmt.DataBindings.Add("Text", oDs, "Product.BillAmount")
            oReport.CellVatDesc.DataBindings.Add("Text", oDs, "Product.Tax", prectext)
            oReport.cellTax.DataBindings.Add("Text", oDs, "Product.TaxAmount", prectext)
            oReport.celltotal.DataBindings.Add("Text", oDs, "Product.TransactionAmount", prectext)
            ErrorCheck = "60"

            ErrorCheck = "61"

            ' The cell text written above in F2 form is converted back to Double by the language's
            ' implicit string conversion.
            Dim tiTRANSAMTTOTAL As Double = oReport.cellGtotal.Text
            ErrorCheck = "62"
            Dim tiTRANSTAXTOTAL As Double = oReport.cellGtax.Text
            ErrorCheck = "63"
            Dim tiNETTOTAL As Double = tiTRANSAMTTOTAL - tiTRANSTAXTOTAL
            If nodeHeader.Attributes("AdditionalInformation") Is Nothing OrElse Trim(nodeHeader.Attributes("AdditionalInformation").Value) = "" Then
            Else
                oReport.CellRemarks.Text = nodeHeader.Attributes("AdditionalInformation").Value
            End If
            ErrorCheck = "71"

            ErrorCheck = "73"

            ' The round-off text is shown exactly as the header supplies it, with no number
            ' formatting.
            If nodeHeader.Attributes("ROD") Is Nothing OrElse Trim(nodeHeader.Attributes("ROD").Value) = "" Then
            Else
                oReport.lblRoundOff.Text = nodeHeader.Attributes("ROD").Value
            End If

            ' CInt requires a numeric Precision attribute on the selected store node; a missing or
            ' non-numeric value raises an error that the Catch wraps.
            PrecisionText = Helper.GetPrecision4FormatFnc(CInt(nodestorePTQty.Attributes("Precision").Value))

            ErrorCheck = "74"

            ' A store-specific terms file named after the store code, such as Terms/12.rtf for
            ' store 12, takes priority over the shared Terms.rtf. If neither exists, the terms
            ' label is left as it is. This needs HttpContext.Current, so it only works during a
            ' web request.
            If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/ispages/bills/" + oSetup.Information.Replace(" ", "") + "/Terms/" + Print_StoreCode.ToString + ".rtf")) Then
                oReport.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/ispages/bills/" + oSetup.Information.Replace(" ", "") + "/Terms/" + Print_StoreCode.ToString + ".rtf"))
            ElseIf System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/ispages/bills/" + oSetup.Information.Replace(" ", "") + "/Terms/Terms.rtf")) Then
                oReport.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/ispages/bills/" + oSetup.Information.Replace(" ", "") + "/Terms/Terms.rtf"))
            End If

            ErrorCheck = "75"

            Return oReport

        Catch ex As Exception
            ' Only the stage and the original message text are carried over. The stage value "11"
            ' is set in two places, after the header lookup and in the buyer-store branch.
            Throw New ApplicationException("Error At : " & ErrorCheck & "     Error : " & ex.Message)
        Finally
            ' This runs after both the Return and the throw, so the connection is released whether
            ' the print succeeds or fails.
            If Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try

    End Function

#End Region

End Class
