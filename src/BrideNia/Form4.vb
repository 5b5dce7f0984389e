''' <summary>
''' Tells the user this copy is unregistered. Form1 shows it at start and on close.
''' </summary>
Public Class Form4

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
