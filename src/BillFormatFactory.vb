Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Plugs in a bill format by the name of its class, e.g. "ObdaTo".
''' </summary>
Public Class BillFormatFactory
    Public Shared Function PlugFormat(ByVal FormatName As String) As IBillPrint
        Dim FormatType As System.Type = GetType(BillFormatFactory).Assembly.GetType(GetType(BillFormatFactory).Namespace & "." & FormatName, True)
        Return CType(Activator.CreateInstance(FormatType), IBillPrint)
    End Function
End Class
