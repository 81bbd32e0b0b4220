Option Strict On
Option Explicit On


Partial Public Class ShowObdaTo

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''frmPrint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents frmPrint As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''rptToolbar control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents rptToolbar As Global.DevExpress.XtraReports.Web.ReportToolbar

    '''<summary>
    '''rptViewer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents rptViewer As Global.DevExpress.XtraReports.Web.ReportViewer

    '''<summary>
    '''Reporttoolbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Reporttoolbar1 As Global.DevExpress.XtraReports.Web.ReportToolbar
End Class
