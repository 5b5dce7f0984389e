''' <summary>
''' Password gate. The closing handler lets the form close only after a correct password. The typed
''' text is lowercased and compared with the decrypted text of lblPassword. A close by any other
''' route cancels and ends the whole program. boolCloseAllowed is reset on Load, so each display
''' starts locked.
''' </summary>
Public Class Form3

    Public boolCloseAllowed As Boolean

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' Lowercasing makes any typed case match, but a decrypted password containing uppercase
        ' letters could then never match.
        txtPassword.Text = txtPassword.Text.ToLower
        If txtPassword.Text = DecryptData(lblPassword.Text) Then
            boolCloseAllowed = True
            Me.Close()
        Else
            ' The button is disabled and relabelled for the 3-unit delay after the message, which
            ' slows repeated guesses, and is then restored.
            btnContinue.Enabled = False
            btnContinue.Text = "One Moment..."
            MsgBox("Sorry, this password is incorrect.", MsgBoxStyle.Critical, "Invalid Password")
            Delay(3)
            btnContinue.Enabled = True
            btnContinue.Text = "Continue"
        End If
    End Sub

    Private Sub Form3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If boolCloseAllowed = True Then
            e.Cancel = False
        Else
            e.Cancel = True
            ' Form1 is still in its Load here, where Mono ignores Form1.Close(), so the program ends.
            Environment.Exit(0)
        End If
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        boolCloseAllowed = False
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged

    End Sub
End Class
