' Builds a message box from the form's choices of icon, button set, right alignment, title and
' text. It can show that box directly or write matching VB source text into RichTextBox1. The
' three getter functions each return a MsgBoxStyle value converted to its numeric text. Button1
' combines them with Or to show the box. Button4 and Button2 join them with the word " or " inside
' generated code, and Button2 also copies that code to the clipboard.
Imports System.Text
Public Class Form5

    Public Function getico() As String
        ' Information wins if ico1 is checked, Exclamation if ico2 is, and Critical is the
        ' fallback for any other state.
        If ico1.Checked = True Then
            Return MsgBoxStyle.Information
        ElseIf ico2.Checked = True Then
            Return MsgBoxStyle.Exclamation
        Else
            Return MsgBoxStyle.Critical
        End If
    End Function

    Public Function gets() As String
        ' Left unassigned when none of s1 to s4 is checked.
        Dim style As String
        If s1.Checked = True Then
            style = MsgBoxStyle.YesNoCancel
        ElseIf s2.Checked = True Then
            style = MsgBoxStyle.YesNo
        ElseIf s3.Checked = True Then
            style = MsgBoxStyle.OkOnly
        ElseIf s4.Checked = True Then
            style = MsgBoxStyle.RetryCancel
        End If
        Return style
    End Function

    Public Function getright() As String
        Dim align As String
        If rl.Checked = True Then
            align = MsgBoxStyle.MsgBoxRight
        Else
            ' Clearing the option also turns off right-to-left on the message text box, as a side
            ' effect of reading the style.
            TextBox2.RightToLeft = RightToLeft.No
            align = 0
        End If
        Return align

    End Function

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim quote, msgCode, msgBoxCode As String
        ' The file's text is placed on both sides of the title, so it acts as the quote around the
        ' title literal in the generated code.
        quote = My.Computer.FileSystem.ReadAllText("data\showme.p2h")
        msgCode = convertToVBCode(TextBox2.Lines, False, True)
        ' Doubling the double quotes keeps a quote typed in the title valid inside the emitted VB
        ' string literal.
        msgBoxCode = "msgbox(msg," & getright() & " or " & gets() & " or " & getico() & "," & quote & TextBox1.Text.Replace("""", """""") & quote & ")"
        RichTextBox1.Text = msgCode & vbCr & msgBoxCode
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The numeric strings are converted and OR-ed bitwise, e.g. MsgBoxRight 524288 Or YesNo 4
        ' Or Exclamation 48 gives 524340.
        MsgBox(TextBox2.Text, getright() Or gets() Or getico(), TextBox1.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim quote, msgCode, msgBoxCode As String
        quote = My.Computer.FileSystem.ReadAllText("data\showme.p2h")
        msgCode = convertToVBCode(TextBox2.Lines, False, True)
        msgBoxCode = "msgbox(msg," & getright() & " or " & gets() & " or " & getico() & "," & quote & TextBox1.Text.Replace("""", """""") & quote & ")"
        RichTextBox1.Text = msgCode & vbCr & msgBoxCode
        My.Computer.Clipboard.SetText(RichTextBox1.Text)
        MsgBox("تم النسخ")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both callers pass False, True, so they emit `Dim msg As String = ""` followed by one `msg
    ''' &amp;=` line per input line.
    ''' </summary>
    Private Function convertToVBCode(ByVal lines() As String, ByVal useStringBuilder As Boolean, ByVal addNewLineSymbole As Boolean) As String
        Dim str As New System.Text.StringBuilder(1024)
        If useStringBuilder Then
            str.Append("Dim msg As New System.Text.StringBuilder(1024)" & ControlChars.CrLf & _
                       ControlChars.CrLf)
            For Each line As String In lines
                str.Append(String.Format("msg.Append (""{0}""{1}) {2}", line.Replace("""", """"""), _
                                         IIf(addNewLineSymbole, " & ControlChars.CrLf ", ""), ControlChars.CrLf))
            Next line
        Else
            str.Append("Dim msg As String = """"" & ControlChars.CrLf & ControlChars.CrLf)
            For Each line As String In lines
                ' For example, the line He said "hi" becomes msg &= "He said ""hi""" &
                ' ControlChars.CrLf.
                str.Append(String.Format("msg &= ""{0}""{1} {2}", line.Replace("""", """"""), _
                                         IIf(addNewLineSymbole, " & ControlChars.CrLf ", ""), ControlChars.CrLf))
            Next line
        End If
        Return str.ToString
    End Function

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim helpText As String = ""
        helpText &= "يساعدك على كتابة الرسائل بسهولة تامة" & vbCrLf
        helpText &= "أولاً : قم بأختيار الأيقونة" & vbCrLf
        helpText &= "ثانياً : قالب الرسالة" & vbCrLf
        helpText &= "ثالثا : أختر المحاذاة" & vbCrLf
        helpText &= "رابعا : ضع عنوان الرسالة" & vbCrLf
        helpText &= "خامسا : أكتب النص المراد ظهوره" & vbCrLf
        helpText &= "سادسا : أنقر على تجربة ثم أنسخ الكود" & vbCrLf
        helpText &= "هذه الرسالة تم إنشاءه بواسطة هذا البرنامج!!!!" & vbCrLf
        ' The help text is shown right-aligned with the Information icon.
        MsgBox(helpText, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, "معالج إنشاء الرسائل")
    End Sub
End Class
