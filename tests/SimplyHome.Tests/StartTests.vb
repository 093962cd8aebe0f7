''' <summary>
''' Checks the Start window's button captions and the empty right panel, and that Inkomend and
''' Uitgaand each load their list into that panel.
''' </summary>
Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub InkomendAndUitgaandPutTheirListsInTheRightPanel()
        Reset("INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2026-01-05 00:00:00.000', 1500000, 'Loon')",
              "INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2026-02-05 00:00:00.000', 25000, NULL)",
              "INSERT INTO myOutgoingItems (myDate, myAmount, myOwner, myRemark) VALUES ('2026-01-07 00:00:00.000', 42500, 'Bakker', 'Brood')")
        Dim window As Start = ShowStart()
        Assert.Equal({"Inkomend", "Uitgaand", "Rapport", "Herstel Backup"},
                     {window.Incoming_btn.Text, window.Outgoing_btn.Text, window.Report_btn.Text, window.RecoverBackup_btn.Text})
        Assert.Empty(window.SplitContainer1.Panel2.Controls)

        window.Incoming_btn.PerformClick()
        Dim incoming As f_Incoming = PanelScreen(Of f_Incoming)(window)
        Assert.Equal(2, incoming.SimplyHomeDBDataSet.myIncomingItems.Count)
        ' The seeded 1500000 reads back as 150.
        Assert.Equal(150D, incoming.SimplyHomeDBDataSet.myIncomingItems(0).myAmount)

        window.Outgoing_btn.PerformClick()
        Dim outgoing As f_Outgoing = PanelScreen(Of f_Outgoing)(window)
        ' Uitgaand replaces the income screen, leaving one control in the panel.
        Assert.Equal(1, window.SplitContainer1.Panel2.Controls.Count)
        Assert.Equal("Bakker", outgoing.DataGridView1.Item("myOwner", 0).Value)
        window.Close()
    End Sub

End Class
