' Shows a local report of incoming or outgoing items for a chosen month or a whole year. On load,
' both item tables are filled and the year and month combos are set to the current date. The Go
' button first calls setStartEnd to work out the date range, then inreporting or outreporting.
' Either of those loads a report definition and its data source, and then calls setParameters to
' send the range to the report. startDate and endDate are shared fields: setStartEnd writes them
' and setParameters reads them.
Imports Microsoft.Reporting.WinForms

Partial Public Class ReportForm

    ''' <summary>
    ''' Rebuilt on every setParameters call, so these only ever hold the last values sent to the
    ''' viewer.
    ''' </summary>
    Dim startParameter As ReportParameter
    Dim endParameter As ReportParameter

    Dim startDate As Date
    Dim endDate As Date


    Private Sub ReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This line of code loads data into the 'SimplyHomeDBDataSet.myIncomingItems' table. You can move, or remove it, as needed.
        Me.MyIncomingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myIncomingItems)
        'This line of code loads data into the 'SimplyHomeDBDataSet.myOutgoingItems' table. You can move, or remove it, as needed.
        Me.MyOutgoingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingItems)
        'This line of code loads data into the 'SimplyHomeDBDataSet.myOutgoingItems' table. You can move, or remove it, as needed.
        Me.MyOutgoingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingItems)
        'This line of code loads data into the 'SimplyHomeDBDataSet.myIncomingItems' table. You can move, or remove it, as needed.
        Me.MyIncomingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myIncomingItems)

        ' Runs before any report definition or parameters are set; the real report appears only
        ' after Go is clicked.
        Me.ReportViewer1.RefreshReport()


        ' Runs after the fills. It only changes a combo that already has items.
        selectDefaultComboEntries()

    End Sub


    Private Sub rb_yearly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_yearly.CheckedChanged
        ' In yearly mode setStartEnd ignores the month, so the month controls are disabled to
        ' match.
        Month_groupbox.Enabled = Not rb_yearly.Checked
    End Sub

#Region "months"

    Private Sub selectDefaultComboEntries()
        If Year_combo.Items.Count > 0 Then
            Try

                ' The year is given as text, so it only matches items stored as that same text.
                ' Any exception is swallowed so the form still loads.
                Year_combo.SelectedItem = Now.Year.ToString
            Catch ex As Exception

            End Try
        End If

        If Month_combo.Items.Count > 0 Then
            Try
                ' The match is exact, so combo items must use the same upper-case names that
                ' intToMonth returns.
                Month_combo.SelectedItem = intToMonth(Now.Month)
            Catch ex1 As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The input is upper-cased, so matching ignores case: "maart" gives 3. Unknown text falls back
    ''' to 1 instead of raising an error.
    ''' </summary>
    Private Function monthToInt(ByVal whichString As String) As Integer
        Select Case whichString.ToUpper
            Case "JANUARI"
                Return 1
            Case "FEBRUARI"
                Return 2
            Case "MAART"
                Return 3
            Case "APRIL"
                Return 4
            Case "MEI"
                Return 5
            Case "JUNI"
                Return 6
            Case "JULI"
                Return 7
            Case "AUGUSTUS"
                Return 8
            Case "SEPTEMBER"
                Return 9
            Case "OKTOBER"
                Return 10
            Case "NOVEMBER"
                Return 11
            Case "DECEMBER"
                Return 12
            Case Else
                Return 1
        End Select
    End Function

    ''' <summary>
    ''' The inverse of monthToInt. Any value outside 1–12 returns the first month's name.
    ''' </summary>
    Private Function intToMonth(ByVal whichInteger As Integer) As String
        Select Case whichInteger
            Case 1
                Return "JANUARI"

            Case 2
                Return "FEBRUARI"

            Case 3
                Return "MAART"

            Case 4
                Return "APRIL"

            Case 5
                Return "MEI"

            Case 6
                Return "JUNI"

            Case 7
                Return "JULI"

            Case 8
                Return "AUGUSTUS"

            Case 9
                Return "SEPTEMBER"

            Case 10
                Return "OKTOBER"

            Case 11
                Return "NOVEMBER"

            Case 12
                Return "DECEMBER"

            Case Else
                Return "JANUARI"
        End Select
    End Function

#End Region

    ''' <summary>
    ''' The first and last day of the chosen month of the chosen year, or of the whole year when
    ''' Jaarlijks is checked.
    ''' </summary>
    Private Sub setStartEnd()
        ' With no selection, CInt(Nothing) gives 0, and New Date then throws for year 0.
        Dim year As Integer = CInt(Year_combo.SelectedItem)
        If rb_yearly.Checked Then
            startDate = New Date(year, 1, 1)
            endDate = New Date(year, 12, 31)
        Else
            startDate = New Date(year, monthToInt(CStr(Month_combo.SelectedItem)), 1)
            ' The last day comes from the first day of the next month minus one day. For month 2
            ' of a leap year, AddMonths(1) gives day 1 of month 3, and AddDays(-1) gives day 29.
            endDate = startDate.AddMonths(1).AddDays(-1)
        End If
    End Sub

    Private Sub setParameters()

        ' The names must match the parameters declared in the loaded rdlc. The Date values are
        ' turned into text by VB's implicit conversion.
        startParameter = New ReportParameter("StartDate_Parameter", startDate)
        endParameter = New ReportParameter("EndDate_Parameter", endDate)

        Dim parameters(1) As ReportParameter
        parameters(0) = startParameter
        parameters(1) = endParameter
        ' This needs a report definition to be loaded already, which is why the reporting methods
        ' call setParameters last.
        Me.ReportViewer1.LocalReport.SetParameters(parameters)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub Go_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go_Button.Click
        ' This must run first, because setParameters reads startDate and endDate.
        setStartEnd()

        If Incoming_rb.Checked = True Then
            ' Any state other than Incoming checked, including neither option checked, shows the
            ' outgoing report.
            inreporting()
        Else
            outreporting()
        End If
    End Sub


    Private Sub inreporting()

        ' Reset drops the previous definition and its parameters, so switching between the two
        ' reports starts clean.
        Me.ReportViewer1.Reset()

        Me.ReportViewer1.LocalReport.DataSources.Clear()
        ' The data source name must match the dataset name used inside the rdlc.
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("SimplyHomeDBDataSet_myIncomingItems", MyIncomingItemsBindingSource))
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SimplyHome.In_Report_Monthly.rdlc"

        Me.ReportViewer1.LocalReport.Refresh()
        Me.ReportViewer1.RefreshReport()

        Me.ReportViewer1.ZoomMode = ZoomMode.PageWidth

        setParameters()

    End Sub

    Private Sub outreporting()
        Me.ReportViewer1.Reset()

        Me.ReportViewer1.LocalReport.DataSources.Clear()
        ' Same steps as inreporting, but with the outgoing table, binding source and report.
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("SimplyHomeDBDataSet_myOutgoingItems", MyOutgoingItemsBindingSource))
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SimplyHome.Out_Report_Monthly.rdlc"
        ReportViewer1.LocalReport.Refresh()
        Me.ReportViewer1.RefreshReport()

        Me.ReportViewer1.ZoomMode = ZoomMode.PageWidth

        setParameters()

    End Sub


End Class
