Imports System.Windows.Forms
Imports Xunit

Public Class ReportTests

    <Fact>
    Public Sub TheContactsReportShowsEveryContact()
        Dim form = OpenOn(Ada, Alan)
        ' The viewer's only DataGridView child holds its rows, which must list both contacts in ID
        ' order.
        Dim report = Find(Of Control)(form, "ReportViewer1")
        Assert.Equal({Line(1, Ada), Line(2, Alan)}, Shown(report.Controls.OfType(Of DataGridView)().Single()))
        form.Close()
    End Sub

End Class
