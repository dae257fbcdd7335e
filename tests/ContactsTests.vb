Imports System.Windows.Forms
Imports Xunit

Public Class ContactsTests

    Private ReadOnly Ada As String() = {"Ada", "Lovelace", "12 St James's Sq", "London", "LN", "10001", "555-0101", "ada@example.org"}
    Private ReadOnly Alan As String() = {"Alan", "Turing", "2 Hamilton Tce", "Bletchley", "BK", "20002", "555-0102", "alan@example.org"}
    Private ReadOnly Grace As String() = {"Grace", "Hopper", "9 Navy Yard", "Arlington", "VA", "30003", "555-0103", "grace@example.org"}

    Private Function OpenOn(ParamArray contacts As String()()) As Form1
        NewDatabase(contacts)
        Dim form As Form1 = Nothing
        Open(form)
        Return form
    End Function

    Private Sub ShowTab(form As Form, index As Integer)
        Find(Of TabControl)(form, "TabControl1").SelectedIndex = index
    End Sub

    <Fact>
    Public Sub CurrentContactsListsEveryContact()
        Dim form = OpenOn(Ada, Alan)
        Assert.Equal({"1 " & String.Join(" ", Ada), "2 " & String.Join(" ", Alan)}, Shown(Find(Of DataGridView)(form, "ContactsDataGridView")))
        form.Close()
    End Sub

    <Fact>
    Public Sub AddNewThenSaveStoresTheContact()
        Dim form = OpenOn(Ada)
        ShowTab(form, 1)
        Click(form, "Button1")
        Type(form, "", Alan)
        Assert.Equal("Saved", Answer(Sub() Click(form, "Button2")))
        Assert.Equal({"1 " & String.Join(" ", Ada), "2 " & String.Join(" ", Alan)}, Stored())
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveChangesStoresTheEditOfThePickedContact()
        Dim form = OpenOn(Ada, Alan)
        ShowTab(form, 2)
        Dim grid = Find(Of DataGridView)(form, "ContactsDataGridView1")
        grid.CurrentCell = grid.Rows(1).Cells(1)
        Type(form, "1", Grace)
        Assert.Equal("Changes Saved", Answer(Sub() Click(form, "Button3")))
        Assert.Equal({"1 " & String.Join(" ", Ada), "2 " & String.Join(" ", Grace)}, Stored())
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteContactRemovesThePickedContact()
        Dim form = OpenOn(Ada, Alan)
        ShowTab(form, 3)
        Dim grid = Find(Of DataGridView)(form, "ContactsDataGridView2")
        grid.CurrentCell = grid.Rows(0).Cells(1)
        Assert.Equal("Deleted", Answer(Sub() Click(form, "Button4")))
        Assert.Equal({"2 " & String.Join(" ", Alan)}, Stored())
        Assert.Equal({"2 " & String.Join(" ", Alan)}, Shown(Find(Of DataGridView)(form, "ContactsDataGridView")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SearchShowsOnlyTheContactsWithThatLastName()
        Dim form = OpenOn(Ada, Alan, Grace)
        ShowTab(form, 5)
        CType(Find(Of ToolStrip)(form, "FillBySearchToolStrip").Items("SearchToolStripTextBox"), ToolStripTextBox).Text = "Turing"
        CType(Find(Of ToolStrip)(form, "FillBySearchToolStrip").Items("FillBySearchToolStripButton"), ToolStripButton).PerformClick()
        For Each grid In {"ContactsDataGridView", "ContactsDataGridView1", "ContactsDataGridView2", "ContactsDataGridView3"}
            Assert.Equal({"2 " & String.Join(" ", Alan)}, Shown(Find(Of DataGridView)(form, grid)))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub AnErrorDuringTheSearchShowsItsMessage()
        Dim form = OpenOn(Ada)
        Execute("DROP TABLE Contacts")
        ShowTab(form, 5)
        Dim message = Answer(Sub() CType(Find(Of ToolStrip)(form, "FillBySearchToolStrip").Items("FillBySearchToolStripButton"), ToolStripButton).PerformClick())
        Assert.Contains("no such table: Contacts", message)
        form.Close()
    End Sub

    <Fact>
    Public Sub AContactAddedAndSavedCanBeEditedInTheSameRun()
        Dim form = OpenOn()
        ShowTab(form, 1)
        Click(form, "Button1")
        Type(form, "", Ada)
        Assert.Equal("Saved", Answer(Sub() Click(form, "Button2")))
        ShowTab(form, 2)
        Type(form, "1", Grace)
        Assert.Equal("Changes Saved", Answer(Sub() Click(form, "Button3")))
        Assert.Equal({"1 " & String.Join(" ", Grace)}, Stored())
        form.Close()
    End Sub

End Class
