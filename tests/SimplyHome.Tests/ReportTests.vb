''' <summary>
''' Drives the Rapport window from the Start window and reads the report viewer's text to check the
''' report name, the start and end date parameters, and the data source with its rows. One income
''' row in February 2024 and one expense row in May 2024 give each report exactly one known row.
''' </summary>
Public Class ReportTests
    Inherits UiTest

    <Fact>
    Public Sub StartHandsTheViewerTheReportItsDataAndTheFirstAndLastDayOfTheMonthOrYear()
        Reset("INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2024-02-10 00:00:00.000', 1500000, 'Loon')",
              "INSERT INTO myOutgoingItems (myDate, myAmount, myOwner, myRemark) VALUES ('2024-05-07 00:00:00.000', 42500, 'Bakker', 'Brood')")
        Dim window As Start = ShowStart()
        window.Report_btn.PerformClick()
        Dim report As ReportForm = Application.OpenForms.OfType(Of ReportForm)().Single()
        ' The window opens on the current year and month.
        Assert.Equal(Now.Year.ToString(), report.Year_combo.SelectedItem)
        Assert.Equal(Now.Month, report.Month_combo.SelectedIndex + 1)
        ' A second click must reuse the open report window, not open another.
        window.Report_btn.PerformClick()
        Assert.Same(report, Application.OpenForms.OfType(Of ReportForm)().Single())

        report.Incoming_rb.Checked = True
        report.Month_combo.SelectedItem = "FEBRUARI"
        report.Year_combo.SelectedItem = "2024"
        report.Go_Button.PerformClick()
        Dim shown As String = report.ReportViewer1.Text
        Assert.StartsWith("Report: SimplyHome.In_Report_Monthly.rdlc", shown)
        Assert.Contains("StartDate_Parameter = " & CStr(New Date(2024, 2, 1)), shown)
        ' 2024 is a leap year, so February ends on the 29th.
        Assert.Contains("EndDate_Parameter = " & CStr(New Date(2024, 2, 29)), shown)
        Assert.Contains("Data source SimplyHomeDBDataSet_myIncomingItems:", shown)
        Assert.Contains("Loon", shown)

        report.outgoing_rb.Checked = True
        report.rb_yearly.Checked = True
        ' Yearly disables the month choice, and the range becomes 1 January to 31 December 2024.
        Assert.False(report.Month_groupbox.Enabled)
        report.Go_Button.PerformClick()
        shown = report.ReportViewer1.Text
        Assert.StartsWith("Report: SimplyHome.Out_Report_Monthly.rdlc", shown)
        Assert.Contains("StartDate_Parameter = " & CStr(New Date(2024, 1, 1)), shown)
        Assert.Contains("EndDate_Parameter = " & CStr(New Date(2024, 12, 31)), shown)
        Assert.Contains("Data source SimplyHomeDBDataSet_myOutgoingItems:", shown)
        Assert.Contains("Bakker", shown)
    End Sub

End Class
