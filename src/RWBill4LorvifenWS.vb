Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Help
Imports System.Web
Imports Fennoren.Stock.Transaction
Imports Fennoren.Master
Imports Fennoren.Master.Finance
Imports Fennoren.Web.Util4BillPrint
Imports Fennoren
Imports Fennoren.Util
Partial Public Class RWBill4LorvifenWS
    Inherits DevExpress.XtraReports.UI.XtraReport
End Class
