Imports System.Configuration
Imports System.Data.Common
Imports System.IO
Imports NUnit.Framework

' Drives Form1 and AcesssData as a user does and reads the Students database (stubs/Students.sql) afterwards.
<TestFixture>
Public Class DepartmentsTests

    ''' <summary>
    ''' Each entry is ID, name and number split by single spaces, the same shape Departments()
    ''' returns, so names cannot contain spaces.
    ''' </summary>
    Private Shared ReadOnly Seeded As String() = {"1 Mathematics 101", "2 History 102", "3 Physics 103"}

    ''' <summary>
    ''' Uses the provider factory named in the config entry; callers dispose the connection.
    ''' </summary>
    Private Shared Function Open() As DbConnection
        Dim settings = ConfigurationManager.ConnectionStrings("StudentsConnectionString")
        Dim connection = DbProviderFactories.GetFactory(settings.ProviderName).CreateConnection()
        connection.ConnectionString = settings.ConnectionString
        connection.Open()
        Return connection
    End Function

    ''' <summary>
    ''' Unnamed parameters are added in argument order, so they bind positionally to the ?
    ''' placeholders; each call opens its own connection.
    ''' </summary>
    Private Shared Sub Execute(sql As String, ParamArray values() As Object)
        Using connection = Open(), command = connection.CreateCommand()
            command.CommandText = sql
            For Each value In values
                Dim parameter = command.CreateParameter()
                parameter.Value = value
                command.Parameters.Add(parameter)
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Departments() As String()
        Dim rows As New List(Of String)
        Using connection = Open(), command = connection.CreateCommand()
            ' Ordering by ID lets results compare element by element with expected arrays.
            command.CommandText = "SELECT DepartmentID, DepartmentName, DepartmentNumber FROM Departments ORDER BY DepartmentID"
            Using reader = command.ExecuteReader()
                While reader.Read()
                    rows.Add(reader(0) & " " & reader(1) & " " & reader(2))
                End While
            End Using
        End Using
        Return rows.ToArray()
    End Function

    <SetUp>
    Public Sub FreshDatabase()
        ' Re-creating from Students.sql, copied beside the test assembly, gives every test exactly
        ' the three seeded rows.
        Execute("DROP TABLE IF EXISTS Departments")
        Execute(File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "Students.sql")))
        For Each row In Seeded
            Dim values = row.Split(" "c)
            ' The last two values are the same for every seeded row.
            Execute("INSERT INTO Departments VALUES (?, ?, ?, ?, ?)", CInt(values(0)), values(1), CInt(values(2)), "Manager", "Chair")
        Next
    End Sub

    Private Shared Function Show(formType As Type) As Form
        ' A new instance rather than the default form instance, so each test disposes its own
        ' form.
        Dim form = CType(Activator.CreateInstance(formType), Form)
        form.Show()
        ' Lets queued messages from showing the form run before controls are inspected.
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Grid(form As Form) As DataGridView
        Return CType(form.Controls("DepartmentsDataGridView"), DataGridView)
    End Function

    Private Shared Function Item(form As Form, name As String) As ToolStripItem
        Return CType(form.Controls("DepartmentsBindingNavigator"), ToolStrip).Items(name)
    End Function

    ' Types into a cell and leaves its editor open.
    Private Shared Sub Type(form As Form, row As Integer, column As Integer, text As String)
        Dim grid = DepartmentsTests.Grid(form)
        ' Moving CurrentCell ends the edit still open in the previous cell, committing text an
        ' earlier Type call left.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    <TestCase(GetType(Form1)), TestCase(GetType(AcesssData))>
    Public Sub OpensShowingEveryDepartmentAndMovesBetweenThem(formType As Type)
        Using form = Show(formType)
            ' Three rows for three records means no blank new-row placeholder is shown.
            Assert.AreEqual(3, Grid(form).Rows.Count)
            Assert.AreEqual("History", Grid(form).Rows(1).Cells(1).Value)
            Assert.AreEqual("of 3", Item(form, "BindingNavigatorCountItem").Text)
            Item(form, "BindingNavigatorMoveLastItem").PerformClick()
            Assert.AreEqual("3", Item(form, "BindingNavigatorPositionItem").Text)
            Item(form, "BindingNavigatorMovePreviousItem").PerformClick()
            Assert.AreEqual("2", Item(form, "BindingNavigatorPositionItem").Text)
            Item(form, "BindingNavigatorMoveFirstItem").PerformClick()
            ' From the first record one step forward gives position 2, whatever the earlier moves
            ' did.
            Item(form, "BindingNavigatorMoveNextItem").PerformClick()
            Assert.AreEqual("2", Item(form, "BindingNavigatorPositionItem").Text)
        End Using
    End Sub

    <TestCase(GetType(Form1)), TestCase(GetType(AcesssData))>
    Public Sub SavesAddedEditedAndDeletedDepartments(formType As Type)
        Using form = Show(formType)
            ' Right after opening the current record is ID 1; once it is gone the added row lands
            ' at index 2 and row 0 is History.
            Item(form, "BindingNavigatorDeleteItem").PerformClick()
            Item(form, "BindingNavigatorAddNewItem").PerformClick()
            Type(form, 2, 1, "Chemistry")
            Type(form, 2, 2, "104")
            Type(form, 0, 1, "Geography")
            ' The save click is expected to commit the edit still open in row 0.
            Item(form, "DepartmentsBindingNavigatorSaveItem").PerformClick()
        End Using
        ' Read after disposal, so only what Save wrote counts.
        Assert.AreEqual({"2 Geography 102", "3 Physics 103", "4 Chemistry 104"}, Departments())
    End Sub

    <Test>
    Public Sub SecondFillReplacesTheRows()
        Dim dataSet As New AccessForm.StudentsDataSet
        Dim adapter As New AccessForm.StudentsDataSetTableAdapters.DepartmentsTableAdapter
        adapter.Fill(dataSet.Departments)
        Execute("DELETE FROM Departments WHERE DepartmentID = ?", 1)
        ' After deleting one row the refill must leave just the two remaining rows, not keep the
        ' deleted one.
        Assert.AreEqual(2, adapter.Fill(dataSet.Departments))
        Assert.AreEqual(2, dataSet.Departments.Count)
    End Sub

    <Test>
    Public Sub TextInDepartmentNumberIsRefusedAndNeverSaved()
        Using form = Show(GetType(Form1))
            ' Text left open in the number cell's editor must never reach the database.
            Type(form, 0, 2, "abc")
            Item(form, "DepartmentsBindingNavigatorSaveItem").PerformClick()
        End Using
        Assert.AreEqual(Seeded, Departments())
    End Sub

    <Test>
    Public Sub NameOverFiftyLettersIsRefusedAndNeverSaved()
        Using form = Show(GetType(AcesssData))
            Type(form, 0, 1, New String("x"c, 51))
            ' One character over fifty; the save click is expected to let ArgumentException escape
            ' PerformClick.
            Assert.Throws(Of ArgumentException)(Sub() Item(form, "DepartmentsBindingNavigatorSaveItem").PerformClick())
        End Using
        Assert.AreEqual(Seeded, Departments())
    End Sub

End Class
