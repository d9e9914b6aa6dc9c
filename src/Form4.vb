''' <summary>
''' Finds a search term in FrmMain.RtbDoc and keeps a history of past terms in a text file under the
''' startup folder's data directory. On load, the history fills the TxtSearchTerm dropdown. Button1
''' saves the term to the history file and selects the first match from the start of the document,
''' while Button3 continues from the current selection. Both searches follow ChkMatchCase through
''' the CompareMethod they pass to InStr. PictureBox1 empties the history, and Timer1 keeps it
''' enabled only while the list holds items.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "بحث بكود :" + FrmMain.TextBoxX1.Text
        '################################################  autocomplete1.cos
        Dim objReader As New System.IO.StreamReader(Application.StartupPath & "\data\autocomlete1.Cob")
        ' The first line read is only echoed to the console, and the loop adds each later line, so
        ' the file's first line never becomes a suggestion. Comparing a string with Nothing also
        ' matches "", so blank lines are skipped.
        Dim sLine = objReader.ReadLine()
        Do Until sLine Is Nothing
            Console.WriteLine(sLine)
            sLine = objReader.ReadLine
            If sLine <> Nothing Then
                TxtSearchTerm.Items.Add(sLine)
            End If

        Loop
        objReader.Close()
        '################################################  /autocomplete1.cos
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        FrmMain.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If TxtSearchTerm.Text = "" Then Exit Sub
        TxtSearchTerm.Items.Add(TxtSearchTerm.Text)
        Dim history As String
        ' The whole file is read and rewritten with the term appended after a CRLF. This happens
        ' before the search runs, so a term is saved even when no match is found.
        history = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\data\autocomlete1.Cob")
        WriteTextToFile(Application.StartupPath & "\data\autocomlete1.Cob", history & vbCrLf & TxtSearchTerm.Text)


        Dim compare As CompareMethod
        If ChkMatchCase.Checked Then compare = CompareMethod.Binary Else compare = CompareMethod.Text

        Dim index As Integer = InStr(1, FrmMain.RtbDoc.Text, TxtSearchTerm.Text, compare)
        If index = 0 Then
            MessageBox.Show(TxtSearchTerm.Text & "لم يتم العثور على", "لا توجد نتيجة", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        End If

        ' InStr is 1-based and returns 0 when nothing matches, while Select takes a 0-based
        ' offset. For example, a match at InStr position 5 selects from offset 4.
        FrmMain.RtbDoc.Select(index - 1, TxtSearchTerm.Text.Length)
        FrmMain.RtbDoc.ScrollToCaret()
        FrmMain.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' SelectionStart is 0-based, so +1 gives the current match's InStr position and +1 more
        ' starts past it. Without this the same match would be found again. For example, selection
        ' 4 means the search starts at 6. With nothing selected the search starts at the caret.
        Dim index As Integer = FrmMain.RtbDoc.SelectionStart + If(FrmMain.RtbDoc.SelectionLength > 0, 2, 1)
        Dim compare As CompareMethod
        If ChkMatchCase.Checked Then compare = CompareMethod.Binary Else compare = CompareMethod.Text
        index = InStr(index, FrmMain.RtbDoc.Text, TxtSearchTerm.Text, compare)

        If index = 0 Then
            MessageBox.Show(TxtSearchTerm.Text & "لم يتم العثور على", "لا توجد نتيجة", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        FrmMain.RtbDoc.Select(index - 1, TxtSearchTerm.Text.Length)
        FrmMain.RtbDoc.ScrollToCaret()
        FrmMain.Focus()
    End Sub
    '############################################ funct wrtfile
    Sub WriteTextToFile(Filename As String, Text As String)
        Try
            Dim oWrite As System.IO.StreamWriter
            ' CreateText replaces any existing content, so callers pass the full text. A failure
            ' is shown in a message box instead of being raised to the caller.
            oWrite = System.IO.File.CreateText(Filename)
            oWrite.Write(Text)
            oWrite.Close()
        Catch Exp As Exception
            MsgBox(Exp.Message)
        End Try
    End Sub
    '!############################################ funct wrtfile
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Writing an empty string truncates the history file to zero length.
        WriteTextToFile(Application.StartupPath & "\data\autocomlete1.Cob", "")
        TxtSearchTerm.Items.Clear()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' This runs on every tick, so the clear icon becomes usable as soon as a term is added and
        ' is disabled once the list is empty.
        If TxtSearchTerm.Items.Count > 0 Then PictureBox1.Enabled = True Else : PictureBox1.Enabled = False
    End Sub

End Class
