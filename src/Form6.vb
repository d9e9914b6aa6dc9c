' Lists the distinct favourite names stored in the fev table of the Access database and lets the
' user delete one or open its matching code entry in FrmMain. One connection and one BindingSource
' are shared by every handler. BS is bound to ds1's fev table on load. Button3 then rebinds it to
' ds's data table before calling filltext, and filltext reads ds through BS.Position, so that
' order must hold.
Imports System.Data.OleDb

Public Class Form6
    ''' <summary>
    ''' Built when the form is constructed, so the database path from databasetrak is read once per
    ''' form instance.
    ''' </summary>
    Dim Connectionstring As String = "provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database password=YOUR_DB_PASSWORD;Data Source=" & databasetrak()
    Dim conn As New OleDbConnection(Connectionstring)
    Dim cmd As New OleDbCommand
    Dim adapt As New OleDbDataAdapter
    ''' <summary>
    ''' ds1 holds the favourites list and ds holds the code rows matched from the data table.
    ''' </summary>
    Dim ds, ds1 As New DataSet()
    Dim BS As New BindingSource
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            conn.Open()

            Dim sqlQuery As String = "SELECT DISTINCT fev FROM fev"
            adapt = New OleDbDataAdapter(sqlQuery, conn)
            ' Cleared before filling, so a reload after a delete replaces the rows instead of
            ' appending duplicates.
            ds1.Clear()
            adapt.Fill(ds1, "fev")
            BS.DataSource = ds1
            BS.DataMember = "fev"
            Me.ListBox1.DataSource = BS
            ListBox1.DisplayMember = "fev"
            adapt.Dispose() 'have to be closed when you connect to other sql statment'
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A position of -1 means the bound list is empty.
        If BS.Position = -1 Then Exit Sub
        Try

            cmd.Connection = conn
            cmd.CommandText = "DELETE FROM fev WHERE fev = ?"
            cmd.Parameters.Clear()
            ' The value comes from ds1 because BS is bound to ds1's fev table here. The DELETE
            ' removes every row whose fev equals it.
            cmd.Parameters.AddWithValue("@fev", ds1.Tables("fev").Rows(BS.Position)("fev").ToString())
            ' Opening an already open OleDbConnection throws, so any open state is closed first.
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            conn.Open()
            cmd.ExecuteNonQuery()
            ListBox1.DataSource = Nothing
            ListBox1.DisplayMember = ""
            conn.Close()
            ' Calling the Load handler directly requeries and rebinds the list after the delete.
            Form6_Load(Me, e)
            MsgBox("تم الحذف بنجاح", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "بنـــك الأكــــــــواد support@mail.example")
        Catch ex As OleDbException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current data row into FrmMain's controls, with the code column loaded as RTF. If
    ''' nothing matched, BS.Position is -1, indexing throws and only the message shows. FrmMain's
    ''' list is still cleared and the form is still shown.
    ''' </summary>
    Sub filltext()

        Try

            With FrmMain

                .TextBoxX1.Text = ds.Tables("data").Rows(BS.Position)("name").ToString

                .TextBoxX2.Text = ds.Tables("data").Rows(BS.Position)("tool").ToString
                Dim code As String = ds.Tables("data").Rows(BS.Position)("code").ToString
                .RtbDoc.Rtf = code
                .TextBoxX3.Text = ds.Tables("data").Rows(BS.Position)("part").ToString
                .Label1.Text = ds.Tables("data").Rows(BS.Position)("id").ToString

            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        FrmMain.ListBox1.DataSource = Nothing
        FrmMain.ListBox1.DisplayMember = ""
        FrmMain.Label2.Text = ""
        FrmMain.Show()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim helpText As String = ""
        helpText &= "المفضلة خصصت لأضافة أكوادك المفضلة" & vbCrLf
        helpText &= "___________________________" & vbCrLf
        helpText &= "أولاً : لأضافة كود كليك يمين على محرر الكود وقم بالأضافة" & vbCrLf
        helpText &= "ثانيا : لأستعراض المفضلة >>أضافات>> المفضلة" & vbCrLf
        helpText &= "ثالثا : لحذف عنصر من المفضلة حدده وقم بحذفه" & vbCrLf
        helpText &= "رابعا : للعرض العنصر أنقر عليه ثم أضغط عرض" & vbCrLf
        helpText &= "لأي أستفسار قم بالأتصال بنا عن طريق الأيميل" & vbCrLf
        MsgBox(helpText, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, "المفضلة | مساعدة|  ")

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim favourite As String

        If BS.Position = -1 Then Exit Sub
        ' Read before BS is rebound, while Position still refers to the selected favourite.
        favourite = ds1.Tables("fev").Rows(BS.Position)("fev").ToString

        Try
            conn.Open()
            Dim sqlQuery As String = "SELECT * FROM data WHERE name LIKE ?"
            adapt = New OleDbDataAdapter(sqlQuery, conn)
            ' The % on both sides makes any name containing the favourite match, so "abc" also
            ' matches "xabcx".
            adapt.SelectCommand.Parameters.AddWithValue("@name", "%" & favourite & "%")
            ds.Clear()
            adapt.Fill(ds, "data")
            ' Rebinding moves BS to the first matching row, which is the row filltext then shows.
            BS.DataSource = ds
            BS.DataMember = "data"
            filltext()
            adapt.Dispose() 'have to be closed when you connect to other sql statment'
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
        Me.Close()
    End Sub
End Class
