<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IDLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim FirstNameLabel1 As System.Windows.Forms.Label
        Dim LastNameLabel1 As System.Windows.Forms.Label
        Dim AddressLabel1 As System.Windows.Forms.Label
        Dim CityLabel1 As System.Windows.Forms.Label
        Dim StateLabel1 As System.Windows.Forms.Label
        Dim ZipLabel1 As System.Windows.Forms.Label
        Dim PhoneLabel1 As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim FirstNameLabel2 As System.Windows.Forms.Label
        Dim LastNameLabel2 As System.Windows.Forms.Label
        Dim AddressLabel2 As System.Windows.Forms.Label
        Dim CityLabel2 As System.Windows.Forms.Label
        Dim StateLabel2 As System.Windows.Forms.Label
        Dim ZipLabel2 As System.Windows.Forms.Label
        Dim PhoneLabel2 As System.Windows.Forms.Label
        Dim EmailLabel2 As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.ContactsDataGridView = New System.Windows.Forms.DataGridView
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.LastNameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.ContactsDataGridView1 = New System.Windows.Forms.DataGridView
        Me.IDTextBox1 = New System.Windows.Forms.TextBox
        Me.FirstNameTextBox1 = New System.Windows.Forms.TextBox
        Me.LastNameTextBox1 = New System.Windows.Forms.TextBox
        Me.AddressTextBox1 = New System.Windows.Forms.TextBox
        Me.CityTextBox1 = New System.Windows.Forms.TextBox
        Me.StateTextBox1 = New System.Windows.Forms.TextBox
        Me.ZipTextBox1 = New System.Windows.Forms.TextBox
        Me.PhoneTextBox1 = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ContactsDataGridView2 = New System.Windows.Forms.DataGridView
        Me.IDTextBox2 = New System.Windows.Forms.TextBox
        Me.FirstNameTextBox2 = New System.Windows.Forms.TextBox
        Me.LastNameTextBox2 = New System.Windows.Forms.TextBox
        Me.AddressTextBox2 = New System.Windows.Forms.TextBox
        Me.CityTextBox2 = New System.Windows.Forms.TextBox
        Me.StateTextBox2 = New System.Windows.Forms.TextBox
        Me.ZipTextBox2 = New System.Windows.Forms.TextBox
        Me.PhoneTextBox2 = New System.Windows.Forms.TextBox
        Me.EmailTextBox2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactsDataSet = New EZContacts.ContactsDataSet
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactsTableAdapter = New EZContacts.ContactsDataSetTableAdapters.ContactsTableAdapter
        Me.ContactsDataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FillBySearchToolStrip = New System.Windows.Forms.ToolStrip
        Me.SearchToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.SearchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.FillBySearchToolStripButton = New System.Windows.Forms.ToolStripButton
        IDLabel = New System.Windows.Forms.Label
        FirstNameLabel = New System.Windows.Forms.Label
        LastNameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        ZipLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        IDLabel1 = New System.Windows.Forms.Label
        FirstNameLabel1 = New System.Windows.Forms.Label
        LastNameLabel1 = New System.Windows.Forms.Label
        AddressLabel1 = New System.Windows.Forms.Label
        CityLabel1 = New System.Windows.Forms.Label
        StateLabel1 = New System.Windows.Forms.Label
        ZipLabel1 = New System.Windows.Forms.Label
        PhoneLabel1 = New System.Windows.Forms.Label
        EmailLabel1 = New System.Windows.Forms.Label
        IDLabel2 = New System.Windows.Forms.Label
        FirstNameLabel2 = New System.Windows.Forms.Label
        LastNameLabel2 = New System.Windows.Forms.Label
        AddressLabel2 = New System.Windows.Forms.Label
        CityLabel2 = New System.Windows.Forms.Label
        StateLabel2 = New System.Windows.Forms.Label
        ZipLabel2 = New System.Windows.Forms.Label
        PhoneLabel2 = New System.Windows.Forms.Label
        EmailLabel2 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.ContactsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.ContactsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBySearchToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(958, 465)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ContactsDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(950, 439)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Current Contacts"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(IDLabel)
        Me.TabPage2.Controls.Add(Me.IDTextBox)
        Me.TabPage2.Controls.Add(FirstNameLabel)
        Me.TabPage2.Controls.Add(Me.FirstNameTextBox)
        Me.TabPage2.Controls.Add(LastNameLabel)
        Me.TabPage2.Controls.Add(Me.LastNameTextBox)
        Me.TabPage2.Controls.Add(AddressLabel)
        Me.TabPage2.Controls.Add(Me.AddressTextBox)
        Me.TabPage2.Controls.Add(CityLabel)
        Me.TabPage2.Controls.Add(Me.CityTextBox)
        Me.TabPage2.Controls.Add(StateLabel)
        Me.TabPage2.Controls.Add(Me.StateTextBox)
        Me.TabPage2.Controls.Add(ZipLabel)
        Me.TabPage2.Controls.Add(Me.ZipTextBox)
        Me.TabPage2.Controls.Add(PhoneLabel)
        Me.TabPage2.Controls.Add(Me.PhoneTextBox)
        Me.TabPage2.Controls.Add(EmailLabel)
        Me.TabPage2.Controls.Add(Me.EmailTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(950, 439)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Add Contacts"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(IDLabel1)
        Me.TabPage3.Controls.Add(Me.IDTextBox1)
        Me.TabPage3.Controls.Add(FirstNameLabel1)
        Me.TabPage3.Controls.Add(Me.FirstNameTextBox1)
        Me.TabPage3.Controls.Add(LastNameLabel1)
        Me.TabPage3.Controls.Add(Me.LastNameTextBox1)
        Me.TabPage3.Controls.Add(AddressLabel1)
        Me.TabPage3.Controls.Add(Me.AddressTextBox1)
        Me.TabPage3.Controls.Add(CityLabel1)
        Me.TabPage3.Controls.Add(Me.CityTextBox1)
        Me.TabPage3.Controls.Add(StateLabel1)
        Me.TabPage3.Controls.Add(Me.StateTextBox1)
        Me.TabPage3.Controls.Add(ZipLabel1)
        Me.TabPage3.Controls.Add(Me.ZipTextBox1)
        Me.TabPage3.Controls.Add(PhoneLabel1)
        Me.TabPage3.Controls.Add(Me.PhoneTextBox1)
        Me.TabPage3.Controls.Add(EmailLabel1)
        Me.TabPage3.Controls.Add(Me.EmailTextBox1)
        Me.TabPage3.Controls.Add(Me.ContactsDataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(950, 439)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Edit Contacts"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(IDLabel2)
        Me.TabPage4.Controls.Add(Me.IDTextBox2)
        Me.TabPage4.Controls.Add(FirstNameLabel2)
        Me.TabPage4.Controls.Add(Me.FirstNameTextBox2)
        Me.TabPage4.Controls.Add(LastNameLabel2)
        Me.TabPage4.Controls.Add(Me.LastNameTextBox2)
        Me.TabPage4.Controls.Add(AddressLabel2)
        Me.TabPage4.Controls.Add(Me.AddressTextBox2)
        Me.TabPage4.Controls.Add(CityLabel2)
        Me.TabPage4.Controls.Add(Me.CityTextBox2)
        Me.TabPage4.Controls.Add(StateLabel2)
        Me.TabPage4.Controls.Add(Me.StateTextBox2)
        Me.TabPage4.Controls.Add(ZipLabel2)
        Me.TabPage4.Controls.Add(Me.ZipTextBox2)
        Me.TabPage4.Controls.Add(PhoneLabel2)
        Me.TabPage4.Controls.Add(Me.PhoneTextBox2)
        Me.TabPage4.Controls.Add(EmailLabel2)
        Me.TabPage4.Controls.Add(Me.EmailTextBox2)
        Me.TabPage4.Controls.Add(Me.ContactsDataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(950, 439)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Delete Contacts"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ReportViewer1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(950, 439)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Contacts Report"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ContactsDataGridView
        '
        Me.ContactsDataGridView.AllowUserToAddRows = False
        Me.ContactsDataGridView.AutoGenerateColumns = False
        Me.ContactsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.ContactsDataGridView.DataSource = Me.ContactsBindingSource
        Me.ContactsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContactsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ContactsDataGridView.Name = "ContactsDataGridView"
        Me.ContactsDataGridView.Size = New System.Drawing.Size(944, 433)
        Me.ContactsDataGridView.TabIndex = 0
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(93, 57)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 0
        IDLabel.Text = "ID:"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(160, 54)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(246, 20)
        Me.IDTextBox.TabIndex = 1
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Location = New System.Drawing.Point(93, 83)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.Size = New System.Drawing.Size(60, 13)
        FirstNameLabel.TabIndex = 2
        FirstNameLabel.Text = "First Name:"
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Location = New System.Drawing.Point(160, 80)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(246, 20)
        Me.FirstNameTextBox.TabIndex = 3
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Location = New System.Drawing.Point(93, 109)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.Size = New System.Drawing.Size(61, 13)
        LastNameLabel.TabIndex = 4
        LastNameLabel.Text = "Last Name:"
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "LastName", True))
        Me.LastNameTextBox.Location = New System.Drawing.Point(160, 106)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(246, 20)
        Me.LastNameTextBox.TabIndex = 5
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(93, 135)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(48, 13)
        AddressLabel.TabIndex = 6
        AddressLabel.Text = "Address:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(160, 132)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(246, 20)
        Me.AddressTextBox.TabIndex = 7
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(93, 161)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 8
        CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(160, 158)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(246, 20)
        Me.CityTextBox.TabIndex = 9
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(93, 187)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 10
        StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(160, 184)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(246, 20)
        Me.StateTextBox.TabIndex = 11
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(93, 213)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(25, 13)
        ZipLabel.TabIndex = 12
        ZipLabel.Text = "Zip:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(160, 210)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(246, 20)
        Me.ZipTextBox.TabIndex = 13
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(93, 239)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(41, 13)
        PhoneLabel.TabIndex = 14
        PhoneLabel.Text = "Phone:"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(160, 236)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(246, 20)
        Me.PhoneTextBox.TabIndex = 15
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(93, 265)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 16
        EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(160, 262)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(246, 20)
        Me.EmailTextBox.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(221, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Add New"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(221, 288)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 23)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage6.Controls.Add(Me.FillBySearchToolStrip)
        Me.TabPage6.Controls.Add(Me.ContactsDataGridView3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(950, 439)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Search Contacts"
        '
        'ContactsDataGridView1
        '
        Me.ContactsDataGridView1.AllowUserToAddRows = False
        Me.ContactsDataGridView1.AutoGenerateColumns = False
        Me.ContactsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.ContactsDataGridView1.DataSource = Me.ContactsBindingSource
        Me.ContactsDataGridView1.Location = New System.Drawing.Point(242, 6)
        Me.ContactsDataGridView1.Name = "ContactsDataGridView1"
        Me.ContactsDataGridView1.Size = New System.Drawing.Size(700, 346)
        Me.ContactsDataGridView1.TabIndex = 0
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(21, 34)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(21, 13)
        IDLabel1.TabIndex = 1
        IDLabel1.Text = "ID:"
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(88, 31)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox1.TabIndex = 2
        '
        'FirstNameLabel1
        '
        FirstNameLabel1.AutoSize = True
        FirstNameLabel1.Location = New System.Drawing.Point(21, 60)
        FirstNameLabel1.Name = "FirstNameLabel1"
        FirstNameLabel1.Size = New System.Drawing.Size(60, 13)
        FirstNameLabel1.TabIndex = 3
        FirstNameLabel1.Text = "First Name:"
        '
        'FirstNameTextBox1
        '
        Me.FirstNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "FirstName", True))
        Me.FirstNameTextBox1.Location = New System.Drawing.Point(88, 57)
        Me.FirstNameTextBox1.Name = "FirstNameTextBox1"
        Me.FirstNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.FirstNameTextBox1.TabIndex = 4
        '
        'LastNameLabel1
        '
        LastNameLabel1.AutoSize = True
        LastNameLabel1.Location = New System.Drawing.Point(21, 86)
        LastNameLabel1.Name = "LastNameLabel1"
        LastNameLabel1.Size = New System.Drawing.Size(61, 13)
        LastNameLabel1.TabIndex = 5
        LastNameLabel1.Text = "Last Name:"
        '
        'LastNameTextBox1
        '
        Me.LastNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "LastName", True))
        Me.LastNameTextBox1.Location = New System.Drawing.Point(88, 83)
        Me.LastNameTextBox1.Name = "LastNameTextBox1"
        Me.LastNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LastNameTextBox1.TabIndex = 6
        '
        'AddressLabel1
        '
        AddressLabel1.AutoSize = True
        AddressLabel1.Location = New System.Drawing.Point(21, 112)
        AddressLabel1.Name = "AddressLabel1"
        AddressLabel1.Size = New System.Drawing.Size(48, 13)
        AddressLabel1.TabIndex = 7
        AddressLabel1.Text = "Address:"
        '
        'AddressTextBox1
        '
        Me.AddressTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Address", True))
        Me.AddressTextBox1.Location = New System.Drawing.Point(88, 109)
        Me.AddressTextBox1.Name = "AddressTextBox1"
        Me.AddressTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox1.TabIndex = 8
        '
        'CityLabel1
        '
        CityLabel1.AutoSize = True
        CityLabel1.Location = New System.Drawing.Point(21, 138)
        CityLabel1.Name = "CityLabel1"
        CityLabel1.Size = New System.Drawing.Size(27, 13)
        CityLabel1.TabIndex = 9
        CityLabel1.Text = "City:"
        '
        'CityTextBox1
        '
        Me.CityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "City", True))
        Me.CityTextBox1.Location = New System.Drawing.Point(88, 135)
        Me.CityTextBox1.Name = "CityTextBox1"
        Me.CityTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox1.TabIndex = 10
        '
        'StateLabel1
        '
        StateLabel1.AutoSize = True
        StateLabel1.Location = New System.Drawing.Point(21, 164)
        StateLabel1.Name = "StateLabel1"
        StateLabel1.Size = New System.Drawing.Size(35, 13)
        StateLabel1.TabIndex = 11
        StateLabel1.Text = "State:"
        '
        'StateTextBox1
        '
        Me.StateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "State", True))
        Me.StateTextBox1.Location = New System.Drawing.Point(88, 161)
        Me.StateTextBox1.Name = "StateTextBox1"
        Me.StateTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox1.TabIndex = 12
        '
        'ZipLabel1
        '
        ZipLabel1.AutoSize = True
        ZipLabel1.Location = New System.Drawing.Point(21, 190)
        ZipLabel1.Name = "ZipLabel1"
        ZipLabel1.Size = New System.Drawing.Size(25, 13)
        ZipLabel1.TabIndex = 13
        ZipLabel1.Text = "Zip:"
        '
        'ZipTextBox1
        '
        Me.ZipTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Zip", True))
        Me.ZipTextBox1.Location = New System.Drawing.Point(88, 187)
        Me.ZipTextBox1.Name = "ZipTextBox1"
        Me.ZipTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox1.TabIndex = 14
        '
        'PhoneLabel1
        '
        PhoneLabel1.AutoSize = True
        PhoneLabel1.Location = New System.Drawing.Point(21, 216)
        PhoneLabel1.Name = "PhoneLabel1"
        PhoneLabel1.Size = New System.Drawing.Size(41, 13)
        PhoneLabel1.TabIndex = 15
        PhoneLabel1.Text = "Phone:"
        '
        'PhoneTextBox1
        '
        Me.PhoneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Phone", True))
        Me.PhoneTextBox1.Location = New System.Drawing.Point(88, 213)
        Me.PhoneTextBox1.Name = "PhoneTextBox1"
        Me.PhoneTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.PhoneTextBox1.TabIndex = 16
        '
        'EmailLabel1
        '
        EmailLabel1.AutoSize = True
        EmailLabel1.Location = New System.Drawing.Point(21, 242)
        EmailLabel1.Name = "EmailLabel1"
        EmailLabel1.Size = New System.Drawing.Size(35, 13)
        EmailLabel1.TabIndex = 17
        EmailLabel1.Text = "Email:"
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Email", True))
        Me.EmailTextBox1.Location = New System.Drawing.Point(88, 239)
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.EmailTextBox1.TabIndex = 18
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(88, 266)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Save Changes"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ContactsDataGridView2
        '
        Me.ContactsDataGridView2.AllowUserToAddRows = False
        Me.ContactsDataGridView2.AutoGenerateColumns = False
        Me.ContactsDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.ContactsDataGridView2.DataSource = Me.ContactsBindingSource
        Me.ContactsDataGridView2.Location = New System.Drawing.Point(241, 9)
        Me.ContactsDataGridView2.Name = "ContactsDataGridView2"
        Me.ContactsDataGridView2.Size = New System.Drawing.Size(701, 354)
        Me.ContactsDataGridView2.TabIndex = 0
        '
        'IDLabel2
        '
        IDLabel2.AutoSize = True
        IDLabel2.Location = New System.Drawing.Point(23, 29)
        IDLabel2.Name = "IDLabel2"
        IDLabel2.Size = New System.Drawing.Size(21, 13)
        IDLabel2.TabIndex = 1
        IDLabel2.Text = "ID:"
        '
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ID", True))
        Me.IDTextBox2.Location = New System.Drawing.Point(90, 26)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox2.TabIndex = 2
        '
        'FirstNameLabel2
        '
        FirstNameLabel2.AutoSize = True
        FirstNameLabel2.Location = New System.Drawing.Point(23, 55)
        FirstNameLabel2.Name = "FirstNameLabel2"
        FirstNameLabel2.Size = New System.Drawing.Size(60, 13)
        FirstNameLabel2.TabIndex = 3
        FirstNameLabel2.Text = "First Name:"
        '
        'FirstNameTextBox2
        '
        Me.FirstNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "FirstName", True))
        Me.FirstNameTextBox2.Location = New System.Drawing.Point(90, 52)
        Me.FirstNameTextBox2.Name = "FirstNameTextBox2"
        Me.FirstNameTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.FirstNameTextBox2.TabIndex = 4
        '
        'LastNameLabel2
        '
        LastNameLabel2.AutoSize = True
        LastNameLabel2.Location = New System.Drawing.Point(23, 81)
        LastNameLabel2.Name = "LastNameLabel2"
        LastNameLabel2.Size = New System.Drawing.Size(61, 13)
        LastNameLabel2.TabIndex = 5
        LastNameLabel2.Text = "Last Name:"
        '
        'LastNameTextBox2
        '
        Me.LastNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "LastName", True))
        Me.LastNameTextBox2.Location = New System.Drawing.Point(90, 78)
        Me.LastNameTextBox2.Name = "LastNameTextBox2"
        Me.LastNameTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LastNameTextBox2.TabIndex = 6
        '
        'AddressLabel2
        '
        AddressLabel2.AutoSize = True
        AddressLabel2.Location = New System.Drawing.Point(23, 107)
        AddressLabel2.Name = "AddressLabel2"
        AddressLabel2.Size = New System.Drawing.Size(48, 13)
        AddressLabel2.TabIndex = 7
        AddressLabel2.Text = "Address:"
        '
        'AddressTextBox2
        '
        Me.AddressTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Address", True))
        Me.AddressTextBox2.Location = New System.Drawing.Point(90, 104)
        Me.AddressTextBox2.Name = "AddressTextBox2"
        Me.AddressTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox2.TabIndex = 8
        '
        'CityLabel2
        '
        CityLabel2.AutoSize = True
        CityLabel2.Location = New System.Drawing.Point(23, 133)
        CityLabel2.Name = "CityLabel2"
        CityLabel2.Size = New System.Drawing.Size(27, 13)
        CityLabel2.TabIndex = 9
        CityLabel2.Text = "City:"
        '
        'CityTextBox2
        '
        Me.CityTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "City", True))
        Me.CityTextBox2.Location = New System.Drawing.Point(90, 130)
        Me.CityTextBox2.Name = "CityTextBox2"
        Me.CityTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox2.TabIndex = 10
        '
        'StateLabel2
        '
        StateLabel2.AutoSize = True
        StateLabel2.Location = New System.Drawing.Point(23, 159)
        StateLabel2.Name = "StateLabel2"
        StateLabel2.Size = New System.Drawing.Size(35, 13)
        StateLabel2.TabIndex = 11
        StateLabel2.Text = "State:"
        '
        'StateTextBox2
        '
        Me.StateTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "State", True))
        Me.StateTextBox2.Location = New System.Drawing.Point(90, 156)
        Me.StateTextBox2.Name = "StateTextBox2"
        Me.StateTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox2.TabIndex = 12
        '
        'ZipLabel2
        '
        ZipLabel2.AutoSize = True
        ZipLabel2.Location = New System.Drawing.Point(23, 185)
        ZipLabel2.Name = "ZipLabel2"
        ZipLabel2.Size = New System.Drawing.Size(25, 13)
        ZipLabel2.TabIndex = 13
        ZipLabel2.Text = "Zip:"
        '
        'ZipTextBox2
        '
        Me.ZipTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Zip", True))
        Me.ZipTextBox2.Location = New System.Drawing.Point(90, 182)
        Me.ZipTextBox2.Name = "ZipTextBox2"
        Me.ZipTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox2.TabIndex = 14
        '
        'PhoneLabel2
        '
        PhoneLabel2.AutoSize = True
        PhoneLabel2.Location = New System.Drawing.Point(23, 211)
        PhoneLabel2.Name = "PhoneLabel2"
        PhoneLabel2.Size = New System.Drawing.Size(41, 13)
        PhoneLabel2.TabIndex = 15
        PhoneLabel2.Text = "Phone:"
        '
        'PhoneTextBox2
        '
        Me.PhoneTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Phone", True))
        Me.PhoneTextBox2.Location = New System.Drawing.Point(90, 208)
        Me.PhoneTextBox2.Name = "PhoneTextBox2"
        Me.PhoneTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.PhoneTextBox2.TabIndex = 16
        '
        'EmailLabel2
        '
        EmailLabel2.AutoSize = True
        EmailLabel2.Location = New System.Drawing.Point(23, 237)
        EmailLabel2.Name = "EmailLabel2"
        EmailLabel2.Size = New System.Drawing.Size(35, 13)
        EmailLabel2.TabIndex = 17
        EmailLabel2.Text = "Email:"
        '
        'EmailTextBox2
        '
        Me.EmailTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Email", True))
        Me.EmailTextBox2.Location = New System.Drawing.Point(90, 234)
        Me.EmailTextBox2.Name = "EmailTextBox2"
        Me.EmailTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.EmailTextBox2.TabIndex = 18
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(90, 261)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Delete Contact"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "ContactsDataSet_Contacts"
        ReportDataSource1.Value = Me.ContactsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EZContacts.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(944, 433)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "FirstName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LastName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "City"
        Me.DataGridViewTextBoxColumn5.HeaderText = "City"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "State"
        Me.DataGridViewTextBoxColumn6.HeaderText = "State"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Zip"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'ContactsBindingSource
        '
        Me.ContactsBindingSource.DataMember = "Contacts"
        Me.ContactsBindingSource.DataSource = Me.ContactsDataSet
        '
        'ContactsDataSet
        '
        Me.ContactsDataSet.DataSetName = "ContactsDataSet"
        Me.ContactsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "FirstName"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LastName"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "City"
        Me.DataGridViewTextBoxColumn14.HeaderText = "City"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "State"
        Me.DataGridViewTextBoxColumn15.HeaderText = "State"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Zip"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn20.HeaderText = "FirstName"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LastName"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "City"
        Me.DataGridViewTextBoxColumn23.HeaderText = "City"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "State"
        Me.DataGridViewTextBoxColumn24.HeaderText = "State"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Zip"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'ContactsTableAdapter
        '
        Me.ContactsTableAdapter.ClearBeforeFill = True
        '
        'ContactsDataGridView3
        '
        Me.ContactsDataGridView3.AllowUserToAddRows = False
        Me.ContactsDataGridView3.AutoGenerateColumns = False
        Me.ContactsDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.ContactsDataGridView3.DataSource = Me.ContactsBindingSource
        Me.ContactsDataGridView3.Location = New System.Drawing.Point(0, 32)
        Me.ContactsDataGridView3.Name = "ContactsDataGridView3"
        Me.ContactsDataGridView3.Size = New System.Drawing.Size(944, 401)
        Me.ContactsDataGridView3.TabIndex = 0
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn29.HeaderText = "FirstName"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LastName"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "City"
        Me.DataGridViewTextBoxColumn32.HeaderText = "City"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "State"
        Me.DataGridViewTextBoxColumn33.HeaderText = "State"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Zip"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'FillBySearchToolStrip
        '
        Me.FillBySearchToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillBySearchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripLabel, Me.SearchToolStripTextBox, Me.FillBySearchToolStripButton})
        Me.FillBySearchToolStrip.Location = New System.Drawing.Point(0, 4)
        Me.FillBySearchToolStrip.Name = "FillBySearchToolStrip"
        Me.FillBySearchToolStrip.Size = New System.Drawing.Size(319, 25)
        Me.FillBySearchToolStrip.TabIndex = 1
        Me.FillBySearchToolStrip.Text = "FillBySearchToolStrip"
        '
        'SearchToolStripLabel
        '
        Me.SearchToolStripLabel.Name = "SearchToolStripLabel"
        Me.SearchToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.SearchToolStripLabel.Text = "Last Name:"
        '
        'SearchToolStripTextBox
        '
        Me.SearchToolStripTextBox.Name = "SearchToolStripTextBox"
        Me.SearchToolStripTextBox.Size = New System.Drawing.Size(200, 25)
        ' Mono sizes a ToolStripTextBox by its text and ignores Size: a minimum keeps it 200 wide.
        Me.SearchToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(200, 0)
        '
        'FillBySearchToolStripButton
        '
        Me.FillBySearchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBySearchToolStripButton.Name = "FillBySearchToolStripButton"
        Me.FillBySearchToolStripButton.Size = New System.Drawing.Size(44, 22)
        Me.FillBySearchToolStripButton.Text = "Search"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 465)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "EZ Contacts"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.ContactsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.ContactsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBySearchToolStrip.ResumeLayout(False)
        Me.FillBySearchToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ContactsDataSet As EZContacts.ContactsDataSet
    Friend WithEvents ContactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactsTableAdapter As EZContacts.ContactsDataSetTableAdapters.ContactsTableAdapter
    Friend WithEvents ContactsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LastNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ContactsDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents IDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LastNameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ContactsDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ContactsDataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillBySearchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SearchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillBySearchToolStripButton As System.Windows.Forms.ToolStripButton

End Class
