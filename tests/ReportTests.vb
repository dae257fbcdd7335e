Imports System.Windows.Forms
Imports Xunit

Public Class ReportTests

    <Fact>
    Public Sub TheContactsReportShowsEveryContact()
        NewDatabase({"Ada", "Lovelace", "12 St James's Sq", "London", "LN", "10001", "555-0101", "ada@example.org"},
                    {"Alan", "Turing", "2 Hamilton Tce", "Bletchley", "BK", "20002", "555-0102", "alan@example.org"})
        Dim form As Form1 = Nothing
        Open(form)
        Dim report = Find(Of Control)(form, "ReportViewer1")
        Assert.Equal({"1 Ada Lovelace 12 St James's Sq London LN 10001 555-0101 ada@example.org",
                      "2 Alan Turing 2 Hamilton Tce Bletchley BK 20002 555-0102 alan@example.org"},
                     Shown(report.Controls.OfType(Of DataGridView)().Single()))
        form.Close()
    End Sub

End Class
