' Stand-in for DevExpress reporting (a renderer's plain stand-in, written from the callers):
' the web controls of the page. The ReportViewer writes its report as plain HTML, so that the
' report can be read in a browser; the ReportToolbar writes nothing.

Imports System.Data
Imports System.Web
Imports DevExpress.XtraReports.UI

Namespace Global.DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits System.Web.UI.WebControls.WebControl

        Protected Overrides Sub Render(writer As System.Web.UI.HtmlTextWriter)
        End Sub
    End Class

    ''' <summary>
    ''' Writes the report as HTML: &lt;div class="report"&gt; holding the report header band, the
    ''' detail band once per row of the DataSource's DataMember table (once unbound if there is
    ''' no such table) and the report footer band.
    ''' </summary>
    Public Class ReportViewer
        Inherits System.Web.UI.WebControls.WebControl

        Public Property Report As XtraReport

        Protected Overrides Sub Render(writer As System.Web.UI.HtmlTextWriter)
            writer.Write("<div class=""report"">")
            If Report IsNot Nothing Then
                WriteBands(Of ReportHeaderBand)(writer, Nothing)
                Dim data As DataSet = TryCast(Report.DataSource, DataSet)
                If data IsNot Nothing AndAlso Report.DataMember IsNot Nothing AndAlso data.Tables.Contains(Report.DataMember) Then
                    For Each row As DataRow In data.Tables(Report.DataMember).Rows
                        WriteBands(Of DetailBand)(writer, row)
                    Next
                Else
                    WriteBands(Of DetailBand)(writer, Nothing)
                End If
                WriteBands(Of ReportFooterBand)(writer, Nothing)
            End If
            writer.Write("</div>")
        End Sub

        ' Writes the report's bands of type T, with row as the current detail row (or Nothing).
        Private Sub WriteBands(Of T As Band)(writer As System.Web.UI.HtmlTextWriter, row As DataRow)
            For Each band As Band In Report.Bands
                If TypeOf band Is T Then WriteControl(writer, band, row)
            Next
        End Sub

        Private Sub WriteControl(writer As System.Web.UI.HtmlTextWriter, control As XRControl, row As DataRow)
            If TypeOf control Is XRTable Then
                WriteStartTag(writer, "table", control.Name)
                For Each tableRow As XRTableRow In DirectCast(control, XRTable).Rows
                    writer.Write("<tr>")
                    For Each cell As XRTableCell In tableRow.Cells
                        WriteControl(writer, cell, row)
                    Next
                    writer.Write("</tr>")
                Next
                writer.Write("</table>")
            Else
                Dim tag As String = If(TypeOf control Is XRTableCell, "td", "div")
                WriteStartTag(writer, tag, control.Name)
                ' A cell that holds controls shows them, not its own text.
                If control.Controls.Count = 0 Then writer.Write(ToHtml(TextOf(control, row)))
                For Each child As XRControl In control.Controls
                    WriteControl(writer, child, row)
                Next
                writer.Write("</" & tag & ">")
            End If
        End Sub

        Private Shared Sub WriteStartTag(writer As System.Web.UI.HtmlTextWriter, tag As String, name As String)
            If String.IsNullOrEmpty(name) Then
                writer.Write("<" & tag & ">")
            Else
                writer.Write("<" & tag & " class=""" & HttpUtility.HtmlAttributeEncode(name) & """>")
            End If
        End Sub

        ' The text a control shows: rich text as plain text, a picture nothing, otherwise the
        ' value of its "Text" binding if it has one, else its Text.
        Private Shared Function TextOf(control As XRControl, row As DataRow) As String
            If TypeOf control Is XRRichText Then Return DirectCast(control, XRRichText).PlainText
            If TypeOf control Is XRPictureBox Then Return ""
            For Each binding As XRBinding In control.DataBindings
                If binding.PropertyName = "Text" Then Return BoundText(binding, row)
            Next
            Return control.Text
        End Function

        ' The value of a "Table.Column" binding: from the current row when it belongs to that
        ' table, else from the table's first row; empty when it does not resolve or is DBNull.
        Private Shared Function BoundText(binding As XRBinding, row As DataRow) As String
            Dim data As DataSet = TryCast(binding.DataSource, DataSet)
            Dim parts As String() = If(binding.DataMember, "").Split("."c)
            If data Is Nothing OrElse parts.Length <> 2 OrElse Not data.Tables.Contains(parts(0)) Then Return ""
            Dim table As DataTable = data.Tables(parts(0))
            If Not table.Columns.Contains(parts(1)) Then Return ""
            If row Is Nothing OrElse row.Table.TableName <> table.TableName Then
                If table.Rows.Count = 0 Then Return ""
                row = table.Rows(0)
            End If
            Dim value As Object = row(parts(1))
            If value Is DBNull.Value Then Return ""
            If String.IsNullOrEmpty(binding.FormatString) Then Return Convert.ToString(value)
            Return String.Format(binding.FormatString, value)
        End Function

        ' HTML-encoded text with its line breaks as <br/>.
        Private Shared Function ToHtml(text As String) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Return HttpUtility.HtmlEncode(text).Replace(vbCrLf, "<br/>").Replace(vbLf, "<br/>")
        End Function
    End Class

End Namespace
