''' <summary>
''' Tray-only form. Each tool item reads a program path from the registry under "ZALDAZO" and
''' launches it. If the value or the file is missing, it offers the website instead.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Starts the program whose path is stored as value "path1" under the registry key named in the
    ''' call. There are three outcomes. If the value names an existing file, that file is started.
    ''' If the value is present but the file is gone, or if the value is absent, the user sees the
    ''' same Yes/No prompt and the website opens only on Yes. The prompt text appears twice, so a
    ''' wording change must be made in both places.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        ' Any runtime error moves on to the next statement. A launch that throws is reported in a
        ' message box before Exit Sub.
        On Error Resume Next
        Dim path As String

        ' The existence check comes first, so the read below runs only for a value that is there.
        ' When it is absent, control falls through to the prompt at the end of the method.
        If CheckRegKeyExists("ZALDAZO", "path1") = True Then
            path = GetRegKeyValue("ZALDAZO", "path1")
            ' File.Exists returns False for an empty or null string as well as for a missing file.
            ' A blank stored path therefore gets the same prompt as an uninstalled program.
            If IO.File.Exists(path) = False Then
                Dim message = MsgBox("It appears that you have not yet installed the ZALDAZO Security Suite on this system." & vbCr & vbCrLf & "The Security Suite is your comprehensive security solution, providing all the features of password protection, encryption, and file shredding, in one package." & vbCr & vbCrLf & "You would you like to visit our website now to learn more?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
                Select Case message
                    Case vbYes
                        ' The URL is passed to Process.Start to open the site. Answering No does
                        ' nothing because the Select has no other Case.
                        Diagnostics.Process.Start("http://www.suite-downloads.example")

                End Select
                ' Leaving here keeps the method from falling through to the second prompt, which
                ' is meant only for the case where the registry value is absent.
                Exit Sub
            End If
            ' The stored path is started exactly as read, with no arguments and no working
            ' directory set.
            Diagnostics.Process.Start(path)
            ' Because of On Error Resume Next, a failed Start does not stop the method; the error
            ' is left in Err. Checking Err.Number right after the launch turns that failure into a
            ' visible message instead of a silent no-op.
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "ZALDAZO Security Suite")
            ' Returning here keeps a successful launch from also showing the prompt below.
            Exit Sub
        End If
        ' This is reached only when the registry value does not exist. The path variable is never
        ' read on this branch.
        Dim message2 = MsgBox("It appears that you have not yet installed the ZALDAZO Security Suite on this system." & vbCr & vbCrLf & "The Security Suite is your comprehensive security solution, providing all the features of password protection, encryption, and file shredding, in one package." & vbCr & vbCrLf & "You would you like to visit our website now to learn more?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
        Select Case message2
            Case vbYes
                Diagnostics.Process.Start("http://www.suite-downloads.example")

        End Select
    End Sub

    ''' <summary>
    ''' Follows the same three-way flow as the first tool item but reads value "path2". Both of its
    ''' prompts use the password-protection wording.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        On Error Resume Next
        Dim path As String

        ' The value name here must match the one read on the next line, or an existing value could
        ' be reported as missing.
        If CheckRegKeyExists("ZALDAZO", "path2") = True Then
            path = GetRegKeyValue("ZALDAZO", "path2")
            If IO.File.Exists(path) = False Then
                Dim message = MsgBox("It appears that you have not yet installed ZALDAZO Password Protection on this system." & vbCr & vbCrLf & "This software allows you to add a password prompt to executable files on your computer." & vbCr & vbCrLf & "Would you like to visit our website to explore this and other security options for your PC?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
                Select Case message
                    Case vbYes
                        Diagnostics.Process.Start("http://www.suite-downloads.example")

                End Select
                Exit Sub
            End If
            Diagnostics.Process.Start(path)
            ' The error check comes right after Start so that it reports the launch failure
            ' itself.
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "ZALDAZO Security Suite")
            Exit Sub
        End If
        Dim message2 = MsgBox("It appears that you have not yet installed ZALDAZO Password Protection on this system." & vbCr & vbCrLf & "This software allows you to add a password prompt to executable files on your computer." & vbCr & vbCrLf & "Would you like to visit our website to explore this and other security options for your PC?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
        Select Case message2
            Case vbYes
                Diagnostics.Process.Start("http://www.suite-downloads.example")

        End Select
    End Sub

    ''' <summary>
    ''' Follows the same flow, reading value "path3". Both prompts use the encryption wording.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        On Error Resume Next
        Dim path As String

        If CheckRegKeyExists("ZALDAZO", "path3") = True Then
            path = GetRegKeyValue("ZALDAZO", "path3")
            If IO.File.Exists(path) = False Then
                Dim message = MsgBox("It appears that you have not yet installed ZALDAZO Encryption on this system." & vbCr & vbCrLf & "This software allows you to encrypt and decrypt any file, forcing a key or password to be used before that file can be read." & vbCr & vbCrLf & "Would you like to visit our website to explore this and other security options for your PC?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
                Select Case message
                    Case vbYes
                        Diagnostics.Process.Start("http://www.suite-downloads.example")

                End Select
                Exit Sub
            End If
            ' Reached only when the value exists and the file is present.
            Diagnostics.Process.Start(path)
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "ZALDAZO Security Suite")
            Exit Sub
        End If
        Dim message2 = MsgBox("It appears that you have not yet installed ZALDAZO Encryption on this system." & vbCr & vbCrLf & "This software allows you to encrypt and decrypt any file, forcing a key or password to be used before that file can be read." & vbCr & vbCrLf & "Would you like to visit our website to explore this and other security options for your PC?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
        Select Case message2
            Case vbYes
                Diagnostics.Process.Start("http://www.suite-downloads.example")

        End Select
    End Sub

    ''' <summary>
    ''' Follows the same flow, reading value "path4". Both prompts use the file-shredding wording.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        On Error Resume Next
        Dim path As String

        If CheckRegKeyExists("ZALDAZO", "path4") = True Then
            path = GetRegKeyValue("ZALDAZO", "path4")
            If IO.File.Exists(path) = False Then
                Dim message = MsgBox("It appears that you have not yet installed ZALDAZO File Shredder on this system." & vbCr & vbCrLf & "This software allows you to destroy any file, preventing it from being recovered by undeletion software.  It also prevents files that have been deleted on your hard from being recovered, to department of defense standards." & vbCr & vbCrLf & "Would you like to visit our website to explore this and other security options for your PC?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
                Select Case message
                    Case vbYes
                        Diagnostics.Process.Start("http://www.suite-downloads.example")

                End Select
                Exit Sub
            End If
            ' As in the other tool items, a launch failure is caught on the next line rather than
            ' thrown.
            Diagnostics.Process.Start(path)
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "ZALDAZO Security Suite")
            Exit Sub
        End If
        Dim message2 = MsgBox("It appears that you have not yet installed ZALDAZO File Shredder on this system." & vbCr & vbCrLf & "This software allows you to destroy any file, preventing it from being recovered by undeletion software.  It also prevents files that have been deleted on your hard from being recovered, to department of defense standards." & vbCr & vbCrLf & "Would you like to visit our website to explore this and other security options for your PC?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ZALDAZO Security Suite")
        Select Case message2
            Case vbYes
                Diagnostics.Process.Start("http://www.suite-downloads.example")

        End Select
    End Sub

    ''' <summary>
    ''' Left empty. Clicks on menu items are handled by the item handlers above, not here.
    ''' </summary>
    Private Sub ContextMenuStrip1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click

    End Sub

    ''' <summary>
    ''' Left empty, so the menu always opens; setting e.Cancel here would stop it.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub


    Private Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        ' Cursor.Position is in screen coordinates, which is what this Show overload expects. The
        ' menu therefore appears at the spot where the tray icon was clicked.
        ContextMenuStrip1.Show(Cursor.Position.X, Cursor.Position.Y)
        ' Visible is set to True after Show so that the menu is marked as shown.
        ContextMenuStrip1.Visible = True
    End Sub

    ''' <summary>
    ''' Left empty, so a double-click gets no handling of its own.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opacity is set to full before the deferred Hide runs, so the form's opacity is fully
        ' restored whenever it is shown later.
        Opacity = 1.0
        ' Showing the form goes on after Load and would undo a Hide here, so it is hidden after.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))
    End Sub

    ''' <summary>
    ''' The cancel item only dismisses the menu and starts no program.
    ''' </summary>
    Private Sub CancelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelToolStripMenuItem.Click
        ' Close hides the context menu. The tray icon stays, so it can be clicked again to reopen
        ' the menu.
        ContextMenuStrip1.Close()
    End Sub
End Class
