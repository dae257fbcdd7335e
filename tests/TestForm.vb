Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Mono.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Opens Form1 as the program does, on a database file and settings of the test's own.
Friend Module TestForm

    Friend Const Fields As String = "FirstName, LastName, Address, City, State, Zip, Phone, Email"

    Friend ReadOnly Ada As String() = {"Ada", "Lovelace", "12 St James's Sq", "London", "LN", "10001", "555-0101", "ada@example.org"}
    Friend ReadOnly Alan As String() = {"Alan", "Turing", "2 Hamilton Tce", "Bletchley", "BK", "20002", "555-0102", "alan@example.org"}
    Friend ReadOnly Grace As String() = {"Grace", "Hopper", "9 Navy Yard", "Arlington", "VA", "30003", "555-0103", "grace@example.org"}

    'A contact as Stored() and Shown() give it.
    Friend Function Line(id As Integer, contact As String()) As String
        Return id & " " & String.Join(" ", contact)
    End Function

    Sub New()
        'My.Settings keeps its user.config under XDG_DATA_HOME: the test's folder, not the user's.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", NewFolder())
    End Sub

    Friend Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    'The program's My.Settings, which Form1_Load reads and saves.
    Friend ReadOnly Property Settings As ApplicationSettingsBase
        Get
            Dim settingsType = GetType(Form1).Assembly.GetType("EZContacts.My.MySettings")
            Return CType(settingsType.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        End Get
    End Property

    'Points |DataDirectory| at a new folder whose Contacts.db holds the given contacts, a row of Fields each.
    'Without contacts the folder holds no database yet, as at a first start.
    Friend Sub NewDatabase(ParamArray contacts As String()())
        AppDomain.CurrentDomain.SetData("DataDirectory", NewFolder())
        If contacts.Length = 0 Then Return
        Execute("CREATE TABLE Contacts (ID INTEGER PRIMARY KEY AUTOINCREMENT, FirstName TEXT, LastName TEXT, Address TEXT, " &
                "City TEXT, State TEXT, Zip TEXT, Phone TEXT, Email TEXT)")
        For Each contact In contacts
            Execute("INSERT INTO Contacts (" & Fields & ") VALUES (@0, @1, @2, @3, @4, @5, @6, @7)", contact)
        Next
    End Sub

    Friend Function Execute(sql As String, ParamArray values As String()) As DataTable
        Dim database = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Contacts.db")
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@" & i, values(i))
                Next
                Dim table As New DataTable()
                table.Load(command.ExecuteReader())
                Return table
            End Using
        End Using
    End Function

    'The contacts in the database, a line "ID FirstName LastName ... Email" each, in ID order.
    Friend Function Stored() As String()
        Return Execute("SELECT ID, " & Fields & " FROM Contacts ORDER BY ID").Rows.Cast(Of DataRow)().
            Select(Function(row) String.Join(" ", row.ItemArray)).ToArray()
    End Function

    'The records that a grid shows, a line of its cells each, as Stored() gives them.
    Friend Function Shown(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).
            Select(Function(row) String.Join(" ", row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value))).ToArray()
    End Function

    'Types a contact into the text boxes whose names end in suffix, a box after the other, as a user does.
    Friend Sub Type(form As Form, suffix As String, contact As String())
        Dim names = Fields.Split({", "}, StringSplitOptions.None)
        For i = 0 To names.Length - 1
            Dim box = Find(Of TextBox)(form, names(i) & "TextBox" & suffix)
            box.Focus()
            box.Text = contact(i)
        Next
    End Sub

    'Clicks a button as the mouse does: it takes the focus, which ends the typing in a text box, then clicks.
    Friend Sub Click(form As Form, buttonName As String)
        Dim button = Find(Of Button)(form, buttonName)
        button.Focus()
        button.PerformClick()
    End Sub

    'Loads Form1 over the current database with the given trial date; returns the text of the box it shows, if any.
    Friend Function Open(ByRef form As Form1, Optional creationDate As String = "NoDate") As String
        Settings("CreationDate") = creationDate
        Dim opened As New Form1()
        form = opened
        Return Answer(Sub() opened.Show())
    End Function

    'Loads Form1 over a new database with the given contacts, at a first start.
    Friend Function OpenOn(ParamArray contacts As String()()) As Form1
        NewDatabase(contacts)
        Dim form As Form1 = Nothing
        Open(form)
        Return form
    End Function

    Friend Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    'Runs what a user does that ends in a message box, closes the box as the user would and returns its text.
    Friend Function Answer(action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
            Application.DoEvents()
        End Using
        Return text
    End Function

End Module
