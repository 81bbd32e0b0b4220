' Stand-in for DevExpress reporting (a renderer's plain stand-in, written from the callers):
' a small RTF-to-text conversion, enough to show the rich text of a report as plain text.

Imports System.Text

Namespace Global.DevExpress.XtraReports.UI

    Friend Module RtfText

        Friend ReadOnly Windows1252 As Encoding = Encoding.GetEncoding(1252)

        ' Groups that hold no document text.
        Private ReadOnly Destinations As String() = {"fonttbl", "colortbl", "stylesheet", "info"}

        ''' <summary>
        ''' The text of an RTF document: destination groups are skipped, control words dropped,
        ''' \par and \line give line breaks, \tab a tab, \'hh a Windows-1252 character and
        ''' \\ \{ \} themselves. Trailing white space (such as a blank document's \par) is dropped.
        ''' </summary>
        Friend Function ToPlainText(rtf As String) As String
            If String.IsNullOrEmpty(rtf) Then Return ""
            Dim text As New StringBuilder()
            Dim depth As Integer = 0
            Dim skipDepth As Integer = 0 ' depth of the destination group being skipped, 0 when none
            Dim i As Integer = 0
            Do While i < rtf.Length
                Dim c As Char = rtf(i)
                i += 1
                If c = "{"c Then
                    depth += 1
                    If skipDepth = 0 AndAlso IsDestination(rtf, i) Then skipDepth = depth
                ElseIf c = "}"c Then
                    If depth = skipDepth Then skipDepth = 0
                    depth -= 1
                ElseIf c = ControlChars.Cr OrElse c = ControlChars.Lf Then
                    ' Line breaks in the RTF source are not text.
                ElseIf c <> "\"c Then
                    If skipDepth = 0 Then text.Append(c)
                ElseIf i < rtf.Length AndAlso Char.IsLetter(rtf(i)) Then
                    Dim word As String = ReadWord(rtf, i)
                    If skipDepth = 0 Then
                        Select Case word
                            Case "par", "line" : text.Append(ControlChars.CrLf)
                            Case "tab" : text.Append(ControlChars.Tab)
                        End Select
                    End If
                ElseIf i + 2 < rtf.Length AndAlso rtf(i) = "'"c Then
                    Dim code As Byte
                    If Byte.TryParse(rtf.Substring(i + 1, 2), Globalization.NumberStyles.HexNumber, Nothing, code) _
                        AndAlso skipDepth = 0 Then text.Append(Windows1252.GetString({code}))
                    i += 3
                ElseIf i < rtf.Length Then
                    If skipDepth = 0 AndAlso "\{}".IndexOf(rtf(i)) >= 0 Then text.Append(rtf(i))
                    i += 1
                End If
            Loop
            Return text.ToString().TrimEnd()
        End Function

        ' Reads a control word at i (letters, an optional signed number, one trailing space)
        ' and returns its letters.
        Private Function ReadWord(rtf As String, ByRef i As Integer) As String
            Dim start As Integer = i
            Do While i < rtf.Length AndAlso Char.IsLetter(rtf(i))
                i += 1
            Loop
            Dim word As String = rtf.Substring(start, i - start)
            If i < rtf.Length AndAlso rtf(i) = "-"c Then i += 1
            Do While i < rtf.Length AndAlso Char.IsDigit(rtf(i))
                i += 1
            Loop
            If i < rtf.Length AndAlso rtf(i) = " "c Then i += 1
            Return word
        End Function

        ' Whether the group opened just before i is a destination: {\* ...} or a listed one.
        Private Function IsDestination(rtf As String, i As Integer) As Boolean
            If i >= rtf.Length OrElse rtf(i) <> "\"c Then Return False
            If i + 1 < rtf.Length AndAlso rtf(i + 1) = "*"c Then Return True
            Dim position As Integer = i + 1
            Return Array.IndexOf(Destinations, ReadWord(rtf, position)) >= 0
        End Function

    End Module

End Namespace
