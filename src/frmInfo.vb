''' <summary>
''' Closes the window when Button1 is clicked; nothing else is handled.
''' </summary>
Public Class frmInfo

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
