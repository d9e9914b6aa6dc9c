Imports System.Data.OleDb

Public Class FrmMain
    ''' <summary>
    ''' The bank path comes from databasetrak once, when the form instance is built, so a changed
    ''' data\path.txt only reaches the connection in a new FrmMain.
    ''' </summary>
    Dim Connectionstring As String = "provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database password=YOUR_DB_PASSWORD;Data Source=" & databasetrak()
    ''' <summary>
    ''' This one connection serves every query and insert here. Each caller opens it and closes it
    ''' in a Finally, so the calls must not overlap: opening a connection that is already open
    ''' throws.
    ''' </summary>
    Dim conn As New OleDbConnection(Connectionstring)

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        databaseiffound()
        ' GetmaX puts a database error in ToolStripStatusLabel1 itself; the count goes there only
        ' when it did not.
        Dim count As Integer = GetmaX()
        If ToolStripStatusLabel1.Text = "" Then ToolStripStatusLabel1.Text = "عدد الأكواد في البنك : " & count
        ToolStripStatusLabel2.Text = "التاريخ : " & ToHijra(Now, "d")
    End Sub

    ''' <summary>
    ''' Runs a query whose ? marks take the values in order, and returns its rows as table "data".
    ''' </summary>
    Function GetData(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' Values are bound to the ? marks by position, so their order must follow the SQL, and the
        ' "?" name plays no part. Finally closes the connection even when Fill throws. The error
        ' then goes on to the caller, which catches OleDbException.
        Dim ds As New DataSet()
        Dim adapt As New OleDbDataAdapter(sql, conn)
        For Each value As Object In values
            adapt.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        Try
            conn.Open()
            adapt.Fill(ds, "data")
        Finally
            adapt.Dispose()
            conn.Close()
        End Try
        Return ds.Tables("data")
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Wrapping the text in % matches it anywhere in the name, so "msg" finds "msg box" and
            ' "msg yes no". An empty box gives "%%", which lists every row. Passing the text as a
            ' value keeps any quotes in it out of the SQL.
            Dim found As DataTable = GetData("SELECT * FROM data WHERE name LIKE ?", "%" & TxtSearch.Text & "%")
            ListBox1.DataSource = found
            ListBox1.DisplayMember = "name"
            Label2.Text = "عدد النتائج : " & found.Rows.Count
        Catch ex As OleDbException
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SelectedItem is a DataRowView only while the list is bound to a table and has a
        ' selection. Otherwise the fields are left as they are.
        Dim row As DataRowView = TryCast(ListBox1.SelectedItem, DataRowView)
        If row Is Nothing Then Exit Sub
        TextBoxX1.Text = row("name").ToString
        TextBoxX2.Text = row("tool").ToString
        ' The code column holds RTF markup, so it goes to Rtf rather than Text.
        RtbDoc.Rtf = row("code").ToString
        TextBoxX3.Text = row("part").ToString
        Label1.Text = row("id").ToString
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Form4.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Form5.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' A new Form6 lists the favourites as the database holds them now.
        My.Forms.Form6 = Nothing
        Form6.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim count As Integer = GetmaX()
        If count = 0 Then Exit Sub
        Try
            Randomize()
            ' Int(Rnd() * count) gives a row index from 0 to count - 1. With count 3 and Rnd 0.9,
            ' Int(2.7) is 2, which is the third row.
            Dim row As DataRow = GetData("SELECT * FROM data").Rows(Int(Rnd() * count))
            Form7.TextBox1.Text = row("name").ToString
            Form7.RichTextBox1.Rtf = row("code").ToString
            Form7.Show()
        Catch ex As OleDbException
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If TextBoxX1.Text = "" Then Exit Sub
        ' The favourite is stored by the code's name, not by its id.
        Dim cmd As New OleDbCommand("INSERT INTO fev (fev) VALUES (?)", conn)
        cmd.Parameters.AddWithValue("@fev", TextBoxX1.Text)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            MsgBox("تمت الأضافة إلى المفضلة", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading)
        Catch ex As OleDbException
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub
End Class
