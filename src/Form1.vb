Public Class Form1

    ''' <summary>
    ''' A new AboutBox each time, since the dialog disposes itself when it closes.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim frmAbout As New AboutBox
        frmAbout.ShowDialog(Me)
    End Sub
End Class
