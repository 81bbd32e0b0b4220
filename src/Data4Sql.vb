Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql
    ''' <summary>
    ''' The store that a condition on the Store table selects, e.g. "StoreCode=6".
    ''' </summary>
    Public Class Store
        Private Store_Precision As Integer

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = "SELECT * FROM Store WHERE " & Filter
                Using Rdr As DbDataReader = Cmd.ExecuteReader()
                    If Rdr.Read() Then
                        Store_Precision = Rdr("Precision")
                    End If
                End Using
            End Using
        End Sub

        ''' <summary>Decimal places of the store's amounts.</summary>
        Public ReadOnly Property Precision() As Integer
            Get
                Return Store_Precision
            End Get
        End Property
    End Class

    Public Class Setup
        ''' <summary>The client name of the setup, e.g. the folder name of the client's terms.</summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = "SELECT ClientName FROM Setup"
                Return Cmd.ExecuteScalar()
            End Using
        End Function
    End Class
End Namespace
