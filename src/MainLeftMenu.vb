''' <summary>
''' Handles the Incoming_btn click with an empty body, so clicking that button runs no code here.
''' </summary>
Public Class MainLeftMenu

  Private Sub Incoming_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Incoming_btn.Click

  End Sub
End Class
