' Wraps a RichTextBox with a toolbar of four style toggles and exposes the box's content as a
' rough HTML string. Clicking a toggle flips one FontStyle flag on the selection and swaps that
' button's image. Moving the selection re-syncs all four images from the selected font. Every text
' change raises HTMLTextChange. The HTMLText getter rebuilds HTML from the box's RTF by splitting
' it on backslashes and sending each control-word piece through GetHTMLsimbols, which passes
' hex-escaped bytes to ConvertTo1251.
Imports System.Text

Public Class TextEditor

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        ' SelectionFont is Nothing when the selection spans more than one font; the click then
        ' does nothing and the button image stays as it was.
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle
            If RichTextBox1.SelectionFont.Bold Then
                ' And Not clears only the Bold bit, so Bold Or Italic (3) becomes Italic (2) and
                ' the other styles survive.
                newFontStyle = currentFont.Style And Not FontStyle.Bold
                ' The image shows the state after the click, the same one SelectionChanged would
                ' set for this selection.
                ToolStripButton1.Image = My.Resources.b_No
            Else
                newFontStyle = currentFont.Style Or FontStyle.Bold
                ToolStripButton1.Image = My.Resources.b_Ok
            End If
            ' Font is immutable, so a new one is built from the current family, size and other styles.
            RichTextBox1.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)

        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        ' Same toggle pattern as the bold button, acting on the Italic flag and the i_ images.
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle
            If RichTextBox1.SelectionFont.Italic Then
                newFontStyle = currentFont.Style And Not FontStyle.Italic
                ToolStripButton2.Image = My.Resources.i_No
            Else
                newFontStyle = currentFont.Style Or FontStyle.Italic
                ToolStripButton2.Image = My.Resources.i_Ok
            End If
            RichTextBox1.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)

        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle
            If RichTextBox1.SelectionFont.Underline Then
                newFontStyle = currentFont.Style And Not FontStyle.Underline
                ToolStripButton3.Image = My.Resources.u_No
            Else
                newFontStyle = currentFont.Style Or FontStyle.Underline
                ToolStripButton3.Image = My.Resources.u_Ok
            End If
            RichTextBox1.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)

        End If

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            Dim newFontStyle As System.Drawing.FontStyle
            If RichTextBox1.SelectionFont.Strikeout Then
                newFontStyle = currentFont.Style And Not FontStyle.Strikeout
                ToolStripButton4.Image = My.Resources.s_No
            Else
                newFontStyle = currentFont.Style Or FontStyle.Strikeout
                ToolStripButton4.Image = My.Resources.s_Ok
            End If
            RichTextBox1.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If
    End Sub

    Private Sub RichTextBox1_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RichTextBox1.SelectionChanged
        ' For a mixed-font selection all four images keep whatever the previous selection set.
        If RichTextBox1.SelectionFont Is Nothing Then
            Return
        End If
        If Not RichTextBox1.SelectionFont.Bold Then
            ToolStripButton1.Image = My.Resources.b_No
        Else
            ToolStripButton1.Image = My.Resources.b_Ok
        End If
        If Not RichTextBox1.SelectionFont.Italic Then
            ToolStripButton2.Image = My.Resources.i_No
        Else
            ToolStripButton2.Image = My.Resources.i_Ok
        End If
        If Not RichTextBox1.SelectionFont.Underline Then
            ToolStripButton3.Image = My.Resources.u_No
        Else
            ToolStripButton3.Image = My.Resources.u_Ok
        End If
        If Not RichTextBox1.SelectionFont.Strikeout Then
            ToolStripButton4.Image = My.Resources.s_No
        Else
            ToolStripButton4.Image = My.Resources.s_Ok
        End If
    End Sub
    ''' <summary>
    ''' Write-only, so callers can show or hide the toolbar but cannot read its state back.
    ''' </summary>
    Public WriteOnly Property ShowToolBar As Boolean
        Set(ByVal value As Boolean)
            ToolStrip1.Visible = value
        End Set
    End Property

    Public Event HTMLTextChange()
    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RichTextBox1.TextChanged
        ' The event carries no data, so handlers must read HTMLText, which re-parses the whole RTF
        ' on each call.
        RaiseEvent HTMLTextChange()
    End Sub

    Public Property HTMLText As String
        Get
            Dim rtf As String = RichTextBox1.Rtf
            ' Splitting on "}" and taking the second-to-last piece picks the body after the last
            ' header group closes and before the document's final brace. For "{\rtf1{\fonttbl{\f0
            ' Arial;}}\viewkind4...\par" & vbNewLine & "}" & vbNewLine, the pieces are header, "",
            ' body and tail, so index Length-2 is the body.
            Dim lns As String() = Split(rtf, "}", -1)
            ' Joining the lines with "" drops the line breaks the RTF writer inserts inside the
            ' body.
            lns = Split(lns(lns.Length - 2), vbNewLine, -1)
            ' The setup prefix is removed only when it appears in exactly this order. Its trailing
            ' backslash is removed with it, so the next split does not start with an empty piece.
            Dim result As String = Replace(Join(lns, ""), "\viewkind4\uc1\pard\f0\fs17\", "", 1, -1)
            ' After this split, each piece begins with a control word, such as "b Hello" or "par".
            lns = Split(result, "\", -1)
            result = "<p>"
            For Each ln As String In lns
                result = result & GetHTMLsimbols(ln)
            Next
            ' Dropping the last three characters removes the "<p>" opened by the final "par". For
            ' example, "<p>Hi</p><p>" becomes "<p>Hi</p>". Because result always starts with
            ' "<p>", the length is never below 3, so an empty body gives "".
            Return Mid(result, 1, result.Length - 3)
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    Public Function GetHTMLsimbols(ByVal value As String) As String
        ' Longer words are tested before shorter words with the same start ("b0" before "b",
        ' "ulnone" before "ul"). Each Mid offset skips the word and its trailing space, so "b
        ' Hello" becomes "<b>Hello".
        If value.StartsWith("fs17 ") Then
            value = Mid(value, 6)
        ElseIf value.StartsWith("f1") Then
            value = Mid(value, 4)
        ElseIf value.StartsWith("b0") Then
            value = "</b>" & Mid(value, 4)
        ElseIf value.StartsWith("b") Then
            value = "<b>" & Mid(value, 3)
        ElseIf value.StartsWith("i0") Then
            value = "</i>" & Mid(value, 4)
        ElseIf value.StartsWith("i") Then
            value = "<i>" & Mid(value, 3)
        ElseIf value.StartsWith("ulnone") Then
            value = "</u>" & Mid(value, 8)
        ElseIf value.StartsWith("ul") Then
            value = "<u>" & Mid(value, 4)
        ElseIf value.StartsWith("strike0") Then
            value = "</strike>" & Mid(value, 9)
        ElseIf value.StartsWith("strike") Then
            value = "<strike>" & Mid(value, 8)
        End If
        ' A piece holding "'" carries a hex-escaped byte, which may be followed by plain text.
        If value.IndexOf("'") > -1 Then
            Return ConvertTo1251(value)
        End If
        ' Only pieces with no text after the word match exactly here. "par" becomes a paragraph
        ' break, and the listed setup words vanish. Any other piece, including an unknown control
        ' word, is returned as it is.
        Select Case value
            Case "par"
                Return "</p><p>"
            Case "lang1033"
                Return ""
            Case "lang1049"
                Return ""
            Case "viewkind4"
                Return ""
            Case "uc1"
                Return ""
            Case "pard"
                Return ""
            Case "f0"
                Return ""
            Case "f1"
                Return ""
            Case "fs17"
                Return ""
            Case "ul"
                Return "<u>"
            Case Else
                Return value
        End Select
    End Function


    ''' <summary>
    ''' Reads the two hex digits after "'" as one byte, e.g. "'c0" gives 192, decodes it with code
    ''' page 1251 and keeps the text around it, so "'e0, 7" gives "а, 7". A piece with no "'" or with
    ''' bad digits makes ToByte or Mid throw, and the piece comes back wrapped in angle brackets.
    ''' </summary>
    Public Function ConvertTo1251(ByVal value As String) As String
        Try
            ' A one-byte buffer is enough because code page 1251 maps each single byte to one
            ' character.
            Dim bytes(0) As Byte
            Dim p As Integer = InStr(value, "'")
            ' InStr is 1-based, so p + 1 is the first hex digit after the quote.
            bytes(0) = Convert.ToByte(Mid(value, p + 1, 2), 16)

            Dim letter As String = Encoding.GetEncoding(1251).GetString(bytes, 0, 1)

            ' p + 3 resumes just past the quote and its two digits.
            Return Mid(value, 1, p - 1) & letter & Mid(value, p + 3)
        Catch ex As Exception
            Return "<" & value & ">"
        End Try
    End Function

End Class
