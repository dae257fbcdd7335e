Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test opens Form1 on a fresh database through OpenOn, acts through the TestForm helpers as a
''' user would, and checks what the database stores and what the grids show; each test closes its
''' form at the end.
''' </summary>
Public Class ContactsTests

    ''' <summary>
    ''' Tab indexes follow the order of TabControl1's pages, so 5 is the Search Contacts tab.
    ''' </summary>
    Private Sub ShowTab(form As Form, index As Integer)
        Find(Of TabControl)(form, "TabControl1").SelectedIndex = index
    End Sub

    'Shows a tab and picks the contact at index in its grid, as a user clicks it.
    Private Sub Pick(form As Form, tab As Integer, gridName As String, index As Integer)
        ShowTab(form, tab)
        Dim grid = Find(Of DataGridView)(form, gridName)
        ' Setting CurrentCell moves the grid's current row as a click would; index picks the
        ' contact by its row in the grid.
        grid.CurrentCell = grid.Rows(index).Cells(1)
    End Sub

    'Types a last name on the Search Contacts tab and clicks Search.
    Private Sub Search(form As Form, lastName As String)
        ShowTab(form, 5)
        Dim searchStrip = Find(Of ToolStrip)(form, "FillBySearchToolStrip")
        searchStrip.Items("SearchToolStripTextBox").Text = lastName
        searchStrip.Items("FillBySearchToolStripButton").PerformClick()
    End Sub

    <Fact>
    Public Sub CurrentContactsListsEveryContact()
        Dim form = OpenOn(Ada, Alan)
        Assert.Equal({Line(1, Ada), Line(2, Alan)}, Shown(Find(Of DataGridView)(form, "ContactsDataGridView")))
        form.Close()
    End Sub

    <Fact>
    Public Sub AddNewThenSaveStoresTheContactAndEveryShownTabShowsIt()
        Dim form = OpenOn(Ada)
        ' Tab 3 is shown before the add, so its grid ContactsDataGridView2 has been shown already
        ' and must still take the new row after the save.
        ShowTab(form, 3)
        ShowTab(form, 1)
        Click(form, "Button1")
        ' The empty suffix selects the add tab's boxes, such as FirstNameTextBox.
        Type(form, "", Alan)
        Assert.Equal("Saved", Answer(Sub() Click(form, "Button2")))
        Assert.Equal({Line(1, Ada), Line(2, Alan)}, Stored())
        For Each grid In {"ContactsDataGridView", "ContactsDataGridView2"}
            Assert.Equal(Stored(), Shown(Find(Of DataGridView)(form, grid)))
        Next
        ' One contact is stored already, so the new one gets ID 2, and IDTextBox2 must show it.
        Assert.Equal("2", Find(Of TextBox)(form, "IDTextBox2").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveChangesStoresTheEditOfThePickedContact()
        Dim form = OpenOn(Ada, Alan)
        ' Row 1 of the edit tab's grid is the second contact; Type with suffix "1" then overwrites
        ' its boxes with the third contact.
        Pick(form, 2, "ContactsDataGridView1", 1)
        Type(form, "1", Grace)
        Assert.Equal("Changes Saved", Answer(Sub() Click(form, "Button3")))
        Assert.Equal({Line(1, Ada), Line(2, Grace)}, Stored())
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteContactRemovesThePickedContact()
        Dim form = OpenOn(Ada, Alan)
        ' Row 0 of the delete tab's grid is the first contact, ID 1.
        Pick(form, 3, "ContactsDataGridView2", 0)
        Assert.Equal("Deleted", Answer(Sub() Click(form, "Button4")))
        Assert.Equal({Line(2, Alan)}, Stored())
        Assert.Equal({Line(2, Alan)}, Shown(Find(Of DataGridView)(form, "ContactsDataGridView")))
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteContactKeepsTheUnsavedEditsOfOtherContacts()
        Dim form = OpenOn(Ada, Alan)
        ' The edit of contact 2 is typed but not saved before the delete; the save afterwards must
        ' still store it, so the delete must not drop pending edits of other rows.
        Pick(form, 2, "ContactsDataGridView1", 1)
        Type(form, "1", Grace)
        Pick(form, 3, "ContactsDataGridView2", 0)
        Assert.Equal("Deleted", Answer(Sub() Click(form, "Button4")))
        ShowTab(form, 2)
        Assert.Equal("Changes Saved", Answer(Sub() Click(form, "Button3")))
        Assert.Equal({Line(2, Grace)}, Stored())
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteContactWithNoContactsDoesNothing()
        Dim form = OpenOn()
        ShowTab(form, 3)
        ' With no contacts, Button4 must show no message box, so Answer returns Nothing.
        Assert.Null(Answer(Sub() Click(form, "Button4")))
        Assert.Empty(Stored())
        form.Close()
    End Sub

    <Fact>
    Public Sub SearchShowsOnlyTheContactsWithThatLastName()
        Dim form = OpenOn(Ada, Alan, Grace)
        ' The search uses the second contact's last name, and each of the four grids must then
        ' list only that contact, ID 2.
        Search(form, "Turing")
        For Each grid In {"ContactsDataGridView", "ContactsDataGridView1", "ContactsDataGridView2", "ContactsDataGridView3"}
            Assert.Equal({Line(2, Alan)}, Shown(Find(Of DataGridView)(form, grid)))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub TheSearchBoxIsAsWideAsTheDesignerMakesIt()
        Dim form = OpenOn(Ada)
        ShowTab(form, 5)
        ' DoEvents lets the shown tab lay out, so the box has its designer width before it is
        ' read.
        Application.DoEvents()
        Assert.Equal(200, Find(Of ToolStrip)(form, "FillBySearchToolStrip").Items("SearchToolStripTextBox").Width)
        form.Close()
    End Sub

    <Fact>
    Public Sub AnErrorDuringTheSearchShowsItsMessage()
        Dim form = OpenOn(Ada)
        ' Dropping the table under the open form makes the search query fail; the box must carry
        ' the SQLite error text.
        Execute("DROP TABLE Contacts")
        Dim message = Answer(Sub() Search(form, "Lovelace"))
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
        ' The contact added at first start gets ID 1, and the edit tab's boxes must now hold it,
        ' so the save replaces that row instead of adding one.
        ShowTab(form, 2)
        Type(form, "1", Grace)
        Assert.Equal("Changes Saved", Answer(Sub() Click(form, "Button3")))
        Assert.Equal({Line(1, Grace)}, Stored())
        form.Close()
    End Sub

End Class
