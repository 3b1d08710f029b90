''' <summary>
''' Drives Form1 as AppMain starts it, against the Customers table that .ci/run loads; each test
''' loads the schema and its sample customers again before and after, so that the program starts on them.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The same entry of App.config that AppMain reads, so the direct SQL of these tests and the
    ''' form under test reach one database.
    ''' </summary>
    Private ReadOnly _connectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("Customers").ConnectionString
    ''' <summary>
    ''' Each form that StartProgram opens, kept so that Dispose can close it after the test.
    ''' </summary>
    Private ReadOnly _forms As New List(Of Form)()

    Public Sub New()
        ' xUnit builds a new instance for each test, so the eight sample customers are loaded
        ' again before each test, whatever an earlier test saved.
        LoadSampleCustomers()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In _forms
            form.Dispose()
        Next
        ' Loads the samples again after the forms are disposed, so rows this test saved or
        ' inserted do not stay in the table.
        LoadSampleCustomers()
    End Sub

    Private Sub LoadSampleCustomers()
        ' The four ".." parts climb from the test output directory back to the repository root;
        ' the whole script goes to the database as one command.
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "Customers.sql")))
    End Sub

    ''' <summary>
    ''' With no parameters given, the ParamArray is empty and AddRange adds nothing; each call opens
    ''' and disposes its own connection.
    ''' </summary>
    Private Sub Execute(ByVal sql As String, ByVal ParamArray parameters() As NpgsqlParameter)
        Using connection As New NpgsqlConnection(_connectionString), command As New NpgsqlCommand(sql, connection)
            command.Parameters.AddRange(parameters)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Starts the window as AppMain does: the connection string of App.config, then Form1.</summary>
    Private Function StartProgram() As Form1
        ' Set before Form1 is created, because the business layer reads this shared value when it
        ' opens its connection to fill.
        MicroFour.StrataFrame.Data.DataLayer.ConnectionString = _connectionString
        Dim form As New Form1()
        _forms.Add(form)
        form.Show()
        ' Lets pending window messages run, so the bound controls show their rows before the test
        ' asserts.
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        ' Searches all nested controls; a missing name makes the (0) throw, and a control of
        ' another type makes DirectCast throw.
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub ClickLink(ByVal form As Form, ByVal name As String)
        Dim link = Find(Of LinkLabel)(form, name)
        ' Raises LinkClicked through the protected OnLinkClicked with the link's first link, as a
        ' mouse click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    Private Shared Sub TypeIntoCell(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer, ByVal text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        ' The edit is left open; moving CurrentCell to another cell later commits it, and Save or
        ' Undo must end the one still open.
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>Asserts that the row index label, the grid, Label2 and ComboBox1 all stand on one customer.</summary>
    Private Shared Sub AssertCurrent(ByVal form As Form, ByVal index As Integer, ByVal lastName As String)
        Assert.Equal(index.ToString(), Find(Of Label)(form, "lblRowIndex").Text)
        Assert.Equal(index, Find(Of DataGridView)(form, "DataGridView1").CurrentCell.RowIndex)
        Assert.Equal(lastName, Find(Of Label)(form, "Label2").Text)
        Assert.Equal(lastName, Find(Of ComboBox)(form, "ComboBox1").Text)
    End Sub

    Private Shared Function LastNames(ByVal form As Form) As String()
        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        ' The grid's placeholder row for a new record has no customer, so it is skipped.
        Return (From row As DataGridViewRow In grid.Rows Where Not row.IsNewRow Select CStr(row.Cells("CustLastNameDataGridViewTextBoxColumn").Value)).ToArray()
    End Function

    ''' <summary>
    ''' The sample script's customers in cust_pk order, which is the order the form shows them in.
    ''' </summary>
    Private Shared ReadOnly SampleLastNames() As String = {"Whitaker", "Delgado", "Okafor", "Lindqvist", "Brennan", "Gruber", "Watanabe", "Fontaine"}

    <Fact>
    Public Sub OpensWithTheCustomersInEveryBoundControl()
        Dim form = StartProgram()

        Assert.Equal(SampleLastNames, LastNames(form))
        Assert.Equal("Whitaker", Find(Of Label)(form, "Label2").Text)
        Assert.Equal(SampleLastNames.Length, Find(Of ComboBox)(form, "ComboBox1").Items.Count)
        ' Before any navigation, the row index label still shows "...", not "0".
        Assert.Equal("...", Find(Of Label)(form, "lblRowIndex").Text)
    End Sub

    <Fact>
    Public Sub NavigationLinksMoveEveryBoundControl()
        Dim form = StartProgram()

        ' Eight rows, so the last one is index 7.
        ClickLink(form, "lnkGoBottom")
        AssertCurrent(form, 7, "Fontaine")
        ClickLink(form, "lnkPrevious")
        AssertCurrent(form, 6, "Watanabe")
        ClickLink(form, "lnkGoTop")
        AssertCurrent(form, 0, "Whitaker")
        ClickLink(form, "lnkNext")
        AssertCurrent(form, 1, "Delgado")
    End Sub

    <Fact>
    Public Sub PreviousOnTheFirstRowAndNextOnTheLastStayPut()
        Dim form = StartProgram()

        ' From index 0, Previous asks for -1, and the form must stay on 0; below, Next on 7 asks
        ' for 8 and must stay on 7.
        ClickLink(form, "lnkPrevious")
        AssertCurrent(form, 0, "Whitaker")
        ClickLink(form, "lnkGoBottom")
        ClickLink(form, "lnkNext")
        AssertCurrent(form, 7, "Fontaine")
    End Sub

    <Fact>
    Public Sub PickingARowInTheGridOrANameInTheComboBoxMovesTheRecord()
        Dim form = StartProgram()

        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        ' The grid moves the binding source, and the binding source moves the business object, so
        ' every other bound control must follow.
        grid.CurrentCell = grid.Rows(2).Cells(0)
        Application.DoEvents()
        AssertCurrent(form, 2, "Okafor")

        Find(Of ComboBox)(form, "ComboBox1").SelectedIndex = 4
        Application.DoEvents()
        AssertCurrent(form, 4, "Brennan")
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditedRowsToTheDatabase()
        Dim form = StartProgram()
        Dim grid = Find(Of DataGridView)(form, "DataGridView1")

        TypeIntoCell(grid, "CustLastNameDataGridViewTextBoxColumn", 1, "Dalton")
        ' The second edit is still open when Save is clicked.
        TypeIntoCell(grid, "CustLastNameDataGridViewTextBoxColumn", 5, "Grant")
        ClickLink(form, "lnkSave")

        ' A fresh form fills again from the database, so this checks what Save wrote, not the rows
        ' held in memory.
        Assert.Equal({"Whitaker", "Dalton", "Okafor", "Lindqvist", "Brennan", "Grant", "Watanabe", "Fontaine"}, LastNames(StartProgram()))
    End Sub

    <Fact>
    Public Sub UndoThrowsAwayWhatWasNotSaved()
        Dim form = StartProgram()
        Dim grid = Find(Of DataGridView)(form, "DataGridView1")

        TypeIntoCell(grid, "CustLastNameDataGridViewTextBoxColumn", 1, "Dalton")
        TypeIntoCell(grid, "CustLastNameDataGridViewTextBoxColumn", 5, "Grant")
        ClickLink(form, "lnkUndo")
        Assert.Equal(SampleLastNames, LastNames(form))

        ' Save after Undo must write nothing, so the database still holds the samples.
        ClickLink(form, "lnkSave")
        Assert.Equal(SampleLastNames, LastNames(StartProgram()))
    End Sub

    <Fact>
    Public Sub SaveWritesARowDeletedInTheGrid()
        Dim form = StartProgram()

        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        grid.Rows(2).Selected = True
        ' The Delete key, as a user presses it on the selected row.
        GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {Keys.Delete})
        ClickLink(form, "lnkSave")

        ' Okafor was row 2.
        Assert.Equal(SampleLastNames.Where(Function(name) name <> "Okafor"), LastNames(StartProgram()))
    End Sub

    <Fact>
    Public Sub OpensWithTheFirstHundredCustomersInKeyOrder()
        ' With the 8 samples, the table then holds 128 rows; the first 100 by key are the 8
        ' samples and Extra1 to Extra92, provided new rows get higher cust_pk values.
        For number = 1 To 120
            ' The column name is quoted because PostgreSQL folds unquoted names to lower case.
            Execute("INSERT INTO Customers (""cust_LastName"") VALUES (@name)", New NpgsqlParameter("name", "Extra" & number))
        Next

        Dim names = LastNames(StartProgram())

        Assert.Equal(100, names.Length)
        Assert.Equal(SampleLastNames, names.Take(8))
        Assert.Equal("Extra92", names.Last())
    End Sub

End Class
