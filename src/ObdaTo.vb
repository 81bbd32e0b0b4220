' Builds a printable GST bill for one stored sale or return as a DevExpress XtraReports report.
' The caller sets the store code, terminal number, transaction date, series, number and type
' through the properties and then calls CreatePrint. CreatePrint opens the shared connection and
' gathers the bill header, line items, store and customer details, payments and tax breakup
' through stored procedures and helper calls. It writes all of these into a new BillReport and
' returns it. GETCustomerXML reads the shared Con field, so it works only while CreatePrint has
' that connection open, and CreatePrint closes the connection in its Finally block. CreatePrint
' also overwrites the Type value with the heading it prints.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Help
Imports System.Text
Imports System.Xml
Imports System.IO
Imports System.Data.Common
Imports Fennoren.Web.Util4BillPrint
Imports DevExpress.XtraPrinting
Public Class ObdaTo
    Implements Fennoren.Shopaid.Interfaces.IBillPrint
    ''' <summary>
    ''' Passed as the store code to each procedure call, the option lookups and the Store object,
    ''' and used as the file name of the store's own terms file.
    ''' </summary>
    Private Print_StoreCode As Integer
    ''' <summary>
    ''' Read only by the tax breakup call.
    ''' </summary>
    Private Print_TerminalNumber As Integer
    ''' <summary>
    ''' Together with the series and number, this identifies the bill in the header, detail, payment
    ''' and tax breakup calls.
    ''' </summary>
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    ''' <summary>
    ''' Read as input to choose between the copy and original headings, then replaced by the heading
    ''' text itself.
    ''' </summary>
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    ''' <summary>
    ''' Shared by CreatePrint and GETCustomerXML. CreatePrint opens it and closes it in its Finally
    ''' block.
    ''' </summary>
    Dim Con As DbConnection
    ''' <summary>
    ''' Holds the command created last, either by GETCustomerXML or by the payment query.
    ''' CreatePrint's Finally block disposes whichever one it holds.
    ''' </summary>
    Dim Cmd As DbCommand
    Dim rdr As DbDataReader

    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    ''' <summary>
    ''' After CreatePrint runs, this returns the printed heading, such as "Tax Invoice Copy", rather
    ''' than the value the caller set.
    ''' </summary>
    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the filled report as Object. It opens the connection, loads the header XML and
    ''' detail rows (failing if either is missing), then the store details and precision formats,
    ''' and fills the store, bill, customer, product, payment and tax breakup sections before the
    ''' terms and remarks. Every failure leaves as an ApplicationException that carries StepMark,
    ''' and the connection is closed on both success and failure.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IBillPrint.CreatePrint
        Dim daTran As DbDataAdapter = Nothing
        Dim xmlBillHead As XmlNode
        Dim xmlStoreDoc As XmlDocument = Nothing
        Dim xmlBillDoc As XmlDocument = Nothing
        Dim xmlCustomerDetail As XmlNode
        Dim xmlDocument4CustInfo As XmlDocument
        Dim xmlBody4CustInfo As String
        Dim dsTran As DataSet
        Dim dsBillpayments As DataSet
        ' StepMark records which step was reached. It is set to "1", "2", … "1005", "997" and so
        ' on as the method runs, and each catch block appends it to the error text so a failure
        ' can be traced to a step. The values are labels, not an order.
        Dim StepMark As String = ""
        ' Read from the header's TaxType attribute. Types 1 and 3 print the CGST and SGST/UTGST
        ' columns, type 2 prints the IGST columns, and type 0 only sets the breakup heading.
        Dim TaxType As Integer
        ' These three totals and the GST totals below are summed in the product loop from the
        ' rounded, positive row values.
        Dim TotalGross As Double
        Dim TotalQty, TotalDisc As Double

        Dim ParamTable As Hashtable
        Dim TPFlag As Integer
        Dim EncryptFlag As Integer
        ' Series followed by number with no separator, so series "A" and number 125 print as A125.
        Dim BillNo As String

        Dim StoreDetailsText As String
        ' Both are read from the header and decide the printed heading.
        Dim TransactionValidity, TransId As Integer

        Dim RowIndex As Integer
        ' A new report is created on each call, so the data bindings added below are never added
        ' twice to one report.
        Dim BillReport As RWBill4LorvifenWS
        Dim PrecisionValue As String
        Dim QtyPrecision As String
        Dim Decimal4Transaction As String
        Dim Decimal4Reports As String

        Dim StoreInfoNode As XmlNode
        Dim ClientName As String = ""
        Dim BrandName As String
        Dim CustomerCode As String
        ' Totals printed under the tax columns. They start at zero and grow once per product row.
        Dim TotalCGST As Double = 0
        Dim TotalSGST As Double = 0
        Dim TotalIGST As Double = 0
        Dim TotalCess As Double = 0
        Dim TotalTaxValue As Double = 0
        ' Used twice: first it builds the store address block, then it is emptied and builds the
        ' payment summary.
        Dim Strb As New StringBuilder
        Try
            ParamTable = New Hashtable
            Dim DetailParamTable As Hashtable = New Hashtable
            'connection
            StepMark = "1"
            ' Open is called only when the connection is not already open, because opening an open
            ' connection throws.
            Con = Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ' The header and detail calls take the same four keys. The detail call needs its own
            ' table because it also carries Mode 1. ParamTable is rebuilt later with different
            ' keys for the tax breakup.
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            BillNo = Print_TransactionSeries & Print_TransactionNumber
            ' The helper returns text, and only text holding <BillInfo> is accepted as a header.
            ' That check runs after the detail call.
            Dim BillHeaderText As String = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            DetailParamTable.Add("BDate", Print_TransactionDate)
            DetailParamTable.Add("BSeries", Print_TransactionSeries)
            DetailParamTable.Add("BNumber", Print_TransactionNumber)
            DetailParamTable.Add("SCode", Print_StoreCode)
            ' The detail rows come from mode 1 of the procedure, which is the mode the "No Record
            ' on mode 1" message refers to.
            DetailParamTable.Add("Mode", 1)
            dsTran = New DataSet
            ' Fills dsTran with the line items. Its first table is the one the product loop edits
            ' and the report binds.
            Helper.GetResult(Con, DetailParamTable, "ssp_BillCopyDetail4Print", True, Nothing, dsTran, Nothing, Nothing)
            StepMark = "2"
            ' Any other text from the helper, such as an error message, becomes the exception
            ' message with the procedure name appended.
            If Not BillHeaderText.Contains("<BillInfo>") Then
                Throw New System.ApplicationException(BillHeaderText & " - " & "ssp_BillCopyHeader4Print")
            End If
            xmlBillDoc = New XmlDocument
            xmlBillDoc.LoadXml(BillHeaderText)

            ' A bill with no detail rows throws here instead of printing an empty product table.
            If dsTran.Tables.Count > 0 AndAlso dsTran.Tables(0).Rows.Count > 0 Then
            Else
                Throw New System.ApplicationException("No Record on mode 1 - " & "ssp_BillCopyDetail4Print")
            End If

            EncryptFlag = Helper.GetOptionValue4ParamKey("EncryptMobile&Email", Print_StoreCode, Con, Nothing)

            TPFlag = Helper.GetOptionValue4ParamKey("GSTPrintConfigColumn", Print_StoreCode, Con, Nothing)
            StepMark = "3"
            ' Store details are fetched for every store code. The store node read below comes
            ' from this document.
            StoreDetailsText = BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            ' Same test as for the header: text without <StoreDetails> is treated as an error
            ' message and thrown.
            If StoreDetailsText.Contains("<StoreDetails>") Then
                xmlStoreDoc = New XmlDocument
                xmlStoreDoc.LoadXml(StoreDetailsText)
            Else
                Throw New System.ApplicationException(StoreDetailsText & " - " & "ssp_GetStoreDetails4PrintOut")
            End If
            ' The filter string is built from the store code, for example "StoreCode=12". The
            ' store's Precision sets the money format used below.
            Dim Stor As New Fennoren.Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            ' PrecisionValue is the format string passed to Format for money values.
            ' Decimal4Reports is the format string given to the report bindings.
            PrecisionValue = Helper.GetPrecision4FormatFnc(Stor.Precision)
            QtyPrecision = Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode, False, Nothing, False, Nothing)
            Decimal4Transaction = Helper.GetPrecision4Trans()
            Decimal4Reports = Helper.GetPrecision4Reports()
            StepMark = "4"

            ' The XPath lookups start with //, so the node is found anywhere in the document. If
            ' the node, or any attribute read from it later, is absent, .Value on Nothing throws
            ' NullReferenceException, which the general catch turns into an ApplicationException
            ' with the current StepMark.
            StoreInfoNode = xmlStoreDoc.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ClientName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
            xmlBillHead = xmlBillDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            ' Attribute values are strings. TaxType converts to Integer on assignment, so a
            ' non-numeric value throws here.
            CustomerCode = xmlBillHead.Attributes("CustomerCode").Value
            TaxType = xmlBillHead.Attributes("TaxType").Value

            ' The empty-string test must come before the numeric comparison. With late
            ' binding, CustomerCode <> 0 converts the string to a number, and "" would fail that
            ' conversion. AndAlso stops at the first False, so "" never gets that far.
            If CustomerCode <> "" AndAlso CustomerCode <> 0 AndAlso CustomerCode IsNot Nothing Then
                ' The returned text must hold <CustomerInfo>. Anything else is treated as an error
                ' message from the customer procedure.
                xmlBody4CustInfo = GETCustomerXML(CustomerCode)
                If xmlBody4CustInfo.Contains("<CustomerInfo>") = False Then
                    Throw New System.ApplicationException(xmlBody4CustInfo & " - " & "ssp_GetCustomerDetails4Print")
                End If
                xmlDocument4CustInfo = New XmlDocument
                xmlDocument4CustInfo.LoadXml(xmlBody4CustInfo)
            Else
                ' For a bill with no customer, an all-blank CustomerDetails node is loaded so that
                ' xmlCustomerDetail is never Nothing. The customer section below is skipped under
                ' the same condition, so these blanks never print.
                xmlBody4CustInfo = "<CustomerInfo>" & _
                            "<CustomerDetails CustomerNameCode='' CustomerCode='' CustomerName='' GenderName='' CustomerGroupName='' AlternateCode='' CAAddress1='' CAAddress2='' CAAddress3='' CAPinCode='' CAAreaName='' CACityName='' CAStateName='' CountryName='' CALandLine='' CAMobile='' CAFax='' CAEmail='' CARemarks='' DLNumber='' DLNumber2='' CSTNumber='' TINNumber='' BankName='' TransportName='' DocByName='' AgentName='' BAAddress1='' BAAddress2='' BAAddress3='' BAPinCode='' BACity='' BAMobile='' DAAddressOption='' DAAddress1='' DAAddress2='' DAAddress3='' DACity='' DAPinCode='' DALandLine='' DAMobile='' CreditDays='' PaymentTerms='' ClosingBalance='' CACity='' BACityName='' DACityName=''/>" & _
                             "</CustomerInfo>"

                xmlDocument4CustInfo = New XmlDocument
                xmlDocument4CustInfo.LoadXml(xmlBody4CustInfo)
            End If
            StepMark = "5"

            'Customer Info
            xmlCustomerDetail = xmlDocument4CustInfo.DocumentElement.SelectSingleNode("//CustomerInfo/CustomerDetails")
            ' Stays empty until the payment query fills it further down.
            dsBillpayments = New DataSet
            StepMark = "6"

            'Store Info
            If StoreInfoNode.Attributes("StoreBrandName").Value <> "" Then
                BrandName = StoreInfoNode.Attributes("StoreBrandName").Value
            Else
                BrandName = StoreInfoNode.Attributes("StoreName").Value
            End If

            BillReport = New RWBill4LorvifenWS

            ' Sets the state-tax column labels. For tax type 0, or any value outside 1 to 3, the
            ' labels keep their designed text at this point.
            If TaxType = 1 Then
                BillReport.XrTableCell34.Text = "SGST"
                BillReport.lblUTGST.Text = "SGST"
            ElseIf TaxType = 2 Then
                BillReport.XrTableCell34.Text = "SGST"
                BillReport.lblUTGST.Text = "SGST"
            ElseIf TaxType = 3 Then
                BillReport.XrTableCell34.Text = "UTGST"
                BillReport.lblUTGST.Text = "UTGST"
            End If
            BillReport.cellStrBrName.Text = BrandName
            StepMark = "7"

            ' Each address part is skipped when it is empty or "0", and each printed part ends
            ' with a comma and a line break.
            If StoreInfoNode.Attributes("Address1").Value = "" OrElse StoreInfoNode.Attributes("Address1").Value = "0" Then
            Else
                Strb.Append(StoreInfoNode.Attributes("Address1").Value & "," & vbCrLf)
            End If
            If StoreInfoNode.Attributes("Address2").Value = "" OrElse StoreInfoNode.Attributes("Address2").Value = "0" Then
            Else
                Strb.Append(StoreInfoNode.Attributes("Address2").Value & "," & vbCrLf)
            End If
            If StoreInfoNode.Attributes("Address3").Value = "" OrElse StoreInfoNode.Attributes("Address3").Value = "0" Then
            Else
                Strb.Append(StoreInfoNode.Attributes("Address3").Value & "," & vbCrLf)
            End If

            ' City and pin code print together as "City - Pin." only when both are set, and the
            ' city prints alone otherwise. A pin code without a city is not printed. For example,
            ' CityName "Town" and Pincode "600001" give "Town - 600001.".
            If StoreInfoNode.Attributes("CityName").Value <> "" AndAlso StoreInfoNode.Attributes("CityName").Value <> "0" And StoreInfoNode.Attributes("Pincode").Value <> "" AndAlso StoreInfoNode.Attributes("Pincode").Value <> "0" Then
                Strb.Append(StoreInfoNode.Attributes("CityName").Value & " - " & StoreInfoNode.Attributes("Pincode").Value & "." & vbCrLf)
            ElseIf StoreInfoNode.Attributes("CityName").Value <> "" AndAlso StoreInfoNode.Attributes("CityName").Value <> "0" Then
                Strb.Append(StoreInfoNode.Attributes("CityName").Value & "." & vbCrLf)
            End If

            ' State and country print only when both are set, as "State , Country".
            If StoreInfoNode.Attributes("StateName").Value <> "" AndAlso StoreInfoNode.Attributes("StateName").Value <> "0" And StoreInfoNode.Attributes("CountryName").Value <> "" AndAlso StoreInfoNode.Attributes("CountryName").Value <> "0" Then
                Strb.Append(StoreInfoNode.Attributes("StateName").Value & " , " & StoreInfoNode.Attributes("CountryName").Value & vbCrLf)
            End If

            ' Mobile and landline share one line when both are set, and each prints alone with its
            ' own label otherwise. With neither set, no line is added. The blank line that follows
            ' is added in every case and separates the phone line from fax and email.
            If StoreInfoNode.Attributes("Mobile").Value <> "" AndAlso StoreInfoNode.Attributes("Mobile").Value <> "0" And StoreInfoNode.Attributes("LandLine").Value <> "" AndAlso StoreInfoNode.Attributes("LandLine").Value <> "0" Then
                Strb.Append("Mobile : " & StoreInfoNode.Attributes("Mobile").Value & " , Telephone No : " & StoreInfoNode.Attributes("LandLine").Value & vbCrLf)
            ElseIf StoreInfoNode.Attributes("Mobile").Value <> "" AndAlso StoreInfoNode.Attributes("Mobile").Value <> "0" Then
                Strb.Append("Mobile : " & StoreInfoNode.Attributes("Mobile").Value & vbCrLf)
            ElseIf StoreInfoNode.Attributes("LandLine").Value <> "" AndAlso StoreInfoNode.Attributes("LandLine").Value <> "0" Then
                Strb.Append("Telephone No : " & StoreInfoNode.Attributes("LandLine").Value & vbCrLf)
            End If
            Strb.Append(vbCrLf)
            If StoreInfoNode.Attributes("Fax").Value <> "" AndAlso StoreInfoNode.Attributes("Fax").Value <> "0" And StoreInfoNode.Attributes("Email").Value <> "" AndAlso StoreInfoNode.Attributes("Email").Value <> "0" Then
                Strb.Append("Fax : " & StoreInfoNode.Attributes("Fax").Value & " , Email : " & StoreInfoNode.Attributes("Email").Value & vbCrLf)
            ElseIf StoreInfoNode.Attributes("Fax").Value <> "" AndAlso StoreInfoNode.Attributes("Fax").Value <> "0" Then
                Strb.Append("Fax : " & StoreInfoNode.Attributes("Fax").Value & vbCrLf)
            ElseIf StoreInfoNode.Attributes("Email").Value <> "" AndAlso StoreInfoNode.Attributes("Email").Value <> "0" Then
                Strb.Append("Email :  " & StoreInfoNode.Attributes("Email").Value & vbCrLf)
            End If

            ' The store's GSTIN comes from the bill header, while the CIN comes from the store
            ' node.
            If xmlBillHead.Attributes("StoreGSTIN").Value <> "" Then
                Strb.Append("GSTIN: " & xmlBillHead.Attributes("StoreGSTIN").Value & vbCrLf)
            End If

            If StoreInfoNode.Attributes("CIN").Value <> "" Then
                Strb.Append("CIN: " & StoreInfoNode.Attributes("CIN").Value & vbCrLf)
            End If
            StepMark = "8"

            BillReport.lblStoreAdd.Text = Strb.ToString()

            'Bill Info
            TransactionValidity = xmlBillHead.Attributes("TransactionValidity").Value
            TransId = xmlBillHead.Attributes("TransId").Value
            ' The check ignores case. For example, Type "Bill Copy" with TransId 1 and
            ' TransactionValidity 0 gives "Tax Invoice Copy". TransactionValidity 1 gives "Tax
            ' Invoice CANCELLED" whether or not the type held "copy".
            If Print_Type.ToLower.Contains("copy") Then
                If TransId = 1 Then
                    Print_Type = IIf(TransactionValidity = 1, "Tax Invoice CANCELLED", "Tax Invoice Copy")
                ElseIf TransId = 2 Then
                    Print_Type = IIf(TransactionValidity = 1, "Sales Return / Credit Note CANCELLED", "Sales Return / Credit Note Copy")
                End If
            Else
                If TransId = 1 Then
                    Print_Type = IIf(TransactionValidity = 1, "Tax Invoice CANCELLED", "Tax Invoice")
                ElseIf TransId = 2 Then
                    Print_Type = IIf(TransactionValidity = 1, "Sales Return / Credit Note CANCELLED", "Sales Return / Credit Note")
                End If
            End If
            ' ClientName is recomputed as the brand name when one is set, otherwise the client
            ' name from setup.
            ClientName = ""
            If StoreInfoNode.Attributes("StoreBrandName").Value <> "" Then
                ClientName = StoreInfoNode.Attributes("StoreBrandName").Value
            Else
                ClientName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If
            ' The heading stacks the name over the bill type with line breaks around them. For
            ' example, "Brand" and "Tax Invoice" print as an empty line, then Brand, then Tax
            ' Invoice.
            BillReport.cellHead.Text = vbCrLf & ClientName & vbCrLf & Print_Type & vbCrLf
            StepMark = "9"

            'Customer Info
            Dim sbbadd, sbpodadd As StringBuilder
            ' Uses the same condition as the customer fetch above, so the customer name, address
            ' and delivery details print only when a customer code was given.
            If CustomerCode <> "" AndAlso CustomerCode <> 0 Then
                BillReport.lblCustomerName.Text = xmlCustomerDetail.Attributes("CustomerName").Value
                sbbadd = New StringBuilder
                sbpodadd = New StringBuilder
                If xmlCustomerDetail.Attributes("CAAddress1").Value <> "" AndAlso xmlCustomerDetail.Attributes("CAAddress1").Value <> "0" Then
                    sbbadd.Append(xmlCustomerDetail.Attributes("CAAddress1").Value & "," & vbCrLf)
                End If
                If xmlCustomerDetail.Attributes("CAAddress2").Value <> "" AndAlso xmlCustomerDetail.Attributes("CAAddress2").Value <> "0" Then
                    sbbadd.Append(xmlCustomerDetail.Attributes("CAAddress2").Value & "," & vbCrLf)
                End If
                If xmlCustomerDetail.Attributes("CAAddress3").Value <> "" AndAlso xmlCustomerDetail.Attributes("CAAddress3").Value <> "0" Then
                    sbbadd.Append(xmlCustomerDetail.Attributes("CAAddress3").Value & "," & vbCrLf)
                End If
                If xmlCustomerDetail.Attributes("CACityName").Value <> "" AndAlso xmlCustomerDetail.Attributes("CACityName").Value <> "0" Then
                    ' The pin code is appended only after a city and has no empty check of its
                    ' own, so an empty pin prints as "City - ".
                    sbbadd.Append(xmlCustomerDetail.Attributes("CACityName").Value & " - " & xmlCustomerDetail.Attributes("CAPinCode").Value & vbCrLf)
                End If
                If xmlCustomerDetail.Attributes("CAMobile").Value <> "" AndAlso xmlCustomerDetail.Attributes("CAMobile").Value <> "0" Then
                    sbbadd.Append(xmlCustomerDetail.Attributes("CAMobile").Value & "," & vbCrLf)
                End If
                If xmlCustomerDetail.Attributes("CALandLine").Value <> "" AndAlso xmlCustomerDetail.Attributes("CALandLine").Value <> "0" Then
                    sbbadd.Append(xmlCustomerDetail.Attributes("CALandLine").Value & vbCrLf)
                End If
                ' The customer's GSTIN is read from the bill header's GSTNumber and trimmed. It
                ' does not come from the customer record.
                If xmlBillHead.Attributes("GSTNumber").Value <> "" Then
                    sbbadd.Append("GSTIN:" & Trim(xmlBillHead.Attributes("GSTNumber").Value) & vbCrLf)
                End If
                If xmlCustomerDetail.Attributes("CIN").Value <> "" AndAlso xmlCustomerDetail.Attributes("CIN").Value <> "0" Then
                    sbbadd.Append(xmlCustomerDetail.Attributes("CIN").Value)
                End If

                BillReport.lblAddress1.Text = sbbadd.ToString()

                ' When both values are set, the cell shows ": PODStateName & PODState". When
                ' neither is set, the cell keeps its designed text.
                Dim ShipState, PODState As String
                ShipState = xmlBillHead.Attributes("PODStateName").Value
                PODState = xmlBillHead.Attributes("PODState").Value
                If ShipState <> "" AndAlso ShipState <> "0" AndAlso PODState <> "" AndAlso PODState <> "0" Then
                    BillReport.cellPlaceOfSupply.Text = ": " & ShipState & " & " & PODState
                ElseIf ShipState <> "" AndAlso ShipState <> "0" Then
                    BillReport.cellPlaceOfSupply.Text = ": " & ShipState
                ElseIf PODState <> "" AndAlso PODState <> "0" Then
                    BillReport.cellPlaceOfSupply.Text = ": " & PODState
                End If

                ' Delivery address parts come from the bill header. Each part is skipped when it
                ' is empty or "0", and each printed part ends with a comma and a line break, the
                ' last one included.
                sbpodadd = New StringBuilder
                If xmlBillHead.Attributes("PODAddress1").Value <> "" AndAlso xmlBillHead.Attributes("PODAddress1").Value <> "0" Then
                    sbpodadd.Append(Trim(xmlBillHead.Attributes("PODAddress1").Value) & "," & vbCrLf)
                End If
                If xmlBillHead.Attributes("PODAddress2").Value <> "" AndAlso xmlBillHead.Attributes("PODAddress2").Value <> "0" Then
                    sbpodadd.Append(xmlBillHead.Attributes("PODAddress2").Value & "," & vbCrLf)
                End If
                If xmlBillHead.Attributes("PODAddress3").Value <> "" AndAlso xmlBillHead.Attributes("PODAddress3").Value <> "0" Then
                    sbpodadd.Append(xmlBillHead.Attributes("PODAddress3").Value & "," & vbCrLf)
                End If
                If xmlBillHead.Attributes("PODPinCode").Value <> "" AndAlso xmlBillHead.Attributes("PODPinCode").Value <> "0" Then
                    sbpodadd.Append(xmlBillHead.Attributes("PODPinCode").Value & "," & vbCrLf)
                End If
                If xmlBillHead.Attributes("PODStateName").Value <> "" AndAlso xmlBillHead.Attributes("PODStateName").Value <> "0" Then
                    sbpodadd.Append(xmlBillHead.Attributes("PODStateName").Value & "," & vbCrLf)
                End If
                BillReport.cellDaName.Text = sbpodadd.ToString()
            End If
            StepMark = "1005"

            'Bill Header Info
            BillReport.lblInvoiceNo.Text = BillNo
            ' The date prints as dd-MM-yyyy, followed by a space and the BillTime text. A blank
            ' BillDate1 leaves the label as designed. CDate parses with the current culture, so
            ' the stored date text must match that culture.
            If xmlBillHead.Attributes("BillDate1").Value.Trim <> "" Then
                BillReport.lblDate.Text = CDate(xmlBillHead.Attributes("BillDate1").Value).ToString("dd-MM-yyyy") & " " & xmlBillHead.Attributes("BillTime").Value
            End If
            BillReport.lblAmtInWords.Text = Helper.AmountInWords(xmlBillHead.Attributes("BillAmount").Value)
            StepMark = "14"

            'Products
            BillReport.DataSource = dsTran
            BillReport.DataMember = "Product"
            Dim iSNo As Integer = 0
            ' SiNo and SellPrice are not in the procedure result, so they are added before the
            ' loop fills them. dsTran is new on each call, so the columns are never added twice.
            Dim columnSiNo As DataColumn = New DataColumn("SiNo", GetType(Integer))
            Dim dr As DataRow
            dsTran.Tables(0).Columns.Add(columnSiNo)
            Dim columnSellPrice As DataColumn = New DataColumn("SellPrice", GetType(Decimal))
            dsTran.Tables(0).Columns.Add(columnSellPrice)

            ' Each row is made positive with Math.Abs and rounded by formatting with
            ' PrecisionValue before the totals are summed. The totals therefore add the same
            ' rounded figures the rows print. For example, Quantity -2 becomes 2 and adds 2 to
            ' TotalQty.
            For Each dr In dsTran.Tables(0).Rows

                iSNo = iSNo + 1

                dr("SiNo") = iSNo
                dr("Quantity") = Math.Abs(CDbl(dr("Quantity")))
                dr("Discount1") = Format(Math.Abs(CDbl(dr("Discount1"))), PrecisionValue)
                dr("GrossAmount") = Format(Math.Abs(CDbl(dr("GrossAmount"))), PrecisionValue)
                dr("CGSTAmount") = Format(Math.Abs(CDbl(dr("CGSTAmount"))), PrecisionValue)
                dr("SGSTAmount") = Format(Math.Abs(CDbl(dr("SGSTAmount"))), PrecisionValue)
                dr("CESSAmount") = Format(Math.Abs(CDbl(dr("CESSAmount"))), PrecisionValue)
                dr("TaxAmount") = Format(Math.Abs(CDbl(dr("TaxAmount"))), PrecisionValue)
                dr("TransactionAmount") = Format(Math.Abs(CDbl(dr("TransactionAmount"))), PrecisionValue)
                ' The price is the line amount divided by the quantity, both already positive. For
                ' example, TransactionAmount 250 and Quantity 2 give 125, formatted with
                ' PrecisionValue. Quantity must be non-zero for a meaningful price.
                dr("SellPrice") = Format(CDbl(dr("TransactionAmount")) / CDbl(dr("Quantity")), PrecisionValue)
                TotalCGST = TotalCGST + CDbl(dr("CGSTAmount"))
                TotalSGST = TotalSGST + CDbl(dr("SGSTAmount"))
                TotalIGST = TotalIGST + CDbl(dr("CGSTAmount"))
                TotalCess = TotalCess + CDbl(dr("CESSAmount"))
                TotalTaxValue = TotalTaxValue + CDbl(dr("TaxAmount"))
                TotalQty = TotalQty + CDbl(dr("Quantity"))
                TotalDisc = TotalDisc + CDbl(dr("Discount1"))
                TotalGross = TotalGross + CDbl(dr("GrossAmount"))
            Next
            BillReport.DataSource = dsTran
            BillReport.DataMember = "Product"
            ' Column names here must match the detail procedure's result or the two columns added
            ' above.
            BillReport.cellSno.DataBindings.Add("Text", dsTran, "Product.SiNo")
            BillReport.cellArticle.DataBindings.Add("Text", dsTran, "Product.AlternateProductCodes")
            BillReport.cellHSN.DataBindings.Add("Text", dsTran, "Product.HSNCode")
            BillReport.cellQty.DataBindings.Add("Text", dsTran, "Product.Quantity")
            BillReport.cellRate.DataBindings.Add("Text", dsTran, "Product.Rate", Decimal4Reports)
            BillReport.cellbaseprice.DataBindings.Add("Text", dsTran, "Product.GrossAmount", Decimal4Reports)
            BillReport.cellAmt.DataBindings.Add("Text", dsTran, "Product.TransactionAmount", Decimal4Reports)
            BillReport.cellPDisc.DataBindings.Add("Text", dsTran, "Product.Discount1")
            ' Tax type 2 fills the IGST columns from the CSTValue rate and CGSTAmount, and types 1
            ' or 3 fill the CGST and SGST/UTGST columns. For any other tax type, the GST cells get
            ' no binding and no totals.
            If TaxType = 2 Then
                BillReport.celligstrate.DataBindings.Add("Text", dsTran, "Product.CSTValue", Decimal4Reports)
                BillReport.celligstamt.DataBindings.Add("Text", dsTran, "Product.CGSTAmount", Decimal4Reports)
                BillReport.cellcgstrate.DataBindings.Add("Text", dsTran, 0)
                BillReport.cellcgstamt.DataBindings.Add("Text", dsTran, 0)
                BillReport.cellsgstrate.DataBindings.Add("Text", dsTran, 0)
                BillReport.cellsgstamt.DataBindings.Add("Text", dsTran, 0)
                BillReport.cellTotalIGST.Text = Format(TotalIGST, PrecisionValue)
            ElseIf TaxType = 1 Or TaxType = 3 Then
                BillReport.cellcgstrate.DataBindings.Add("Text", dsTran, "Product.CSTValue")
                BillReport.cellcgstamt.DataBindings.Add("Text", dsTran, "Product.CGSTAmount", Decimal4Reports)
                BillReport.cellsgstrate.DataBindings.Add("Text", dsTran, "Product.LSTValue")
                BillReport.cellsgstamt.DataBindings.Add("Text", dsTran, "Product.SGSTAmount", Decimal4Reports)
                BillReport.celligstrate.DataBindings.Add("Text", dsTran, 0)
                BillReport.celligstamt.DataBindings.Add("Text", dsTran, 0)
                BillReport.cellTotalSGST.Text = Format(TotalSGST, PrecisionValue)
                BillReport.cellTotalCGST.Text = Format(TotalCGST, PrecisionValue)
            End If

            BillReport.cellcessamt.DataBindings.Add("Text", dsTran, "Product.CESSAmount", Decimal4Reports)
            BillReport.cellSellingPrice.DataBindings.Add("Text", dsTran, "Product.SellPrice", Decimal4Reports)
            BillReport.cellSizeDetails.DataBindings.Add("Text", dsTran, "Product.SizeDetails")
            BillReport.cellMRP.DataBindings.Add("Text", dsTran, "Product.MRP", Decimal4Reports)
            ' TotalQty is assigned without a format, so for example 3 prints as "3". The bill
            ' total uses the header's BillAmount made positive, not a sum of the rows.
            BillReport.cellTotalQty.Text = TotalQty
            BillReport.cellTotalDisc.Text = Format(TotalDisc, PrecisionValue)
            BillReport.cellTotalBaseValue.Text = Format(TotalGross, PrecisionValue)
            BillReport.cellTotalCESS.Text = Format(TotalCess, PrecisionValue)
            BillReport.cellTotalAmount.Text = Format(Math.Abs(CDbl(xmlBillHead.Attributes("BillAmount").Value)), PrecisionValue)

            'Get Payment Details from DB
            StepMark = "997"

            'CALL Stored Procedure ssp_BillCopyPaymentDetails
            If Strb.Length > 0 Then Strb.Remove(0, Strb.Length)

            ' The parameters use the same names and values as the header and detail calls.
            Cmd = Helper.GetCommand()
            Cmd.Connection = Con
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "ssp_BillCopyPaymentDetails"
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "BDate", Print_TransactionDate))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "BSeries", Print_TransactionSeries))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "BNumber", Print_TransactionNumber))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "SCode", Print_StoreCode))
            daTran = Helper.GetDataAdapter()
            daTran.SelectCommand = Cmd

            ' Fills a table named BillPayments, which the loop below reads by that name.
            daTran.Fill(dsBillpayments, "BillPayments")
            StepMark = "290"

            ' Rows with IsDiscount 0 are joined with separators. Rows with IsDiscount 1 add only
            ' Coupon or GV entries, with no separator, and rows with any other IsDiscount value
            ' are skipped. For example, a Cash row and a CreditCard row with ModeType Debit, whose
            ' amounts print as 500 and 200, give "Cash = 500 ,  CreditCard(Debit)=200".
            For Each DR1 As DataRow In dsBillpayments.Tables("BillPayments").Rows
                StepMark = "23"
                If DR1("IsDiscount") = 0 Then

                    If DR1("PaymentMode") = "Coupon" Then
                        If Strb.Length > 0 Then
                            Strb.Append(" , " & DR1("PaymentMode") & "=" & "(" & DR1("ModeReference") & "," & "coupon type=" & DR1("ModeType") & "Amount=" & DR1("Amount") & ")")
                        Else
                            Strb.Append(DR1("PaymentMode") & "=" & "(" & DR1("ModeReference") & "," & "Coupon type=" & DR1("ModeType") & "," & "Amount=" & DR1("Amount") & ")")
                        End If
                    Else
                        If DR1("PaymentMode") = "GV" Then
                            If Strb.Length > 0 Then
                                Strb.Append(" , " & DR1("PaymentMode") & "=" & "(" & DR1("ModeReference") & "," & "Amount=" & DR1("Amount") & ")")
                            Else
                                Strb.Append(DR1("PaymentMode") & "=" & "(" & DR1("ModeReference") & "," & "Amount=" & DR1("Amount") & ")")
                            End If
                        Else
                            If DR1("PaymentMode") = "CreditCard" Then
                                If Strb.Length > 0 Then
                                    Strb.Append(" ,  " & DR1("PaymentMode") & "(" & DR1("ModeType") & ")" & "=" & DR1("Amount"))
                                Else
                                    Strb.Append(" " & DR1("PaymentMode") & "(" & DR1("ModeType") & ")" & "=" & DR1("Amount"))
                                End If
                            Else
                                If Strb.Length > 0 Then
                                    StepMark = "25"
                                    Strb.Append(" , " & DR1("PaymentMode") & " = " & DR1("Amount"))
                                Else
                                    StepMark = "26"
                                    Strb.Append(DR1("PaymentMode") & " = " & DR1("Amount"))
                                End If
                            End If
                        End If

                    End If

                ElseIf DR1("IsDiscount") = 1 Then
                    If DR1("PaymentMode") = "Coupon" Then
                        Strb.Append(DR1("PaymentMode") & "=" & "(" & DR1("ModeReference") & "," & "Coupon type=" & DR1("ModeType") & " Amount=" & DR1("Amount") & ")")
                    ElseIf DR1("PaymentMode") = "GV" Then
                        Strb.Append(DR1("PaymentMode") & ":" & " (" & DR1("ModeReference") & "," & " Amount=" & DR1("Amount") & ")")
                    End If
                End If
            Next
            StepMark = "27"
            ' The prefix is always added, so a bill with no payment rows prints just "Payment
            ' Details : ".
            Strb.Insert(0, "Payment Details : ")
            BillReport.lblPDetails.Text = Strb.ToString()
            StepMark = "28"
            'Bill Tax Light
            ParamTable = New Hashtable
            ParamTable.Add("TransDate", Print_TransactionDate)
            ParamTable.Add("TransSeries", Print_TransactionSeries)
            ParamTable.Add("TransNumber", Print_TransactionNumber)
            ParamTable.Add("StoreCode", Print_StoreCode)
            ParamTable.Add("TerminalNumber", Print_TerminalNumber)
            ParamTable.Add("TransID", TransId)
            Dim Ds As New DataSet
            Helper.GetTaxBreakUpResult(Con, ParamTable, "SSP_GetTaxBreakUp4Transaction", True, Nothing, Ds, Nothing, Nothing)

            'Tax Table
            Dim RowNumber As Integer
            ' One font object is shared by every breakup row and cell created below.
            Dim taxFont As New Font("Tahoma", 9, FontStyle.Regular)
            Dim StateTaxColumn As String
            StateTaxColumn = ""
            ' StateTaxColumn selects the breakup column for state or union territory tax. Tax
            ' types 0, 1 and 2 read "SGST" and type 3 reads "UTGST". For any other tax type
            ' StateTaxColumn stays empty, and the column lookups below fail.
            If ((TaxType = 1) Or (TaxType = 0)) Then
                BillReport.XrTableCell34.Text = "SGST"
                StateTaxColumn = "SGST"

            ElseIf TaxType = 2 Then
                BillReport.XrTableCell34.Text = "SGST"
                StateTaxColumn = "SGST"

            ElseIf TaxType = 3 Then
                BillReport.XrTableCell34.Text = "UTGST"
                StateTaxColumn = "UTGST"

            End If
            Dim TaxRow As DataRow
            Dim tb As DataTable
            ' The first table of the breakup result supplies the rows. If the procedure returns no
            ' table, Tables(0) throws and the general catch reports it. With no rows, the designed
            ' first row keeps its text.
            tb = Ds.Tables(0)
            Dim trow As XRTableRow
            Dim tcell As XRTableCell

            ' RowIndex counts from zero and RowNumber from one.
            For RowIndex = 0 To tb.Rows.Count - 1
                TaxRow = tb.Rows(RowIndex)
                RowNumber = RowIndex + 1

                ' The first breakup row fills the cells designed into the report, and each later
                ' row is appended as a new XRTableRow.
                If RowNumber = 1 Then
                    If TaxRow("Description") <> "" Then
                        BillReport.cellDesc.Text = TaxRow("Description")
                    Else : BillReport.cellDesc.Text = ""
                    End If
                    ' Val turns each value into a Double, reading only the leading number when the
                    ' value is text, so non-numeric text counts as 0.
                    If Val(TaxRow("BaseValue")) <> 0 Then
                        BillReport.cellBaseValue.Text = Format(Val(TaxRow("BaseValue")), PrecisionValue)
                    Else
                        BillReport.cellBaseValue.Text = PrecisionValue
                    End If
                    If Val(TaxRow("Cess")) <> 0 Then
                        BillReport.cellCess.Text = Format(Val(TaxRow("Cess")), PrecisionValue)
                    Else
                        BillReport.cellCess.Text = PrecisionValue
                    End If
                    If Val(TaxRow("TaxAmount")) <> 0 Then
                        BillReport.cellTaxValue.Text = Format(Val(TaxRow("TaxAmount")), PrecisionValue)
                    Else
                        BillReport.cellTaxValue.Text = PrecisionValue
                    End If
                    If Val(TaxRow(StateTaxColumn)) <> 0 Then
                        BillReport.cellSorUTgst.Text = Format(Val(TaxRow(StateTaxColumn)), PrecisionValue)
                    Else
                        BillReport.cellSorUTgst.Text = PrecisionValue
                    End If
                    If Val(TaxRow("CGST")) <> 0 Then
                        BillReport.cellCGST1.Text = Format(Val(TaxRow("CGST")), PrecisionValue)
                    Else
                        BillReport.cellCGST1.Text = PrecisionValue
                    End If

                    If Val(TaxRow("IGST")) <> 0 Then
                        BillReport.celliGST1.Text = Format(Val(TaxRow("IGST")), PrecisionValue)
                    Else
                        BillReport.celliGST1.Text = PrecisionValue
                    End If
                Else
                    ' These cells are added in the order Description, Base value, CGST,
                    ' SGST/UTGST, IGST, Cess, Tax amount. They must stay in the same order as the
                    ' designed columns of TableTaxDetails, or the values land under the wrong
                    ' headings.
                    trow = New XRTableRow
                    trow.Font = taxFont
                    trow.Height = 20
                    trow.Width = 517
                    tcell = New XRTableCell
                    tcell.Width = 96
                    ' Format with an empty style gives the value's plain string form.
                    tcell.Text = Format(TaxRow("Description"), "")
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
                    tcell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
                    tcell.BorderColor = Color.Black
                    tcell.Font = taxFont
                    trow.Cells.Add(tcell)
                    tcell = New XRTableCell
                    tcell.Width = 87
                    tcell.Font = taxFont
                    tcell.BorderColor = Color.Black
                    ' The column name is spelled with a lower-case v here and as BaseValue above.
                    ' DataRow lookup by name falls back to a case-insensitive match, so both
                    ' spellings reach the same column.
                    tcell.Text = Format(Val(TaxRow("Basevalue")), PrecisionValue)
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tcell.Borders = BorderSide.Right Or BorderSide.Bottom
                    trow.Cells.Add(tcell)
                    tcell = New XRTableCell
                    tcell.Width = 83
                    tcell.Font = taxFont
                    tcell.BorderColor = Color.Black
                    tcell.Text = Format(Val(TaxRow("CGST")), PrecisionValue)
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tcell.Borders = BorderSide.Right Or BorderSide.Bottom
                    trow.Cells.Add(tcell)
                    tcell = New XRTableCell
                    tcell.Width = 83
                    tcell.Font = taxFont
                    tcell.BorderColor = Color.Black
                    tcell.Text = Format(Val(TaxRow(StateTaxColumn)), PrecisionValue)
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tcell.Borders = BorderSide.Right Or BorderSide.Bottom
                    trow.Cells.Add(tcell)
                    tcell = New XRTableCell
                    tcell.Width = 83
                    tcell.Font = taxFont
                    tcell.BorderColor = Color.Black
                    tcell.Text = Format(Val(TaxRow("IGST")), PrecisionValue)
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tcell.Borders = BorderSide.Right Or BorderSide.Bottom
                    trow.Cells.Add(tcell)
                    tcell = New XRTableCell
                    tcell.Width = 83
                    tcell.Font = taxFont
                    tcell.BorderColor = Color.Black
                    tcell.Text = Format(Val(TaxRow("Cess")), PrecisionValue)
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tcell.Borders = BorderSide.Right Or BorderSide.Bottom
                    trow.Cells.Add(tcell)
                    tcell = New XRTableCell
                    tcell.Width = 82
                    tcell.Font = taxFont
                    tcell.BorderColor = Color.Black
                    tcell.Text = Format(Val(TaxRow("TaxAmount")), PrecisionValue)
                    tcell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    tcell.Borders = BorderSide.Right Or BorderSide.Bottom
                    trow.Cells.Add(tcell)
                    ' Rows are appended after the designed first row, so breakup row 2 prints
                    ' directly below it.
                    BillReport.TableTaxDetails.Rows.Add(trow)
                End If
            Next

            ' BrandName is always set from StoreBrandName or StoreName, so ClientName is used only
            ' when both of those are empty.
            If BrandName <> "" Then
                BillReport.BrandORsetupName.Text = BrandName
            Else
                BillReport.BrandORsetupName.Text = ClientName
            End If

            'Footer - Bottom
            ClientName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
            ' Terms are looked up per client, trying the store's own file first (for example
            ' Terms/<client>/12.rtf for store 12) and then the client's Terms.rtf. With neither
            ' present, lblTerms keeps its designed text. MapPath needs HttpContext.Current, so
            ' outside a web request the Nothing context throws and the general catch reports it.
            If File.Exists(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & ClientName & "/" & Print_StoreCode & ".rtf")) Then
                BillReport.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & ClientName & "/" & Print_StoreCode & ".rtf"))
            ElseIf File.Exists(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & ClientName & "/Terms.rtf")) Then
                BillReport.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & ClientName & "/Terms.rtf"))
            End If

            BillReport.lblSign.Text = "Signature & Seal"

            ' Remarks print after "Remarks :" with no space after the colon. Empty remarks clear
            ' the label.
            If xmlBillHead.Attributes("Remarks").Value <> "" Then
                BillReport.lblRemarks.Text = "Remarks :" & xmlBillHead.Attributes("Remarks").Value
            Else
                BillReport.lblRemarks.Text = ""
            End If

            ' The report's data already sits in the in-memory dsTran, so it stays usable after
            ' Finally closes the connection.
            Return BillReport

        Catch ex As System.IO.IOException
            Throw New System.ApplicationException(StepMark & "Server Error    " & ex.Message)
        Catch ex As DbException
            Helper.FormatErrorMessage(ex, 2)
            Throw New System.ApplicationException("Internal Server Error    " & StepMark)
        Catch ex As Exception
            ' Everything else, including the ApplicationExceptions thrown above for missing XML or
            ' rows, is wrapped again with StepMark appended. The original exception is not kept as
            ' InnerException.
            Throw New System.ApplicationException(ex.Message & "   " & StepMark)
        Finally
            ' Finally runs on success as well, so the connection is closed before the caller uses
            ' the report. The command and adapter from the payment query are disposed here too.
            If Con IsNot Nothing Then
                Con.Close()
            End If
            If Cmd IsNot Nothing Then
                Cmd.Dispose()
            End If
            If daTran IsNot Nothing Then
                daTran.Dispose()
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs the customer procedure on the shared connection and returns its single XML value as
    ''' text, which CreatePrint then checks for &lt;CustomerInfo&gt;. Con must already be open, so
    ''' this works only during CreatePrint. It also replaces the Cmd field with its own command.
    ''' </summary>
    Public Function GETCustomerXML(ByVal CCode As Object) As String

        Dim StepMark As Short

        Try
            ' StepMark marks how far the setup got, for the error message below.
            StepMark = 0

            Cmd = Con.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "ssp_GetCustomerDetails4Print"

            StepMark = 1

            ' Integer.Parse throws on a code that is not a whole number, leaving StepMark at 1.
            ' When called through CreatePrint, the final text reads for example "GETCustomerXML -
            ' ErrChk - 1   4", where the second number is CreatePrint's StepMark.
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "CustomerCode", Integer.Parse(CCode)))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "StoreCode", Print_StoreCode))

            StepMark = 2

            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' comes back; that is returned as "".
            Return Convert.ToString(Cmd.ExecuteScalar)
        Catch ex As Exception

            ' Only the step number is reported, and the original error text is dropped.
            Throw New ApplicationException("GETCustomerXML - ErrChk - " & StepMark.ToString)
        End Try

    End Function

End Class
