' Shared helpers for the Access database: resolving its file path, checking that it exists,
' counting code rows, formatting dates in ar-SA culture and writing text files. Forms build their
' connection strings from databasetrak.
Imports System.Data.OleDb
Imports System.Globalization
Module Module1
    'Database for Access

#Region "Database for access 2000/2003/XP/Vista"
    ''' <summary>
    ''' Uses the first line of data\path.txt, resolved against the current directory. An empty line
    ''' or an unreadable file gives the default data\data.mdb under the startup folder, because
    ''' Resume Next leaves dbpath Nothing, which equals "".
    ''' </summary>
    Public Function databasetrak() As String
        On Error Resume Next
        Dim dbfile As String

        Dim filereader As New IO.StreamReader("data\path.txt")

        Dim dbpath As String

        dbpath = filereader.ReadLine

        If dbpath = "" Then
            dbfile = (Application.StartupPath & "\data\data.mdb")
        Else
            dbfile = dbpath
        End If
        filereader.Dispose()
        Return dbfile
    End Function
#End Region

    ''' <summary>
    ''' Returns the row count of the data table. After an OleDbException the message goes to
    ''' FrmMain's status label and the function returns 0.
    ''' </summary>
    Public Function GetmaX() As Integer
        Dim cn As New OleDbConnection
        Dim Sql As String
        Dim count As Integer

        Sql = "select count(*) from data"
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database password=YOUR_DB_PASSWORD;Data Source=" & databasetrak() & ";Persist Security Info=False"
        Try
            cn.Open()

            Dim cmd = New OleDbCommand(Sql, cn)
            count = cmd.ExecuteScalar

            Return count
        Catch oleex As OleDbException
            FrmMain.ToolStripStatusLabel1.Text = oleex.Message
        Finally
            cn.Close()
        End Try

    End Function
    ''' <summary>
    ''' The ar-SA culture's default calendar is Hijri-based, and a Nothing format gives the general
    ''' date pattern.
    ''' </summary>
    Public Function ToHijra(ByVal gDate As Date, Optional format As String = Nothing) As String
        Return gDate.ToString(format, New CultureInfo("ar-SA"))
    End Function

    Public Sub databaseiffound()
        ' End stops the whole application when the file is missing.
        If Not My.Computer.FileSystem.FileExists(databasetrak) Then
            MsgBox("عفوا ولكن قاعدة البيانات غير موجودة في مسارها " & vbCr & databasetrak)
            End
        End If

    End Sub

    Sub WriteTextToFile(ByVal Filename As String, ByVal Text As String)
        On Error GoTo Failed
        Dim FileWriter As IO.StreamWriter
        ' CreateText overwrites an existing file. Any failure is reported through MsgBox.
        FileWriter = IO.File.CreateText(Filename)
        FileWriter.Write(Text)
        FileWriter.Close()
        Exit Sub
Failed:
        MsgBox(Err.Description)
    End Sub

End Module
