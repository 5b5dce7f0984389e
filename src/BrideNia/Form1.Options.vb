' Options and setup side of the main form: it lets the user pick a target executable, choose how
' it is unlocked (password, numeric code, both or neither), shape the look of the password prompt,
' and build a list of time-of-day rules that say whether the program runs freely, after a password
' or not at all. The boolRegistered flag gates the extra-options tab, more than one time rule and
' password-protecting the tool itself, and each gate offers to open strWebBuy. Each time rule is
' kept twice: as a readable line in lstTimes that ends with a fixed-width machine string, and as
' that same machine string in strTimeInfo at the same index. Passwords are lowercased, passed
' through EncryptData and written with EditRegKey. The remaining numbered buttons exercise the
' encryption, registry, process, connectivity and hour-slot helpers by hand.
Imports System.Runtime.InteropServices
Imports System.IO
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.DirectoryServices
Imports System.Security.AccessControl
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits Form

    Dim intVersion As Integer = 10002
    Dim strWebSite As String = "http://www.apptools.example"
    ''' <summary>
    ''' strWebBuy is the address handed to Process.Start whenever an unregistered user accepts a
    ''' purchase prompt in these handlers.
    ''' </summary>
    Dim strWebBuy As String = "https://www.apptools.example/purchase.html"

    ''' <summary>
    ''' Copies the chosen file path into both path boxes, so the add and remove sides start from the
    ''' same program; a cancelled dialog leaves both boxes untouched.
    ''' </summary>
    Private Sub btnChooseEXE_Click(sender As Object, e As EventArgs) Handles btnChooseEXE.Click
        On Error GoTo Err_Handler
        Dim intAnswer As Integer
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtEXEFilePath.Text = OpenFileDialog1.FileName
        txtEXEFilePathRemove.Text = OpenFileDialog1.FileName

        Exit Sub
' Yes ends the sub, while No uses Resume Next to carry on at the statement after the one that
' raised the error.
Err_Handler:
        intAnswer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbCr & vbCr & _
        "Description: " & Err.Description & vbCr & vbCr & _
        "Source: " & Err.Source & vbCr & vbCr & _
        "Please report this error and the circumstances involving it via our website at:" & vbCr & vbCr & _
        "http://www.apptools.example/bugreport.html" & vbCr & vbCr & _
        "and/or contact us by E-Mail at support@apptools.example" & vbCr & vbCr & _
        "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If intAnswer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Password-only mode disables the keypad, its backspace and the numeric code box, and enables
    ''' both password boxes. Checked is not tested, so this also runs when the button is being
    ''' unchecked, and the controls end up matching whichever radio handler runs last.
    ''' </summary>
    Private Sub rbPassPrompt_CheckedChanged(sender As Object, e As EventArgs) Handles rbPassPrompt.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = False
        btn3.Enabled = False
        btn4.Enabled = False
        btn5.Enabled = False
        btn6.Enabled = False
        btn7.Enabled = False
        btn8.Enabled = False
        btn9.Enabled = False
        btn0.Enabled = False
        txtNumCode.Enabled = False
        txtPassword1.Enabled = True
        txtPassword2.Enabled = True
        btnBackspace.Enabled = False
    End Sub

    ''' <summary>
    ''' Numeric-code mode mirrors the password-only handler: the keypad, backspace and code box are
    ''' on, and the password boxes are off.
    ''' </summary>
    Private Sub rbNumCode_CheckedChanged(sender As Object, e As EventArgs) Handles rbNumCode.CheckedChanged
        btn1.Enabled = True
        btn2.Enabled = True
        btn3.Enabled = True
        btn4.Enabled = True
        btn5.Enabled = True
        btn6.Enabled = True
        btn7.Enabled = True
        btn8.Enabled = True
        btn9.Enabled = True
        btn0.Enabled = True
        txtNumCode.Enabled = True
        txtPassword1.Enabled = False
        txtPassword2.Enabled = False
        btnBackspace.Enabled = True
    End Sub

    ''' <summary>
    ''' Both mode turns every unlock input on, so a code and a password can be entered together.
    ''' </summary>
    Private Sub rbBoth_CheckedChanged(sender As Object, e As EventArgs) Handles rbBoth.CheckedChanged
        btn1.Enabled = True
        btn2.Enabled = True
        btn3.Enabled = True
        btn4.Enabled = True
        btn5.Enabled = True
        btn6.Enabled = True
        btn7.Enabled = True
        btn8.Enabled = True
        btn9.Enabled = True
        btn0.Enabled = True
        txtNumCode.Enabled = True
        txtPassword1.Enabled = True
        txtPassword2.Enabled = True
        btnBackspace.Enabled = True
    End Sub

    ''' <summary>
    ''' Neither mode turns every unlock input off.
    ''' </summary>
    Private Sub rbNeither_CheckedChanged(sender As Object, e As EventArgs) Handles rbNeither.CheckedChanged
        btn1.Enabled = False
        btn2.Enabled = False
        btn3.Enabled = False
        btn4.Enabled = False
        btn5.Enabled = False
        btn6.Enabled = False
        btn7.Enabled = False
        btn8.Enabled = False
        btn9.Enabled = False
        btn0.Enabled = False
        txtNumCode.Enabled = False
        txtPassword1.Enabled = False
        txtPassword2.Enabled = False
        btnBackspace.Enabled = False
    End Sub

    Private Sub txtNumCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumCode.KeyPress
        Dim strOnly As String = "0123456789"
        ' Letting Backspace through keeps deletion working while every other non-digit key is
        ' swallowed.
        If strOnly.IndexOf(e.KeyChar) = -1 AndAlso Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as the numeric box with a wider set: letters, digits and most keyboard
    ''' punctuation pass, while a space or a double quote is swallowed because neither appears in
    ''' strOnly. Only typed keys are filtered, and text placed in the box another way is not
    ''' checked.
    ''' </summary>
    Private Sub txtPassword1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPassword1.KeyPress
        Dim strOnly As String = "0123456789abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ`~!@#$%^&*()-_=+\|[{]};:',<.>/?"
        If strOnly.IndexOf(e.KeyChar) = -1 AndAlso Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' While the pointer rests on the first password box, the ToolTip control shows a hint for it,
    ''' and leaving the box restores the generic hint.
    ''' </summary>
    Private Sub txtPassword1_MouseHover(sender As Object, e As EventArgs) Handles txtPassword1.MouseHover
        ToolTip.Text = "Type the password you wish to use, which will be placed onto the chosen program "
    End Sub

    Private Sub txtPassword1_MouseLeave(sender As Object, e As EventArgs) Handles txtPassword1.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Each keypad button appends its digit at the end of the code, whatever the caret position.
    ''' Setting Text moves the caret to the start, which is why a following backspace click trims
    ''' from the end.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        txtNumCode.Text = txtNumCode.Text & "1"
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        txtNumCode.Text = txtNumCode.Text & "2"
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        txtNumCode.Text = txtNumCode.Text & "3"
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        txtNumCode.Text = txtNumCode.Text & "4"
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        txtNumCode.Text = txtNumCode.Text & "5"
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        txtNumCode.Text = txtNumCode.Text & "6"
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        txtNumCode.Text = txtNumCode.Text & "7"
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        txtNumCode.Text = txtNumCode.Text & "8"
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        txtNumCode.Text = txtNumCode.Text & "9"
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        txtNumCode.Text = txtNumCode.Text & "0"
    End Sub

    ''' <summary>
    ''' Removes one digit relative to the caret. With the caret at the start or end, the last digit
    ''' goes, so "1234" becomes "123". Otherwise the digit left of the caret is cut and the caret
    ''' moves back one: "1234" with the caret at 2 becomes "1" &amp; "34" = "134", with the caret at
    ''' 1. An empty box is left alone.
    ''' </summary>
    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        On Error GoTo Err_Handler
        Dim intStartPosition As Integer
        Dim intAnswer As Integer
        If txtNumCode.Text.Length > 0 Then
            ' A caret at 0 also counts as the trim-from-end case, since there is no digit to its
            ' left.
            If txtNumCode.SelectionStart = 0 Or txtNumCode.SelectionStart = -1 Or txtNumCode.SelectionStart = txtNumCode.Text.Length Then
                txtNumCode.Text = txtNumCode.Text.Substring(0, txtNumCode.Text.Length - 1)
            Else
                intStartPosition = txtNumCode.SelectionStart
                txtNumCode.Text = txtNumCode.Text.Substring(0, txtNumCode.SelectionStart - 1) & txtNumCode.Text.Substring(txtNumCode.SelectionStart, txtNumCode.Text.Length - txtNumCode.SelectionStart)
                ' Replacing Text resets the caret, so the saved position minus one puts it back
                ' just after the digit that now precedes the cut.
                txtNumCode.SelectionStart = intStartPosition - 1
            End If
        End If
        Exit Sub
Err_Handler:
        intAnswer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbCr & vbCr & _
        "Description: " & Err.Description & vbCr & vbCr & _
        "Source: " & Err.Source & vbCr & vbCr & _
        "Please report this error and the circumstances involving it via our website at:" & vbCr & vbCr & _
        "http://www.apptools.example/bugreport.html" & vbCr & vbCr & _
        "and/or contact us by E-Mail at support@apptools.example" & vbCr & vbCr & _
        "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If intAnswer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Jumps straight to the tab at index 1 to start a new setup.
    ''' </summary>
    Private Sub btnBeginNew_Click(sender As Object, e As EventArgs) Handles btnBeginNew.Click
        tabAEGIS.SelectTab(1)
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Unregistered users who land on TabPage4 are sent back to the tab at index 1 before the
    ''' purchase prompt appears, so the locked page does not stay open behind or after it. Choosing
    ''' Yes opens strWebBuy, and No just leaves them on the other tab.
    ''' </summary>
    Private Sub tabAEGIS_Click(sender As Object, e As EventArgs) Handles tabAEGIS.Click
        If boolRegistered = False Then
            If tabAEGIS.SelectedTab Is TabPage4 Then
                tabAEGIS.SelectTab(1)
                Dim intPurchaseAnswer As Integer = MsgBox("The extra options tab is only available to our registered customers:" & vbCr & vbCrLf & _
                                              " - Case Sensitive passwords" & vbCr & _
                                              " - Customized password prompt windows" & vbCr & _
                                              " - Personalized message and title on your prompt" & vbCr & _
                                              " - Keep others out of AEGIS with a password" & vbCr & _
                                              " - Additional security and anti-cracking options and mechanisms" & vbCr & _
                                              " - & more..." & vbCr & vbCrLf & _
                                              "Would you like to visit our purchasing page on the web?", vbYesNo + vbInformation, "Important Notice")
                If intPurchaseAnswer = vbYes Then
                    System.Diagnostics.Process.Start(strWebBuy)
                Else
                    'do nothing
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each call redraws every tab's caption rather than only e.Index, in black at the top-left of
    ''' that tab's rectangle. The selected tab gets a bold font built from the control's font name
    ''' and size, and the others use e.Font. The bold font and the brush are disposed here because
    ''' each call creates new ones.
    ''' </summary>
    Private Sub tabAEGIS_DrawItem(sender As Object, e As DrawItemEventArgs) Handles tabAEGIS.DrawItem
        Dim r As Rectangle
        ' Fill this brush with color.
        Dim fillBrush As New SolidBrush(Color.Black)
        ' Loop through tabs.
        For i As Integer = 0 To tabAEGIS.TabCount - 1
            ' Get tab display rect.
            r = tabAEGIS.GetTabRect(i)

            If i <> tabAEGIS.SelectedIndex Then
                ' Draw tabs for this tab control.
                ' Set top left point of string.
                e.Graphics.DrawString(tabAEGIS.TabPages(i).Text, e.Font, fillBrush, r.X, r.Y)
            Else
                'current page
                Dim currentTabFont As New Font(tabAEGIS.Font.Name, tabAEGIS.Font.Size, FontStyle.Bold)
                ' Set top left point of string.
                e.Graphics.DrawString(tabAEGIS.TabPages(i).Text, currentTabFont, fillBrush, r.X, r.Y)
                currentTabFont.Dispose()
            End If
        Next
        ' Dispose of the brush.
        fillBrush.Dispose()
    End Sub


    ''' <summary>
    ''' Sets the password that protects this tool. Both boxes are lowercased in place first, so
    ''' "Secret" and "secret" match and are stored as "secret", and the user sees the lowercased
    ''' text. Empty input is refused with the mismatch message. The encrypted text goes into the
    ''' "Password" value under the key named in the EditRegKey call.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        txtBrideNiaword1.Text = txtBrideNiaword1.Text.ToLower()
        txtBrideNiaword2.Text = txtBrideNiaword2.Text.ToLower()

        If (txtBrideNiaword1.Text = txtBrideNiaword2.Text) And (Not txtBrideNiaword1.Text = "") Then
            'the user has passed password check.
            Dim strEncrypt As String = EncryptData(txtBrideNiaword1.Text)

            EditRegKey("AEGIS", "Password", strEncrypt)
            MsgBox("Your password has been added or updated.  Next time you run this software, you will be given a password prompt.", vbExclamation, "Success")
        Else
            MsgBox("Passwords do not match.  Please correct them and try again.", vbCritical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Round-trip check of the cipher helpers: TextBox1 is encrypted, the result is decrypted
    ''' again, the ciphertext length is shown, and both strings go into the boxes so the output can
    ''' be compared with the input.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim strEncrypt As String = EncryptData(TextBox1.Text)
        Dim strDecrypt As String = DecryptData(strEncrypt)

        MsgBox(strEncrypt.Length)
        TextBox2.Text = strEncrypt
        TextBox3.Text = strDecrypt

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
    End Sub
    Private Sub Button4_Click_1(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Shows the current hour and minute, then counts 1 to 100 on the button's caption with Delay
    ''' between steps. Str puts a leading space before positive numbers, so the caption reads " 1",
    ''' " 2" and so on.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        MsgBox(DateTime.Now.Hour.ToString + vbCrLf + DateTime.Now.Minute.ToString)

        Dim I As Integer
        For I = 1 To 100
            Delay(0.5)
            Button5.Text = Str(I)

        Next
    End Sub

    Dim intClicks As Long = 0
    Dim boolEndOnce As Boolean = False

    ''' <summary>
    ''' Left, center and right behave as one exclusive group. Checking one unchecks the other two
    ''' and disables itself, so exactly one stays checked and the choice changes only by checking
    ''' another box. Unchecking the others re-enters their handlers, which do nothing while Checked
    ''' is False. The choice is shown live as txtPromptText's alignment.
    ''' </summary>
    Private Sub chkLeft_CheckedChanged(sender As Object, e As EventArgs) Handles chkLeft.CheckedChanged
        If chkLeft.Checked = True Then
            chkRight.Checked = False
            chkCenter.Checked = False
            chkLeft.Enabled = False
            chkRight.Enabled = True
            chkCenter.Enabled = True
            txtPromptText.TextAlign = HorizontalAlignment.Left
        End If
    End Sub
    ''' <summary>
    ''' Applies the same exclusive-group pattern for centered prompt text.
    ''' </summary>
    Private Sub chkCenter_CheckedChanged(sender As Object, e As EventArgs) Handles chkCenter.CheckedChanged
        If chkCenter.Checked = True Then
            chkRight.Checked = False
            chkLeft.Checked = False
            chkCenter.Enabled = False
            chkLeft.Enabled = True
            chkRight.Enabled = True
            txtPromptText.TextAlign = HorizontalAlignment.Center
        End If
    End Sub
    ''' <summary>
    ''' Applies the same exclusive-group pattern for right-aligned prompt text.
    ''' </summary>
    Private Sub chkRight_CheckedChanged(sender As Object, e As EventArgs) Handles chkRight.CheckedChanged
        If chkRight.Checked = True Then
            chkLeft.Checked = False
            chkCenter.Checked = False
            chkRight.Enabled = False
            chkLeft.Enabled = True
            chkCenter.Enabled = True
            txtPromptText.TextAlign = HorizontalAlignment.Right
        End If
    End Sub

    ''' <summary>
    ''' When system colours are used, the four colour swatches are disabled and their labels greyed.
    ''' Unchecking restores black labels and clickable swatches.
    ''' </summary>
    Private Sub chkUseSystemColor_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseSystemColor.CheckedChanged
        If chkUseSystemColor.Checked = True Then
            Label12.ForeColor = Color.Gray
            Label13.ForeColor = Color.Gray
            Label14.ForeColor = Color.Gray
            Label15.ForeColor = Color.Gray
            picBGColor.Enabled = False
            picButtonColor.Enabled = False
            PicPassboxColor.Enabled = False
            picTextColor.Enabled = False
        Else
            Label12.ForeColor = Color.Black
            Label13.ForeColor = Color.Black
            Label14.ForeColor = Color.Black
            Label15.ForeColor = Color.Black
            picBGColor.Enabled = True
            picButtonColor.Enabled = True
            PicPassboxColor.Enabled = True
            picTextColor.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' The dialog is seeded with the swatch's current colour and its result is not checked.
    ''' ColorDialog only updates Color on OK, so Cancel writes the old colour back and nothing
    ''' changes.
    ''' </summary>
    Private Sub picBGColor_Click(sender As Object, e As EventArgs) Handles picBGColor.Click
        ColorDialog1.Color = picBGColor.BackColor
        ColorDialog1.ShowDialog()
        picBGColor.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Uses the same seeded pick for the prompt text colour.
    ''' </summary>
    Private Sub picTextColor_Click(sender As Object, e As EventArgs) Handles picTextColor.Click
        ColorDialog1.Color = picTextColor.BackColor
        ColorDialog1.ShowDialog()
        picTextColor.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Uses the same seeded pick for the prompt button colour.
    ''' </summary>
    Private Sub picButtonColor_Click(sender As Object, e As EventArgs) Handles picButtonColor.Click
        ColorDialog1.Color = picButtonColor.BackColor
        ColorDialog1.ShowDialog()
        picButtonColor.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Uses the same seeded pick for the password box colour.
    ''' </summary>
    Private Sub PicPassboxColor_Click(sender As Object, e As EventArgs) Handles PicPassboxColor.Click
        ColorDialog1.Color = PicPassboxColor.BackColor
        ColorDialog1.ShowDialog()
        PicPassboxColor.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Adds one time rule. Index 0 of either hour combo means no choice and aborts, while a minute
    ''' at index 0 is moved to index 1 rather than refused. Unregistered users can hold only one
    ''' rule. A new rule is checked against every stored one, confirmed with a long description,
    ''' then added to lstTimes and to strTimeInfo.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim strAction As String
        On Error GoTo Err_Handler
        If cmbStartHour.SelectedIndex = 0 Or cmbEndHour.SelectedIndex = 0 Then
            Exit Sub
        End If
        If cmbStartMinute.SelectedIndex = 0 Then
            cmbStartMinute.SelectedIndex = 1
        End If
        If cmbEndMinute.SelectedIndex = 0 Then
            cmbEndMinute.SelectedIndex = 1
        End If

        Dim intAnswer As Integer
        Dim strAddString As String
        Dim strAddString2 As String
        Dim x As Integer
        Dim y As Integer
        Dim strTimeStart As String
        Dim strTimeEnd As String

        ' A non-empty list means this would be a second rule, which needs registration. The user
        ' is offered the purchase page and the add is abandoned either way.
        If lstTimes.Items.Count > 0 Then
            If boolRegistered = False Then
                Dim intPurchaseAnswer As Integer = MsgBox("You can add as many time operations as you like, but adding more than one is not possible without first registering this product.  Registering provides:" & vbCr & vbCr & _
                                              " - Case Sensitive passwords" & vbCrLf & _
                                              " - Customized password prompt windows" & vbCrLf & _
                                              " - Personalized message and title on your prompt" & vbCrLf & _
                                              " - Keep others out of AEGIS with a password" & vbCrLf & _
                                              " - Additional security and anti-cracking options and mechanisms" & vbCrLf & _
                                              " - & more..." & vbCr & vbCr & _
                                              "Would you like to visit our purchasing page on the web?", vbYesNo + vbInformation, "Unregistered Users:")
                If intPurchaseAnswer = vbYes Then
                    System.Diagnostics.Process.Start(strWebBuy)
                Else
                    'do nothing
                End If
                Exit Sub
            End If
        End If


        If lstTimes.Items.Count > 0 Then
            ' The start and end are built without a space before AM or PM, matching the stored
            ' machine form such as "10:00AM", so IsDayTime compares like with like.
            strTimeStart = cmbStartHour.Text & ":" & cmbStartMinute.Text & cmbStartAMPM.Text
            strTimeEnd = cmbEndHour.Text & ":" & cmbEndMinute.Text & cmbEndAMPM.Text

            ' These arrays are sized to the current list, holding one start and one end per stored
            ' rule.
            Dim strStartList(lstTimes.Items.Count - 1) As String
            Dim strEndList(lstTimes.Items.Count - 1) As String

            For x = 0 To lstTimes.Items.Count - 1
                strAddString = lstTimes.Items(x)
                ' Each list item ends with its 16-character machine string, e.g.
                ' "10:00AM-11:30PM2". The start is characters 0 to 6 ("10:00AM") and the end is
                ' characters 8 to 14 ("11:30PM"). The last character, the action code, is not read
                ' here. These offsets hold only when each time is exactly seven characters.
                strAddString = strAddString.Substring(strAddString.Length - 16, 16)
                strStartList(x) = strAddString.Substring(0, 7)
                strEndList(x) = strAddString.Substring(8, 7)

                ' A new rule is rejected when its start or its end falls inside an existing range,
                ' or the existing range starts inside the new one, as IsDayTime judges it.
                If IsDayTime(strStartList(x), strEndList(x), strTimeStart) = True Or IsDayTime(strStartList(x), strEndList(x), strTimeEnd) = True Or IsDayTime(strTimeStart, strTimeEnd, strStartList(x)) = True Then
                    MsgBox("The times you have selected are already in use." & vbCr & vbCr & _
                             "Please check the list of added times.  You can store as many time operations as you like, as long as they do not overlap.", vbCritical, "Error")
                    Exit Sub
                End If
            Next
        End If


        ' Builds the long form for the confirmation box; a shorter form is rebuilt later for the
        ' list.
        strAddString = cmbStartHour.Text & ":" & cmbStartMinute.Text & " " & cmbStartAMPM.Text & " to " & cmbEndHour.Text & ":" & cmbEndMinute.Text & " " & cmbEndAMPM.Text & " the selected program will:"

        ' Action codes in the machine string are "0" to run freely, "2" to require the password
        ' and "1" to block the program.
        If rbRunNoPass.Checked = True Then
            strAction = "0"
            strAddString = strAddString & vbCr & vbCr & "Run with no password necessary."
        ElseIf rbRunPass.Checked = True Then
            strAction = "2"
            strAddString = strAddString & vbCr & vbCr & "Run only after the password is successfully entered."
        ElseIf rbNoRun.Checked = True Then
            strAction = "1"
            strAddString = strAddString & vbCr & vbCr & "Be unable to run at all, with no password check."
        End If
        ' Builds the machine form that is appended to the list item and later stored in
        ' strTimeInfo, e.g. "10:00AM-11:30PM2".
        strAddString2 = cmbStartHour.Text & ":" & cmbStartMinute.Text & cmbStartAMPM.Text & "-" & cmbEndHour.Text & ":" & cmbEndMinute.Text & cmbEndAMPM.Text & strAction

        intAnswer = MsgBox("Do you want to add the following time restriction to the selected program?" & vbCr & vbCr & strAddString, vbYesNo + vbQuestion, "Add New Time Restraints")


        If intAnswer = vbYes Then

            ' Builds a shorter readable summary for the list, using the same action tests so its
            ' wording matches the confirmed choice.
            strAddString = cmbStartHour.Text & ":" & cmbStartMinute.Text & " " & cmbStartAMPM.Text & " to " & cmbEndHour.Text & ":" & cmbEndMinute.Text & " " & cmbEndAMPM.Text
            If rbRunNoPass.Checked = True Then
                strAction = "0"
                strAddString = strAddString & " - Run w/ no password."
            ElseIf rbRunPass.Checked = True Then
                strAction = "2"
                strAddString = strAddString & " - Run w/ password prompt."
            ElseIf rbNoRun.Checked = True Then
                strAction = "1"
                strAddString = strAddString & " - Do not allow to run."
            End If

            ' The long run of spaces pushes the machine string out of the visible part of the item
            ' while keeping it as the item's last 16 characters, which the overlap check reads
            ' back.
            lstTimes.Items.Add(strAddString & "                                                                                                                                                    " & strAddString2)

        ElseIf intAnswer = vbNo Then

            ' Declining exits before strTimeInfo is touched, so it stays in step with lstTimes.
            Exit Sub

        End If

        ' strTimeInfo is grown to the new list length and its last slot set to the same machine
        ' string, so each index matches the list item at the same position.
        ReDim Preserve strTimeInfo(lstTimes.Items.Count - 1)
        strTimeInfo(lstTimes.Items.Count - 1) = cmbStartHour.Text & ":" & cmbStartMinute.Text & cmbStartAMPM.Text & "-" & cmbEndHour.Text & ":" & cmbEndMinute.Text & cmbEndAMPM.Text & strAction

        Exit Sub
Err_Handler:
        intAnswer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbCr & vbCr & _
        "Description: " & Err.Description & vbCr & vbCr & _
        "Source: " & Err.Source & vbCr & vbCr & _
        "Please report this error and the circumstances involving it via our website at:" & vbCr & vbCr & _
        "http://www.apptools.example/bugreport.html" & vbCr & vbCr & _
        "and/or contact us by E-Mail at support@apptools.example" & vbCr & vbCr & _
        "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If intAnswer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' These are two 24-slot hour maps, one slot per hour of the day, where 1 marks a covered hour.
    ''' intTimeUsed holds hours already taken and intNewTime the range being drawn.
    ''' </summary>
    Dim intTimeUsed(23) As Integer
    Dim intNewTime(23) As Integer
    ''' <summary>
    ''' Prints both maps as rows of 24 digits. Str adds a leading space to each value, so a row
    ''' reads " 0 0 1 ..." and so on.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Label21.Text = ""
        Label22.Text = ""
        For x = 0 To 23
            Label21.Text = Label21.Text & Str(intTimeUsed(x))
            Label22.Text = Label22.Text & Str(intNewTime(x))
        Next
    End Sub

    ''' <summary>
    ''' Marks hours 23, 0 and 1 as used, a block that spans midnight.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        intTimeUsed(23) = 1
        intTimeUsed(0) = 1
        intTimeUsed(1) = 1
    End Sub

    ''' <summary>
    ''' Clears intNewTime and then marks the range from the start and end combos, with both end
    ''' hours inclusive.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim intEndTime As Integer
        Dim intStartTime As Integer

        'draw iteration
        For x = 0 To 23
            'draw all to currently 0
            intNewTime(x) = 0
        Next

        'from start to end, color
        intStartTime = cmbStartHour.SelectedIndex - 1 + (12 * cmbStartAMPM.SelectedIndex)
        ' The hour slot is the hour index minus one, plus 12 when the second AM/PM entry is
        ' picked. For example, hour index 3 with AM/PM index 1 gives 3 - 1 + 12 = 14. Index 0 is
        ' the entry btnAdd refuses as no choice.
        intEndTime = cmbEndHour.SelectedIndex - 1 + (12 * cmbEndAMPM.SelectedIndex)

        ' A range that ends before it starts runs past midnight: past 23 the marking goes on from
        ' slot 0, so it stays inside the 24 slots.
        If intEndTime < intStartTime Then intEndTime += 24
        ' For a start of 22 and an end of 2, the end becomes 26, and slots 22, 23, 0, 1 and 2 are
        ' marked.
        For newtime = intStartTime To intEndTime
            intNewTime(newtime Mod 24) = 1
        Next

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Shows each connection check's result through Str.
        MsgBox(Str(IsConnectionAvailable), vbCritical, "!")
        MsgBox(Str(IsConnectionAvailable2), vbCritical, "!")
        MsgBox(Str(IsConnectionAvailable3), vbCritical, "!")

    End Sub

    ''' <summary>
    ''' Starts Notepad through ShellandWait only when IsProcessRunning reports it absent, and
    ''' otherwise says it is already open. DoEvents then processes pending window messages.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If IsProcessRunning("Notepad.exe") = False Then
            ShellandWait("Notepad.exe", "")
            Application.DoEvents()
        Else
            MsgBox("Notepad is already running. :)")
        End If
    End Sub

    ''' <summary>
    ''' Opens the file named in the path box for in-place writing and sets the bytes at offsets 0
    ''' and 1 to zero, leaving the rest unchanged. FileMode.Open throws if the file does not exist.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        Dim strPath As String = txtEXEFilePath.Text

        'Open a stream to the file
        Using myStream As New FileStream(strPath, FileMode.Open)
            'Write the data
            myStream.Position = 0
            myStream.WriteByte(0)

            myStream.Position = 1
            myStream.WriteByte(0)

            'Close the stream
            myStream.Close()
        End Using
    End Sub
    ''' <summary>
    ''' This and the following registry buttons pass TextBox1, TextBox2 and TextBox3, in that order,
    ''' straight to the registry helpers.
    ''' </summary>
    Private Sub createnewdir_Click(sender As Object, e As EventArgs) Handles createnewdir.Click
        CreateRegDir(TextBox1.Text)
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        CreateNewRegKey(TextBox1.Text, TextBox2.Text, TextBox3.Text)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        MsgBox(CheckRegKeyExists(TextBox1.Text, TextBox2.Text))
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        DeleteSubKey(TextBox1.Text, TextBox2.Text)
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        DeleteKeyValue(TextBox1.Text, TextBox2.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The quotes around the result make an empty or space-only value visible.
        MsgBox("""" & GetRegKeyValue(TextBox1.Text, TextBox2.Text) & """")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The fixed suffix makes the edit recognisable when the value is read back.
        EditRegKey(TextBox1.Text, TextBox2.Text, TextBox3.Text & "testeditadd")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        MsgBox(CountKeyValues(TextBox1.Text))
    End Sub

    ''' <summary>
    ''' Shows the form's colour, turns it black for the Delay, then sets it to SystemColors.Control.
    ''' The saved bgcolor is only displayed and is not used to restore.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim bgcolor As Color = Me.BackColor
        MessageBox.Show(bgcolor.ToString)


        'transform
        Me.BackColor = Color.Black
        Delay(5)
        'transform
        Me.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' This is the registered-only version of saving the tool's password. Unregistered users get
    ''' the purchase offer and nothing is written. Otherwise both boxes are lowercased, must match
    ''' and be non-empty, and the encrypted text is stored under "Password". Errors go to the same
    ''' abort-or-continue prompt as the other handlers.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        On Error GoTo Err_Handler
        Dim strBrideNiaEncrypt As String
        Dim intAnswer As Integer

        If boolRegistered = False Then
            Dim intPurchaseAnswer As Integer = MsgBox("Protecting AEGIS itself with a password is only available to our registered customers, which will unlock all of these features:" & vbCr & vbCr & _
                                              " - Case Sensitive passwords" & vbCrLf & _
                                              " - Customized password prompt windows" & vbCrLf & _
                                              " - Personalized message and title on your prompt" & vbCrLf & _
                                              " - Keep others out of AEGIS with a password" & vbCrLf & _
                                              " - Additional security and anti-cracking options and mechanisms" & vbCrLf & _
                                              " - & more..." & vbCr & vbCr & _
                                              "Would you like to visit our purchasing page on the web?", vbYesNo + vbInformation, "Unregistered Users:")
            If intPurchaseAnswer = vbYes Then
                System.Diagnostics.Process.Start(strWebBuy)
            Else
                'do nothing
            End If
            Exit Sub
        End If


        txtBrideNiaword1.Text = txtBrideNiaword1.Text.ToLower
        txtBrideNiaword2.Text = txtBrideNiaword2.Text.ToLower

        ' And evaluates both sides, and the non-empty test rejects a pair of blank boxes that
        ' would otherwise match.
        If (txtBrideNiaword1.Text = txtBrideNiaword2.Text) And (Not txtBrideNiaword1.Text = "") Then
            'the user has passed password check.
            strBrideNiaEncrypt = EncryptData(txtBrideNiaword1.Text)

            EditRegKey("AEGIS", "Password", strBrideNiaEncrypt)
            MsgBox("Your password has been added or updated.  Next time you run this software, you will be given a password prompt.", vbExclamation, "Success")
        Else
            MsgBox("Passwords do not match.  Please correct them and try again.", vbCritical, "Error")
        End If

        Exit Sub
Err_Handler:
        intAnswer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbCr & vbCr & _
        "Description: " & Err.Description & vbCr & vbCr & _
        "Source: " & Err.Source & vbCr & vbCr & _
        "Please report this error and the circumstances involving it via our website at:" & vbCr & vbCr & _
        "http://www.apptools.example/bugreport.html" & vbCr & vbCr & _
        "and/or contact us by E-Mail at support@apptools.example" & vbCr & vbCr & _
        "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If intAnswer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

End Class
