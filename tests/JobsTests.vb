Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test makes a bank of three codes, points data\path.txt at it and drives the program's forms.
Public Class JobsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own random temp folder for the bank and its data folder, and Dispose
    ''' deletes it, so no test sees another test's rows.
    ''' </summary>
    ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ReadOnly Bank As String = Path.Combine(Folder, "bank.mdb")
    ' Form4 keeps its history beside the program, which under the test host is the host's folder.
    ReadOnly History As String = Path.Combine(Application.StartupPath, "data", "autocomlete1.Cob")
    ''' <summary>
    ''' These are the program's shared default form instances. All tests share them, along with the
    ''' current directory and one history file, so the assembly turns off parallel runs and Dispose
    ''' resets each form.
    ''' </summary>
    ReadOnly Forms As Code_bank1.My.MyProject.MyForms = Code_bank1.My.MyProject.Forms

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "data"))
        ' The program looks for data\path.txt under the current directory. The fallback test
        ' deletes it there and then gets the path beside the program.
        Environment.CurrentDirectory = Folder
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "showme.p2h"), Path.Combine(Folder, "data", "showme.p2h"))
        ' The copied bank holds no codes, so the three rows below get ids 1 to 3 and the start
        ' test counts exactly 3.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "data.mdb"), Bank)
        Execute("INSERT INTO data (name, tool, code, part) VALUES " &
                "('msg box', 'VB.NET', '{\rtf1\ansi MsgBox(1)\par MsgBox(2)}', 'رسائل'), " &
                "('read file', 'VB.NET', '{\rtf1\ansi File.ReadAllText(p)}', 'ملفات'), " &
                "('msg yes no', 'VB6', '{\rtf1\ansi MsgBox(3, vbYesNo)}', 'رسائل')")
        File.WriteAllText(Path.Combine(Folder, "data", "path.txt"), Bank)
        Directory.CreateDirectory(Path.GetDirectoryName(History))
        ' The history starts empty so that the Form4 test can compare the file's exact contents.
        File.WriteAllText(History, "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form4 = Nothing
        Forms.Form5 = Nothing
        Forms.Form6 = Nothing
        Forms.Form7 = Nothing
        Forms.FrmMain = Nothing
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
        File.Delete(History)
    End Sub

    Sub Execute(ByVal sql As String)
        ' Each call opens a new connection and Using closes it, so the file is not held open when
        ' the forms open it.
        Using connection As New SqliteConnection("Data Source=" & Bank)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Runs an action that shows message boxes, closes each one and returns their captions.
    Shared Function Answering(ByVal action As Action) As List(Of String)
        ' The WinForms timer ticks on the UI thread while a modal box runs its message loop, so
        ' each tick can close the boxes that are open. A box's Text is its caption. An action that
        ' shows no box returns an empty list.
        Dim captions As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           captions.Add(box.Text)
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return captions
    End Function

    Function ShowCode(ByVal index As Integer) As Code_bank1.FrmMain
        ' An empty search lists all three codes in table order, so index 0 is "msg box" and index
        ' 1 is "read file".
        Dim main = Forms.FrmMain
        main.Show()
        main.TxtSearch.Text = ""
        main.Button1.PerformClick()
        main.ListBox1.SelectedIndex = index
        Return main
    End Function

    Function Favourites() As List(Of String)
        ' Menu item 4 builds a fresh Form6, so the list shows the favourites as they are stored
        ' now. GetItemText returns each item as it is displayed.
        Forms.FrmMain.ToolStripMenuItem4.PerformClick()
        Dim list = Forms.Form6.ListBox1
        Return list.Items.Cast(Of Object)().Select(Function(item) list.GetItemText(item)).ToList()
    End Function

    <Fact>
    Sub StartShowsCountAndHijriDate()
        Dim main = Forms.FrmMain
        main.Show()
        Assert.Equal("عدد الأكواد في البنك : 3", main.ToolStripStatusLabel1.Text)
        Assert.Contains(Code_bank1.ToHijra(Now, "d"), main.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Sub StartShowsTheEngineErrorWhenTheFileIsNoBank()
        ' A file that is not a database makes the count query fail. GetmaX then returns 0, and the
        ' status bar shows the engine's message instead of the count.
        File.WriteAllText(Bank, "not a database")
        Dim main = Forms.FrmMain
        main.Show()
        Assert.Equal(0, Code_bank1.GetmaX())
        Assert.Contains("not a database", main.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Sub DatabasePathComesFromPathTxtOrBesideTheProgram()
        Assert.Equal(Bank, Code_bank1.databasetrak())
        File.Delete(Path.Combine(Folder, "data", "path.txt"))
        ' Without path.txt, the path falls back to the data folder beside the program, joined with
        ' backslashes.
        Assert.Equal(Application.StartupPath & "\data\data.mdb", Code_bank1.databasetrak())
    End Sub

    <Fact>
    Sub SearchListsMatchingCodesAndShowsTheChosenOne()
        Dim main = Forms.FrmMain
        main.Show()
        main.TxtSearch.Text = "msg"
        main.Button1.PerformClick()
        Assert.Equal(2, main.ListBox1.Items.Count)
        Assert.Equal("عدد النتائج : 2", main.Label2.Text)
        ' Index 1 of the two matches is "msg yes no", the third row inserted, so its id is 3.
        main.ListBox1.SelectedIndex = 1
        Assert.Equal({"msg yes no", "VB6", "رسائل", "3"}, {main.TextBoxX1.Text, main.TextBoxX2.Text, main.TextBoxX3.Text, main.Label1.Text})
        Assert.Equal("MsgBox(3, vbYesNo)", main.RtbDoc.Text.Trim())
    End Sub

    <Fact>
    Sub Form4FindsATermAndTheNextOneAndKeepsItsHistory()
        Dim main = ShowCode(0)
        main.ToolStripMenuItem2.PerformClick()
        Dim search = Forms.Form4
        search.TxtSearchTerm.Text = "msgbox"
        search.Button1.PerformClick()
        ' The search ignores case by default, so "msgbox" selects the first MsgBox and its six
        ' characters.
        Assert.Equal(main.RtbDoc.Text.IndexOf("MsgBox"), main.RtbDoc.SelectionStart)
        Assert.Equal(6, main.RtbDoc.SelectionLength)
        ' Button3 moves on to the next match, here the second MsgBox. The history file then holds
        ' the term once, after a line break.
        search.Button3.PerformClick()
        Assert.Equal(main.RtbDoc.Text.LastIndexOf("MsgBox"), main.RtbDoc.SelectionStart)
        Assert.Equal(vbCrLf & "msgbox", File.ReadAllText(History))
    End Sub

    <Fact>
    Sub Form4ReportsAMissingTermAndIgnoresAnEmptyOne()
        Dim main = ShowCode(0)
        main.ToolStripMenuItem2.PerformClick()
        Dim search = Forms.Form4
        search.TxtSearchTerm.Text = "MSGBOX"
        search.ChkMatchCase.Checked = True
        ' With match case on, "MSGBOX" is not found, and exactly one box appears, captioned with
        ' the not-found text.
        Assert.Equal({"لا توجد نتيجة"}, Answering(AddressOf search.Button1.PerformClick))
        search.TxtSearchTerm.Text = ""
        Dim before = search.TxtSearchTerm.Items.Count
        Assert.Empty(Answering(AddressOf search.Button1.PerformClick))
        Assert.Equal(before, search.TxtSearchTerm.Items.Count)
    End Sub

    <Fact>
    Sub Form5WritesTheMessageCodeAndExitCloses()
        Forms.FrmMain.Show()
        Forms.FrmMain.ToolStripMenuItem3.PerformClick()
        Dim wizard = Forms.Form5
        wizard.ico2.Checked = True
        wizard.s3.Checked = True
        wizard.lr.Checked = True
        wizard.TextBox1.Text = "عنوان"
        wizard.TextBox2.Text = "say ""hi"""
        wizard.Button4.PerformClick()
        ' The Replace pair makes line ends comparable. Each LF becomes CRLF, and a CR just before
        ' it collapses back, so "\r\n" stays "\r\n" while a bare CR is kept.
        Assert.Equal("Dim msg As String = """"" & vbCrLf & vbCrLf & "msg &= ""say """"hi"""""" & ControlChars.CrLf  " & vbCrLf & vbCr &
                     "msgbox(msg,0 or 0 or 48,""عنوان"")", wizard.RichTextBox1.Text.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
        wizard.Button3.PerformClick()
        Assert.True(wizard.IsDisposed)
    End Sub

    <Fact>
    Sub AddedCodesAppearInTheFavourites()
        Dim main = ShowCode(0)
        Assert.Equal(1, Answering(AddressOf main.ToolStripMenuItem6.PerformClick).Count)
        Assert.Equal({"msg box"}, Favourites())
        main.ListBox1.SelectedIndex = 1
        Answering(AddressOf main.ToolStripMenuItem6.PerformClick)
        Assert.Equal({"msg box", "read file"}, Favourites().OrderBy(Function(name) name))
    End Sub

    <Fact>
    Sub Form6DeletesAFavourite()
        Execute("INSERT INTO fev (fev) VALUES ('msg box'), ('read file')")
        Forms.FrmMain.Show()
        Dim list = Favourites()
        Forms.Form6.ListBox1.SelectedIndex = list.IndexOf("read file")
        ' Deleting shows one box captioned with the program's title. The row then leaves both the
        ' open list and the database.
        Assert.Equal({"بنـــك الأكــــــــواد support@mail.example"}, Answering(AddressOf Forms.Form6.Button1.PerformClick))
        Assert.Equal(1, Forms.Form6.ListBox1.Items.Count)
        Assert.Equal({"msg box"}, Favourites())
        ' This click deletes the last favourite. With the list empty, the next click shows no box.
        Answering(AddressOf Forms.Form6.Button1.PerformClick)
        Assert.Empty(Answering(AddressOf Forms.Form6.Button1.PerformClick))
    End Sub

    <Fact>
    Sub Form6ShowsAFavouriteInTheMainWindow()
        Dim main = Forms.FrmMain
        main.Show()
        Favourites()
        ' Button3 is clicked first with no favourites listed, and the test only goes on if that
        ' raises no error.
        Forms.Form6.Button3.PerformClick()
        Execute("INSERT INTO fev (fev) VALUES ('msg box'), ('read file')")
        Dim list = Favourites()
        Forms.Form6.ListBox1.SelectedIndex = list.IndexOf("read file")
        Forms.Form6.Button3.PerformClick()
        ' The main window is filled with the row of the chosen name, which has id 2.
        Assert.Equal({"read file", "VB.NET", "ملفات", "2"}, {main.TextBoxX1.Text, main.TextBoxX2.Text, main.TextBoxX3.Text, main.Label1.Text})
        Assert.Equal("File.ReadAllText(p)", main.RtbDoc.Text.Trim())
    End Sub

    <Fact>
    Sub RandomCodeShowsOneOfTheBank()
        Dim codes As New Dictionary(Of String, String) From {{"msg box", "MsgBox(1)"}, {"read file", "File.ReadAllText(p)"}, {"msg yes no", "MsgBox(3, vbYesNo)"}}
        Forms.FrmMain.Show()
        Forms.FrmMain.ToolStripMenuItem5.PerformClick()
        Dim shown = Forms.Form7
        Assert.True(shown.Visible)
        ' The pick is random, so the test maps each name to the start of its plain code and
        ' accepts any of the three.
        Assert.StartsWith(codes(shown.TextBox1.Text), shown.RichTextBox1.Text)
    End Sub
End Class
