Public Class Form1

    Private Sub ContactsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Commits the row being edited so that Update sees its changes.
        Me.ContactsBindingSource.EndEdit()
        Me.ContactsTableAdapter.Update(Me.ContactsDataSet.Contacts)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ContactsTableAdapter.Fill(Me.ContactsDataSet.Contacts)
        ReportViewer1.RefreshReport()

        'check to see if there's a creation date setting
        If My.Settings.CreationDate = "NoDate" Then
            'set creation date
            My.Settings.CreationDate = Now.Date.ToShortDateString
            ' Saving means later runs take the Else branch instead of restarting the trial.
            My.Settings.Save()
        Else
            'compares dates
            Dim daysRemaining As Integer
            Dim timeSpan As TimeSpan
            ' The string setting is converted to a Date, and both dates are at midnight, so Days
            ' counts whole days. Created on the 1st and opened on the 8th gives 7 days and 0
            ' remaining, so the form closes.
            timeSpan = Date.Now.Date.Subtract(My.Settings.CreationDate)
            daysRemaining = 7 - timeSpan.Days
            If daysRemaining <= 0 Then
                MsgBox("Time trial has expired")
                Me.Close()
            End If
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.ContactsBindingSource.AddNew()
        ' Mono's BindingSource.AddNew leaves the position where it was: move to the new row, as .NET does.
        Me.ContactsBindingSource.MoveLast()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Me.ContactsBindingSource.EndEdit()
        Me.ContactsTableAdapter.Update(Me.ContactsDataSet.Contacts)
        ' Mono's grids add a line when the new row is committed: make every view read the list again.
        Me.ContactsBindingSource.ResetBindings(False)
        MessageBox.Show("Saved", "Saved", MessageBoxButtons.OK)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Validate()
        Me.ContactsBindingSource.EndEdit()
        Me.ContactsTableAdapter.Update(Me.ContactsDataSet.Contacts)
        MessageBox.Show("Changes Saved", "Saved", MessageBoxButtons.OK)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.ContactsBindingSource.Current Is Nothing Then Exit Sub
        Dim row As DataRow = CType(Me.ContactsBindingSource.Current, DataRowView).Row
        Me.ContactsBindingSource.EndEdit()
        row.Delete()
        ' The DELETE must be sent before AcceptChanges, which drops the deleted row from the table
        ' and leaves nothing to send. Only this row is accepted: other contacts' unsaved edits stay to be saved.
        Me.ContactsTableAdapter.Update(row)
        If row.RowState = DataRowState.Deleted Then row.AcceptChanges()
        MessageBox.Show("Deleted", "Delete", MessageBoxButtons.OK)
    End Sub

    Private Sub FillBySearchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillBySearchToolStripButton.Click
        Try
            ' ClearBeforeFill replaces the table, so every view on ContactsBindingSource shows
            ' only the matches.
            Me.ContactsTableAdapter.FillBySearch(Me.ContactsDataSet.Contacts, Me.SearchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
