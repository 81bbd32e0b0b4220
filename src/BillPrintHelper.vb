Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4BillPrint
    ''' <summary>
    ''' Reads the XML texts of the bill print procedures.
    ''' </summary>
    Public Class BillPrintHelper
        ''' <summary>
        ''' The text of ssp_BillCopyHeader4Print for the bill keys of ParamTable (BDate, BSeries,
        ''' BNumber, SCode) and the given Mode: the BillInfo XML, or what the procedure returns in
        ''' its place ("No Record" when no bill matches).
        ''' </summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Mode As Integer) As String
            Dim Params As New Hashtable(ParamTable)
            Params("Mode") = Mode
            Using Cmd As DbCommand = Helper.CreateCommand(Con, Params, "ssp_BillCopyHeader4Print", True, Nothing)
                Return Convert.ToString(Cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' The text that a procedure of one parameter, StoreCode, returns, e.g. the StoreDetails
        ''' XML or "No Record"; "" when it returns no row. It opens a connection of its own.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcName As String, ByVal StoreCode As Integer) As String
            Dim ParamTable As New Hashtable
            ParamTable.Add("StoreCode", StoreCode)
            Using Con As DbConnection = Helper.GetConnection()
                Con.Open()
                Using Cmd As DbCommand = Helper.CreateCommand(Con, ParamTable, ProcName, True, Nothing)
                    Return Convert.ToString(Cmd.ExecuteScalar())
                End Using
            End Using
        End Function
    End Class
End Namespace
