' Drives Home as the program shows it; modal boxes are answered from a Timer, the controls found by name.
Public Class HomeTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so each test gets its own Home, which is shown
    ''' here and disposed in Dispose.
    ''' </summary>
    Private ReadOnly Home As New Home
    Private ReadOnly Customers As String = "INSERT INTO Customers (Name, City, Id)"

    Public Sub New()
        Home.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Home.Dispose()
    End Sub

    ''' <summary>
    ''' Searches only Home's direct child controls by name, so a control placed inside a container
    ''' would not be found.
    ''' </summary>
    Private Function Ctl(name As String) As Control
        Return Home.Controls(name)
    End Function

    ''' <summary>
    ''' Reads the items of list_RemoveColumn, the columns Home parsed from the SQL, as strings.
    ''' </summary>
    Private Function Columns() As String()
        Return CType(Ctl("list_RemoveColumn"), ListBox).Items.Cast(Of String).ToArray
    End Function

    ' Runs action, answers the modal box it shows and gives back that box's caption (Nothing if none showed).
    Private Function Answer(result As DialogResult, action As Action) As String
        ' The Tick handler runs on the UI thread; while action waits inside a modal box, that
        ' box's message loop keeps the timer firing. Setting the box's DialogResult closes it and
        ' lets action return.
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Takes the first open form that is not Home, so the test
                                   ' expects no other window to be open.
                                   Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot Home)
                                   If box Is Nothing Then Exit Sub
                                   ' Stopping before answering keeps later boxes from being
                                   ' answered by this timer.
                                   timer.Stop()
                                   caption = box.Text
                                   box.DialogResult = result
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return caption
    End Function

    ''' <summary>
    ''' The queryType index selects the conversion: 0 is Insert and 1 is Update. The run must end in
    ''' the success box, and the clipboard must hold the same text as txt_VBA. CRLF is turned into
    ''' LF so the result can be compared with the multi-line literals below.
    ''' </summary>
    Private Function Convert(queryType As Integer) As String
        Ctl("txt_SQL").Text = Customers
        CType(Ctl("comb_QueryType"), ComboBox).SelectedIndex = queryType
        Assert.Equal("عملية ناجحة", Answer(DialogResult.OK, AddressOf CType(Ctl("cmd_Convert"), Button).PerformClick))
        Assert.Equal(Ctl("txt_VBA").Text, Clipboard.GetText)
        Return Ctl("txt_VBA").Text.Replace(vbCrLf, vbLf)
    End Function

    <Fact>
    Public Sub Start_OpensWindowOnInsert()
        Assert.True(Home.Visible)
        Assert.Equal("Convert SQL to VBA v0.1b", Home.Text)
        Assert.Equal("Insert", Ctl("comb_QueryType").Text)
        Assert.Equal(0, CType(Ctl("comb_QueryType"), ComboBox).SelectedIndex)
    End Sub

    <Fact>
    Public Sub ReadingSql_ListsTableAndColumns()
        Ctl("txt_SQL").Text = Customers
        Assert.Equal("Customers", Ctl("txt_TableName").Text)
        Assert.Equal({"Name", "City", "Id"}, Columns)

        Ctl("txt_SQL").Text = "INSERT INTO Customers ( Name, City )"
        Assert.Equal({"Name", "City"}, Columns)

        Ctl("txt_SQL").Text = Customers & " VALUES ('Ann', 'Rome', 1)"
        Assert.Equal("Customers", Ctl("txt_TableName").Text)
        Assert.Equal({"Name", "City", "Id"}, Columns)

        Ctl("txt_SQL").Text = "INSERT INTO Cust"
        Assert.Equal("", Ctl("txt_TableName").Text)
    End Sub

    <Fact>
    Public Sub RemovingColumn_YesRemovesNoKeeps()
        Dim list = CType(Ctl("list_RemoveColumn"), ListBox)
        Ctl("txt_SQL").Text = Customers
        Assert.Equal("", Answer(DialogResult.Yes, Sub() list.SelectedIndex = 1))
        Assert.Equal({"Name", "Id"}, Columns)
        Assert.Equal("", Answer(DialogResult.No, Sub() list.SelectedIndex = 0))
        Assert.Equal({"Name", "Id"}, Columns)
    End Sub

    <Fact>
    Public Sub SwitchingQueryType_ReadsSqlAgain()
        Ctl("txt_SQL").Text = Customers
        Answer(DialogResult.Yes, Sub() CType(Ctl("list_RemoveColumn"), ListBox).SelectedIndex = 1)
        CType(Ctl("comb_QueryType"), ComboBox).SelectedIndex = 1
        Assert.Equal({"Name", "City", "Id"}, Columns)
    End Sub

    <Fact>
    Public Sub ConvertInsert_WritesInsertSub()
        Assert.Equal("Public Sub Insert_Customers (Name, City, Id ) 
Dim mySQL As String
    mySQL = ""INSERT INTO Customers ""
    mySQL = mySQL & ""(Name, City, Id)""
    mySQL = mySQL & "" VALUES ""
    mySQL = mySQL & ""('"" & Name & ""','"" & City & ""','"" & Id & ""')""
    CurrentDb.Execute mySQL
End Sub", Convert(0))
    End Sub

    <Fact>
    Public Sub ConvertUpdate_WritesUpdateSubKeyedOnLastColumn()
        Assert.Equal("Public Sub Update_Customers ( Name, City, Id ) 
Dim mySQL As String
    mySQL = ""UPDATE Customers SET ""
    mySQL = mySQL & ""Name ='"" & Name & ""',"" & ""City ='"" & City & ""'""
    mySQL = mySQL & "" WHERE ""
    mySQL = mySQL & ""Id ="" & Id
    CurrentDb.Execute mySQL
End Sub", Convert(1))
    End Sub

    <Fact>
    Public Sub ConvertEmptySql_ShowsErrorAndConvertsNothing()
        Assert.Equal("ERROR!", Answer(DialogResult.OK, AddressOf CType(Ctl("cmd_Convert"), Button).PerformClick))
        Assert.Equal("", Ctl("txt_VBA").Text)
    End Sub

    <Fact>
    Public Sub TextHelpers_GiveTheirSlices()
        Assert.Equal("a, b", Home.Between("(a, b)", "(", ")"))
        Assert.Equal("a", Home.Before("a.b.c", "."))
        Assert.Equal("c", Home.After("a.b.c", "."))
        Assert.Equal("(a, b", Home.RemoveAfterChar("(a, b) x)", ")"))
        Assert.Equal("b", Home.RemoveBeforeChar("a (b", "("))
    End Sub

    <Fact>
    Public Sub TextHelpers_GiveEmptyOrThrowWithoutTheirMarks()
        Assert.Equal("", Home.Between("a, b)", "(", ")"))
        Assert.Equal("", Home.Between("(a, b", "(", ")"))
        Assert.Equal("", Home.Between(")(", "(", ")"))
        Assert.Equal("", Home.Before("abc", "."))
        Assert.Equal("", Home.After("abc", "."))
        Assert.Equal("", Home.After("abc.", "."))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() Home.RemoveAfterChar("(a, b", ")"))
    End Sub
End Class
