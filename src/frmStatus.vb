''' <summary>
''' Status window: Show puts the message in its label, then displays and repaints.
''' </summary>
Public Class frmStatus
    Public Overloads Sub Show(ByVal Message As String)
        lblStatus.Text = Message
        MyBase.Show()
        Application.DoEvents()
    End Sub
End Class
