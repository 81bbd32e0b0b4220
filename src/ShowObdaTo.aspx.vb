' Renders one fixed transaction as a bill copy when the page loads: a format from
' BillFormatFactory is filled with transaction identifiers, a layout folder and a mode, then its
' print is shown in rptViewer.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Drawing.Printing
Imports Fennoren.Shopaid.Interfaces

Partial Public Class ShowObdaTo
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim bill As IBillPrint = BillFormatFactory.PlugFormat("ObdaTo")

        With bill
            .StoreCode = 6
            .TerminalNumber = 1
            .TransactionDate = "2017-04-26 00:00:00.000"
            .TransactionNumber = 5
            .TransactionSeries = "SC"
            ' MapPath("..") resolves the parent of this page's folder, so layouts must sit in
            ' billpages\bills\Fennoren\1 beside it.
            .FilePath = Server.MapPath("..") + "\billpages\bills\Fennoren\" & 1
            .Mode = "Bill Copy"
            .Type = "Bill Copy"

            ' CreatePrint is read only after every property above is set, so the print is built
            ' from the complete set of values.
            rptViewer.Report = .CreatePrint
        End With
    End Sub
End Class
