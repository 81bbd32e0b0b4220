Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports MySqlConnector
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The bill page as a user opens it, served by bill.sh (BILL_URL, its site folder BILL_SITE),
''' reading the shopaid database. A test changes bill SC5 of store 6, or the terms files, and
''' Dispose puts them back (the database from db/shopaid.sql in BILL_ROOT).
''' </summary>
Public Class ShowObdaToTests
    Implements IDisposable

    Private Shared ReadOnly PageUrl As String = Environment.GetEnvironmentVariable("BILL_URL")
    Private Shared ReadOnly TermsFolder As String = Path.Combine(Environment.GetEnvironmentVariable("BILL_SITE"), "billpages/bills/Terms/Fennoren")
    Private Const Database As String = "Server=127.0.0.1;Port=3306;Database=shopaid;User ID=shopaid;Password=shopaid"
    Private Const Bill As String = " WHERE StoreCode = @Store AND BillDate = @Date AND BillSeries = @Series AND BillNumber = @Number"
    Private Changed As Boolean

    ' The page's HTML, after Sql (on the bill's rows, with values @p0, @p1, …) has run.
    Private Function OpenPage(ByVal ParamArray Sql As Object()) As String
        If Sql.Length > 0 Then
            Changed = True
            Using Con As New MySqlConnection(Database)
                Con.Open()
                Using Cmd As New MySqlCommand(Sql(0), Con)
                    Cmd.Parameters.AddWithValue("Store", 6)
                    Cmd.Parameters.AddWithValue("Date", New Date(2017, 4, 26))
                    Cmd.Parameters.AddWithValue("Series", "SC")
                    Cmd.Parameters.AddWithValue("Number", 5)
                    For i As Integer = 1 To Sql.Length - 1
                        Cmd.Parameters.AddWithValue("p" & (i - 1), Sql(i))
                    Next
                    Cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Try
            Using Client As New WebClient
                Return Client.DownloadString(PageUrl)
            End Using
        Catch Ex As WebException When Ex.Response IsNot Nothing
            Using Reader As New StreamReader(Ex.Response.GetResponseStream())
                Return Reader.ReadToEnd()
            End Using
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(TermsFolder) Then Directory.Delete(TermsFolder, True)
        If Changed Then
            Dim Load As New ProcessStartInfo("mysql") With {.UseShellExecute = False, .RedirectStandardInput = True}
            Using Mysql As Process = Process.Start(Load)
                Mysql.StandardInput.Write(File.ReadAllText(Path.Combine(Environment.GetEnvironmentVariable("BILL_ROOT"), "db/shopaid.sql")))
                Mysql.StandardInput.Close()
                Mysql.WaitForExit()
            End Using
        End If
    End Sub

    ' The texts of the report's controls named Name (one per detail row), line breaks as vbLf.
    Private Shared Function Texts(ByVal Html As String, ByVal Name As String) As String()
        Return Regex.Matches(Html, "<(td|div) class=""" & Name & """>(.*?)</\1>").Cast(Of Match)() _
            .Select(Function(M) WebUtility.HtmlDecode(M.Groups(2).Value.Replace("<br/>", vbLf))).ToArray()
    End Function

    Private Shared Function Text(ByVal Html As String, ByVal Name As String) As String
        Return Texts(Html, Name).Single()
    End Function

    ' The cells of the tax breakup table, row by row.
    Private Shared Function TaxRows(ByVal Html As String) As String()()
        Dim Table As String = Regex.Match(Html, "<table class=""TableTaxDetails"">(.*?)</table>").Groups(1).Value
        Return Regex.Matches(Table, "<tr>(.*?)</tr>").Cast(Of Match)() _
            .Select(Function(R) Regex.Matches(R.Groups(1).Value, "<td[^>]*>(.*?)</td>").Cast(Of Match)().Select(Function(C) C.Groups(1).Value).ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub ShowsTheBillCopyOfStore6()
        Dim Html As String = OpenPage()
        Assert.Equal(vbLf & "Lorvifen" & vbLf & "Tax Invoice Copy" & vbLf, Text(Html, "cellHead"))
        Assert.Equal("SC5", Text(Html, "lblInvoiceNo"))
        Assert.Equal({"LV-1001", "LV-2002"}, Texts(Html, "cellArticle"))
    End Sub

    <Fact>
    Public Sub PrintsEveryPartOfTheBill()
        Dim Html As String = OpenPage()
        Assert.Equal("Lorvifen", Text(Html, "cellStrBrName"))
        Assert.Equal("42, 80 Feet Road," & vbLf & "4th Block, Koramangala," & vbLf & "Near Sony World Signal," & vbLf & "Bengaluru - 560034." & vbLf & _
            "Karnataka , India" & vbLf & "Mobile : 9845012345 , Telephone No : 080-41234567" & vbLf & vbLf & _
            "Fax : 080-41234568 , Email : koramangala@lorvifen.in" & vbLf & "GSTIN: 29AAACL1234M1Z2" & vbLf & "CIN: U18101KA2009PTC049876" & vbLf, Text(Html, "lblStoreAdd"))
        Assert.Equal("Anika Traders Pvt Ltd", Text(Html, "lblCustomerName"))
        Assert.Equal("17, 2nd Cross," & vbLf & "HSR Layout Sector 6," & vbLf & "Bengaluru - 560102" & vbLf & "9880098800," & vbLf & "080-42004200" & vbLf & _
            "GSTIN:29ABCDE1234F1Z5" & vbLf & "U51909KA2012PTC061234", Text(Html, "lblAddress1"))
        Assert.Equal(": Karnataka & 29", Text(Html, "cellPlaceOfSupply"))
        Assert.Equal("17, 2nd Cross," & vbLf & "HSR Layout Sector 6," & vbLf & "Bengaluru," & vbLf & "560102," & vbLf & "Karnataka," & vbLf, Text(Html, "cellDaName"))
        Assert.Equal("26-04-2017 11:42:10", Text(Html, "lblDate"))
        Assert.Equal("Rupees Two Thousand One Hundred Seventy Only", Text(Html, "lblAmtInWords"))
        Assert.Equal({"1", "2"}, Texts(Html, "cellSno"))
        Assert.Equal({"2", "1"}, Texts(Html, "cellQty"))
        Assert.Equal({"525.00", "1120.00"}, Texts(Html, "cellSellingPrice"))
        Assert.Equal({"1050.00", "1120.00"}, Texts(Html, "cellAmt"))
        Assert.Equal({"3", "50.00", "2000.00", "0.00", "2170.00"}, {Text(Html, "cellTotalQty"), Text(Html, "cellTotalDisc"), Text(Html, "cellTotalBaseValue"), Text(Html, "cellTotalCESS"), Text(Html, "cellTotalAmount")})
        Assert.Equal("Payment Details : Cash = 1170.00 ,  CreditCard(Visa)=1000.00", Text(Html, "lblPDetails"))
        Assert.Equal({({"GST 5%", "1000.00", "25.00", "25.00", "0.00", "0.00", "50.00"}), ({"GST 12%", "1000.00", "60.00", "60.00", "0.00", "0.00", "120.00"})}, TaxRows(Html))
        Assert.Equal("Lorvifen", Text(Html, "BrandORsetupName"))
        Assert.Equal("Signature & Seal", Text(Html, "lblSign"))
        Assert.Equal("Remarks :Exchange within 7 days", Text(Html, "lblRemarks"))
    End Sub

    <Theory>
    <InlineData(1, "SGST", "25.00", "", "85.00", "")>
    <InlineData(2, "SGST", "", "25.00", "", "85.00")>
    <InlineData(3, "UTGST", "25.00", "", "85.00", "")>
    Public Sub BindsTheColumnsAndTotalsOfTheTaxType(ByVal TaxType As Integer, ByVal StateCaption As String, ByVal CgstAmount As String, ByVal IgstAmount As String, ByVal TotalCgst As String, ByVal TotalIgst As String)
        Dim Html As String = OpenPage("UPDATE BillHeader SET TaxType = @p0" & Bill, TaxType)
        Assert.Equal(StateCaption, Text(Html, "lblUTGST"))
        Assert.Equal(StateCaption, Text(Html, "XrTableCell34"))
        Assert.Equal(CgstAmount, Texts(Html, "cellcgstamt")(0))
        Assert.Equal(CgstAmount, Texts(Html, "cellsgstamt")(0))
        Assert.Equal(IgstAmount, Texts(Html, "celligstamt")(0))
        Assert.Equal(TotalCgst, Text(Html, "cellTotalCGST"))
        Assert.Equal(TotalCgst, Text(Html, "cellTotalSGST"))
        Assert.Equal(TotalIgst, Text(Html, "cellTotalIGST"))
        Assert.Equal(If(TaxType = 2, "0.00", "25.00"), Text(Html, "cellSorUTgst"))
    End Sub

    <Theory>
    <InlineData(2, 0, "Sales Return / Credit Note Copy")>
    <InlineData(1, 1, "Tax Invoice CANCELLED")>
    <InlineData(2, 1, "Sales Return / Credit Note CANCELLED")>
    Public Sub TitlesCreditNotesAndCancelledBills(ByVal TransId As Integer, ByVal Validity As Integer, ByVal Title As String)
        Dim Html As String = OpenPage("UPDATE BillHeader SET TransId = @p0, TransactionValidity = @p1" & Bill, TransId, Validity)
        Assert.Equal(vbLf & "Lorvifen" & vbLf & Title & vbLf, Text(Html, "cellHead"))
    End Sub

    <Fact>
    Public Sub LeavesTheCustomerOutOfABillWithoutOne()
        Dim Html As String = OpenPage("UPDATE BillHeader SET CustomerCode = @p0" & Bill, 0)
        Assert.Equal("SC5", Text(Html, "lblInvoiceNo"))
        Assert.Equal("", Text(Html, "lblCustomerName"))
        Assert.Equal("", Text(Html, "lblAddress1"))
        Assert.Equal("", Text(Html, "cellPlaceOfSupply"))
        Assert.Equal("", Text(Html, "cellDaName"))
    End Sub

    <Theory>
    <InlineData("Coupon", 0, "Payment Details : Cash = 1170.00 , Coupon=(C-77,coupon type=FlatAmount=100.00)")>
    <InlineData("GV", 0, "Payment Details : Cash = 1170.00 , GV=(C-77,Amount=100.00)")>
    <InlineData("CreditCard", 0, "Payment Details : Cash = 1170.00 ,  CreditCard(Flat)=100.00")>
    <InlineData("Coupon", 1, "Payment Details : Cash = 1170.00Coupon=(C-77,Coupon type=Flat Amount=100.00)")>
    <InlineData("GV", 1, "Payment Details : Cash = 1170.00GV: (C-77, Amount=100.00)")>
    <InlineData("Cash", 1, "Payment Details : Cash = 1170.00")>
    <InlineData("Coupon", 2, "Payment Details : Cash = 1170.00")>
    Public Sub ListsEachKindOfPaymentRow(ByVal PaymentMode As String, ByVal IsDiscount As Integer, ByVal Details As String)
        Dim Html As String = OpenPage("UPDATE BillPayment SET PaymentMode = @p0, IsDiscount = @p1, ModeType = @p2, ModeReference = @p3, Amount = @p4" & Bill & " AND LineNo = 2", PaymentMode, IsDiscount, "Flat", "C-77", 100)
        Assert.Equal(Details, Text(Html, "lblPDetails"))
    End Sub

    <Theory>
    <InlineData(True, True, "Store terms")>
    <InlineData(False, True, "Client terms")>
    <InlineData(False, False, "")>
    Public Sub TakesTheTermsOfTheStoreElseOfTheClient(ByVal StoreFile As Boolean, ByVal ClientFile As Boolean, ByVal Terms As String)
        Directory.CreateDirectory(TermsFolder)
        If StoreFile Then File.WriteAllText(Path.Combine(TermsFolder, "6.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Store terms\par}")
        If ClientFile Then File.WriteAllText(Path.Combine(TermsFolder, "Terms.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Client terms\par}")
        Assert.Equal(Terms, Text(OpenPage(), "lblTerms"))
    End Sub

    <Fact>
    Public Sub PutsEachLaterTaxBreakupAmountUnderItsHeading()
        Dim Html As String = OpenPage("UPDATE BillDetail SET SGSTAmount = @p0" & Bill & " AND LineNo = 2", 55)
        Assert.Equal({"GST 12%", "1000.00", "60.00", "55.00", "0.00", "0.00", "120.00"}, TaxRows(Html)(1))
    End Sub

    <Fact>
    Public Sub ClearsEmptyRemarks()
        Assert.Equal("", Text(OpenPage("UPDATE BillHeader SET Remarks = @p0" & Bill, ""), "lblRemarks"))
    End Sub

    <Theory>
    <InlineData("UPDATE BillHeader SET BillNumber = BillNumber + 1", "No Record - ssp_BillCopyHeader4Print")>
    <InlineData("DELETE FROM BillDetail", "No Record on mode 1 - ssp_BillCopyDetail4Print")>
    <InlineData("DELETE FROM Store", "No Record - ssp_GetStoreDetails4PrintOut")>
    <InlineData("DELETE FROM Customer", "No Record - ssp_GetCustomerDetails4Print")>
    <InlineData("DROP PROCEDURE ssp_GetCustomerDetails4Print; CREATE PROCEDURE ssp_GetCustomerDetails4Print(IN CustomerCode INT, IN StoreCode INT) SELECT CustomerName FROM Customer WHERE FALSE", " - ssp_GetCustomerDetails4Print")>
    <InlineData("DROP PROCEDURE ssp_BillCopyPaymentDetails", "Internal Server Error    997")>
    Public Sub RefusesABillThatCannotBePrinted(ByVal Sql As String, ByVal Message As String)
        Dim Html As String = OpenPage(Sql)
        Assert.DoesNotContain("class=""report""", Html)
        Assert.Contains(Message, Html)
    End Sub
End Class
