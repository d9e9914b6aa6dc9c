''' <summary>
''' A topmost window placed at the working area's left edge, 400 pixels below its top, whose buttons
''' close it or copy RichTextBox1's selected text to the clipboard.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.Location = New System.Drawing.Point(My.Computer.Screen.WorkingArea.X, My.Computer.Screen.WorkingArea.Y + 400)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.RichTextBox1.Copy()
        MsgBox("تم النسخ")
    End Sub
End Class
