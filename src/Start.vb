''' <summary>
''' Switches the screen shown in the right panel of SplitContainer1. The incoming and outgoing
''' clicks dispose whatever Panel2 holds and then host a new, maximized non-top-level form there.
''' The report click reuses one ReportForm while it is still visible; otherwise it opens a new one
''' under this form's MdiParent. The backup click shows a modal restore dialog under a wait cursor.
''' Each path records its form in myCurrentForm.
''' </summary>
Public Class Start

  ''' <summary>
  ''' Kept between clicks so a report that is still visible is brought to the front instead of
  ''' opened twice.
  ''' </summary>
  Private myReportForm As ReportForm
  Private m_myListOfOwners As List(Of String)

  Private myCurrentForm As System.Windows.Forms.Form
  Private m_ChildFormNumber As Integer


  Private Sub Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub


  ''' <summary>
  ''' The getter returns the stored list itself, so callers change the shared list. It is Nothing
  ''' until something sets it.
  ''' </summary>
  Public Property myListOfOwners() As List(Of String)
    Get
      Return m_myListOfOwners
    End Get
    Set(ByVal value As List(Of String))
      m_myListOfOwners = value
    End Set
  End Property


  ''' <summary>
  ''' Bij klikken op de knop Inkomend wordt het formulier Inkomend getoond
  ''' </summary>
  Private Sub Incoming_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Incoming_btn.Click

    ' Only the newly created screen remains in the right panel; the old one is disposed.
    For Each oldScreen As Control In SplitContainer1.Panel2.Controls.Cast(Of Control)().ToList()
      oldScreen.Dispose()
    Next
    SplitContainer1.Panel2.Controls.Clear()
    Dim fIncomeForm As New f_Incoming()

    ' A form must have TopLevel set to False before it can be added to a panel's Controls; adding
    ' a top-level form throws.
    fIncomeForm.TopLevel = False
    Me.SplitContainer1.Panel2.Controls.Add(fIncomeForm)
    ' Maximized makes the hosted form fill Panel2.
    fIncomeForm.WindowState = System.Windows.Forms.FormWindowState.Maximized
    fIncomeForm.Show()
    SplitContainer1.Panel2.Refresh()
    myCurrentForm = fIncomeForm
    
  End Sub

  ''' <summary>
  ''' Bij klikken op de knop Uitgaand wordt het formulier Uitgaand getoond
  ''' </summary>
  Private Sub Outgoing_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Outgoing_btn.Click
    ' ToList copies the controls first, because disposing a control removes it from
    ' Panel2.Controls, which would otherwise change the collection while the loop runs.
    For Each oldScreen As Control In SplitContainer1.Panel2.Controls.Cast(Of Control)().ToList()
      oldScreen.Dispose()
    Next
    SplitContainer1.Panel2.Controls.Clear()
    Dim fOutgoingForm As New f_Outgoing()

    fOutgoingForm.TopLevel = False
    Me.SplitContainer1.Panel2.Controls.Add(fOutgoingForm)
    fOutgoingForm.WindowState = System.Windows.Forms.FormWindowState.Maximized
    fOutgoingForm.Show()
    SplitContainer1.Panel2.Refresh()
    myCurrentForm = fOutgoingForm
  End Sub

  ''' <summary>
  '''  Bij klikken op de knop Rapport wordt het formulier Rapport getoond
  ''' </summary>
  Private Sub Report_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Report_btn.Click


    ' An old form is reused only while it is visible; a hidden or closed one is replaced by a new
    ' instance.
    If IsNothing(myReportForm) = False Then
      If myReportForm.Visible = True Then
        myReportForm.Show()
        myReportForm.BringToFront()
        myCurrentForm = myReportForm
        Return
      End If
    End If


    myReportForm = New ReportForm()
    ' If Start has no MdiParent, this is Nothing and the report opens as an ordinary window.
    myReportForm.MdiParent = Me.MdiParent
    myReportForm.WindowState = System.Windows.Forms.FormWindowState.Maximized
    myCurrentForm = myReportForm
    myReportForm.Show()

  End Sub


    Private Sub RecoverBackup_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecoverBackup_btn.Click

        Cursor = Cursors.WaitCursor
        Dim mRestoreBackup As New RestoreBackup()
        ' After the Finally block, myCurrentForm still points to this dialog, which is disposed by
        ' then.
        myCurrentForm = mRestoreBackup
        Try
            mRestoreBackup.ShowDialog()
        Finally
            Cursor = Cursors.Default
            mRestoreBackup.Dispose()
        End Try
        mRestoreBackup = Nothing

    End Sub


    ''' <summary>
    ''' This handler has no body, so resizing the form runs no code here.
    ''' </summary>
    Private Sub thisform_resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize


    End Sub
End Class
