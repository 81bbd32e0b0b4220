Imports System.Configuration
Imports System.Data.Common
Imports System.IO

Namespace Global.Fennoren.Web.Help
    ''' <summary>
    ''' Database and format helpers of the bill prints. The database is the "Shopaid" connection
    ''' string of the configuration, reached through the provider that it names.
    ''' </summary>
    Public Class Helper
        Private Shared Ones As String() = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        Private Shared Function Provider() As DbProviderFactory
            Return DbProviderFactories.GetFactory(ConfigurationManager.ConnectionStrings("Shopaid").ProviderName)
        End Function

        Public Shared Function GetConnection() As DbConnection
            Dim Con As DbConnection = Provider().CreateConnection()
            Con.ConnectionString = ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString
            Return Con
        End Function

        Public Shared Function GetCommand() As DbCommand
            Return Provider().CreateCommand()
        End Function

        Public Shared Function GetDataAdapter() As DbDataAdapter
            Return Provider().CreateDataAdapter()
        End Function

        ''' <summary>
        ''' A command for a stored procedure (or SQL text) with the named parameters of ParamTable.
        ''' </summary>
        Friend Shared Function CreateCommand(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal CommandText As String, ByVal IsProcedure As Boolean, ByVal Trans As DbTransaction) As DbCommand
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = CommandText
            Cmd.CommandType = IIf(IsProcedure, CommandType.StoredProcedure, CommandType.Text)
            Cmd.Transaction = Trans
            For Each Param As DictionaryEntry In ParamTable
                Cmd.Parameters.Add(Factory.CreateParameter(Con, Param.Key, Param.Value))
            Next
            Return Cmd
        End Function

        ''' <summary>
        ''' Runs a procedure that returns XML text and reads that XML into Ds: each element with
        ''' attributes is a row of the table named after the element (e.g. Product). No text
        ''' leaves Ds without tables. The last two arguments are not used by the bill prints.
        ''' </summary>
        Public Shared Sub GetResult(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal ProcName As String, ByVal IsProcedure As Boolean, ByVal Trans As DbTransaction, ByVal Ds As DataSet, ByVal Reserved1 As Object, ByVal Reserved2 As Object)
            Using Cmd As DbCommand = CreateCommand(Con, ParamTable, ProcName, IsProcedure, Trans)
                Dim Xml As Object = Cmd.ExecuteScalar()
                If Xml IsNot Nothing AndAlso Not IsDBNull(Xml) Then
                    Ds.ReadXml(New StringReader(Xml))
                End If
            End Using
        End Sub

        ''' <summary>
        ''' Runs a procedure and fills Ds with the rows that it returns, as tables Table, Table1, ….
        ''' The last two arguments are not used by the bill prints.
        ''' </summary>
        Public Shared Sub GetTaxBreakUpResult(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal ProcName As String, ByVal IsProcedure As Boolean, ByVal Trans As DbTransaction, ByVal Ds As DataSet, ByVal Reserved1 As Object, ByVal Reserved2 As Object)
            Using Da As DbDataAdapter = GetDataAdapter()
                Da.SelectCommand = CreateCommand(Con, ParamTable, ProcName, IsProcedure, Trans)
                Da.Fill(Ds)
            End Using
        End Sub

        ''' <summary>The store's value of an option (Options table), 0 when it is not set.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal ParamKey As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As Integer
            Dim ParamTable As New Hashtable
            ParamTable.Add("ParamKey", ParamKey)
            ParamTable.Add("StoreCode", StoreCode)
            Using Cmd As DbCommand = CreateCommand(Con, ParamTable, "SELECT OptionValue FROM Options WHERE ParamKey = @ParamKey AND StoreCode = @StoreCode", False, Trans)
                Dim Value As Object = Cmd.ExecuteScalar()
                If Value Is Nothing OrElse IsDBNull(Value) Then
                    Return 0
                End If
                Return Value
            End Using
        End Function

        ''' <summary>The Format pattern of a precision: 2 gives "0.00", 0 gives "0".</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Precision As Integer) As String
            If Precision > 0 Then
                Return "0." & New String("0"c, Precision)
            End If
            Return "0"
        End Function

        ''' <summary>
        ''' The report format of quantities, from the store's "QtyPrecision" option. Only the
        ''' connection and store code are used.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal Con As DbConnection, ByVal Reserved1 As Boolean, ByVal StoreCode As Integer, ByVal Reserved2 As Boolean, ByVal Trans As DbTransaction, ByVal Reserved3 As Boolean, ByVal Reserved4 As Object) As String
            Return "{0:" & GetPrecision4FormatFnc(GetOptionValue4ParamKey("QtyPrecision", StoreCode, Con, Trans)) & "}"
        End Function

        ''' <summary>The Format pattern of transaction amounts, from the DecimalPlaces setting.</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return GetPrecision4FormatFnc(ConfigurationManager.AppSettings("DecimalPlaces"))
        End Function

        ''' <summary>The format string of report bindings of amounts, e.g. "{0:0.00}".</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return "{0:" & GetPrecision4Trans() & "}"
        End Function

        ''' <summary>
        ''' An amount as words in rupees and paise, Indian style (crore, lakh, thousand), e.g.
        ''' "2170.50" gives "Rupees Two Thousand One Hundred Seventy and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal Amount As String) As String
            Dim Value As Decimal = Math.Round(Math.Abs(CDec(Amount)), 2)
            Dim Rupees As Long = Math.Truncate(Value)
            Dim Paise As Integer = (Value - Rupees) * 100
            Dim Words As String = "Rupees " & IIf(Rupees = 0, "Zero", NumberInWords(Rupees))
            If Paise > 0 Then
                Words = Words & " and " & NumberInWords(Paise) & " Paise"
            End If
            Return Words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal Number As Long) As String
            If Number >= 10000000 Then
                Return (NumberInWords(Number \ 10000000) & " Crore " & NumberInWords(Number Mod 10000000)).Trim()
            ElseIf Number >= 100000 Then
                Return (NumberInWords(Number \ 100000) & " Lakh " & NumberInWords(Number Mod 100000)).Trim()
            ElseIf Number >= 1000 Then
                Return (NumberInWords(Number \ 1000) & " Thousand " & NumberInWords(Number Mod 1000)).Trim()
            ElseIf Number >= 100 Then
                Return (Ones(Number \ 100) & " Hundred " & NumberInWords(Number Mod 100)).Trim()
            ElseIf Number >= 20 Then
                Return (Tens(Number \ 10) & " " & Ones(Number Mod 10)).Trim()
            End If
            Return Ones(Number)
        End Function

        ''' <summary>Writes a database error to the trace, marked with its source, and returns that text.</summary>
        Public Shared Function FormatErrorMessage(ByVal Ex As Exception, ByVal Source As Integer) As String
            Dim Message As String = "Database error (" & Source & "): " & Ex.Message
            System.Diagnostics.Trace.WriteLine(Message)
            Return Message
        End Function
    End Class

    Public Class Factory
        ''' <summary>A parameter of the connection's provider with the given name and value.</summary>
        Public Shared Function CreateParameter(ByVal Con As DbConnection, ByVal Name As String, ByVal Value As Object) As DbParameter
            Using Cmd As DbCommand = Con.CreateCommand()
                Dim Param As DbParameter = Cmd.CreateParameter()
                Param.ParameterName = Name
                Param.Value = Value
                Return Param
            End Using
        End Function
    End Class
End Namespace
