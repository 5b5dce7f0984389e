Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub btnRemoveBrideNia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveBrideNia.Click
        On Error GoTo Error1
        Dim answer As Integer
        Dim strStoredPassword As String
        Dim strEncrypt As String
        If boolRegistered = False Then
            Dim Response As Integer
            Response = MsgBox("Protecting AEGIS itself with a password is only available to our registered customers, which will unlock all of these features:" + vbNewLine + vbNewLine + " - Case Sensitive passwords" + vbNewLine + " - Customized password prompt windows" + vbNewLine + " - Personalized message and title on your prompt" + vbNewLine + " - Keep others out of AEGIS with a password" + vbNewLine + " - Additional security and anti-cracking options and mechanisms" + vbNewLine + " - & more..." + vbNewLine + vbNewLine + vbNewLine + "Would you like to visit our purchasing page on the web?", vbInformation + vbYesNo, "Unregistered Users:")
            If Response = vbYes Then
                System.Diagnostics.Process.Start(strWebBuy)
                Exit Sub
            Else
                Exit Sub
            End If
        End If

        txtBrideNiaword1.Text = StrConv(txtBrideNiaword1.Text, vbLowerCase)
        txtBrideNiaword2.Text = StrConv(txtBrideNiaword2.Text, vbLowerCase)

        If txtBrideNiaword1.Text = txtBrideNiaword2.Text And txtBrideNiaword1.Text <> "" Then
            strEncrypt = EncryptData(txtBrideNiaword1.Text)
            strStoredPassword = GetRegKeyValue("AEGIS", "Password")
            If strEncrypt = strStoredPassword Then
                EditRegKey("AEGIS", "Password", "")
                MsgBox("The password has been removed successfully from AEGIS Security Suite.", vbExclamation, "Success")
                Exit Sub
            Else
                MsgBox("The password you have provided does not match the one on record, so the password was unable to be removed.", vbCritical, "Error")
                Exit Sub
            End If
        Else
            MsgBox("Passwords do not match.  Please correct them and try again.", vbCritical, "Error")
            Exit Sub
        End If
Error1:
        answer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbNewLine & vbNewLine & "Description: " & Err.Description & vbNewLine & vbNewLine & "Source: " & Err.Source & vbNewLine & vbNewLine & "Please report this error and the circumstances involving it via our website at:" & vbNewLine & vbNewLine & "http://www.vendor-site.example/bugreport.html" & vbNewLine & vbNewLine & "and/or contact us by E-Mail at support@vendor-site.example" & vbNewLine & vbNewLine & "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If answer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

    End Sub

    Private Sub btnDoneTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoneTime.Click
        tabAEGIS.SelectedIndex = 1
    End Sub

    Private Sub cmbProfileList_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProfileList.MouseHover
        ToolTip.Text = "Profiles are stored whenever you put a password on a program"
    End Sub

    Private Sub cmbProfileList_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProfileList.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub cmbProfileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProfileList.SelectedIndexChanged
        On Error GoTo Error1
        Dim answer As Integer
        Dim strTimeSlot As String
        Dim strTimeText As String
        Dim q As Integer

        If cmbProfileList.SelectedIndex > 0 Then
            txtEXEFilePath.Text = strFileName(cmbProfileList.SelectedIndex)
            txtEXEFilePathRemove.Text = strFileName(cmbProfileList.SelectedIndex)
            txtAttempts.Text = intFailAttemptsAllowed(cmbProfileList.SelectedIndex)
            txtTimeout.Text = intTimeout(cmbProfileList.SelectedIndex)

            picBGColor.BackColor = System.Drawing.Color.FromArgb(Int(strBGColor(cmbProfileList.SelectedIndex)))

            picButtonColor.BackColor = System.Drawing.Color.FromArgb(Int(strButtonColor(cmbProfileList.SelectedIndex)))

            picTextColor.BackColor = System.Drawing.Color.FromArgb(Int(strTextColor(cmbProfileList.SelectedIndex)))

            PicPassboxColor.BackColor = System.Drawing.Color.FromArgb(Int(strPassBoxColor(cmbProfileList.SelectedIndex)))

            chkUseSystemColor.Checked = boolUseSystemDefaults(cmbProfileList.SelectedIndex)

            txtWindowTitle.Text = strWindowTitle(cmbProfileList.SelectedIndex)
            txtPromptText.Text = strPromptText(cmbProfileList.SelectedIndex)

            If strTextCentering(cmbProfileList.SelectedIndex) = 0 Then
                chkLeft.Checked = True
                chkCenter.Checked = False
                chkRight.Checked = False
            ElseIf strTextCentering(cmbProfileList.SelectedIndex) = 1 Then
                chkLeft.Checked = False
                chkCenter.Checked = True
                chkRight.Checked = False
            ElseIf strTextCentering(cmbProfileList.SelectedIndex) = 2 Then
                chkLeft.Checked = False
                chkCenter.Checked = False
                chkRight.Checked = True
            End If

            chkCaseSensitive.Checked = boolCaseSensitive(cmbProfileList.SelectedIndex)

            If intNumTimeControlsUsed(cmbProfileList.SelectedIndex) > 0 Then
                lstTimes.Items.Clear()
                For q = 0 To intNumTimeControlsUsed(cmbProfileList.SelectedIndex) - 1
                    If q = 0 Then
                        strTimeSlot = strTimeControlX(cmbProfileList.SelectedIndex).Substring(0, 16)
                    Else
                        strTimeSlot = strTimeControlX(cmbProfileList.SelectedIndex).Substring(q * 16, 16)
                    End If
                    strTimeText = strTimeSlot.Substring(0, 5) + " " + strTimeSlot.Substring(5, 2) + " to " + strTimeSlot.Substring(8, 5) + " " + strTimeSlot.Substring(13, 2)
                    If strTimeSlot.Substring(strTimeSlot.Length - 1, 1) = 0 Then
                        strTimeText = strTimeText + " - Run w/ no password."
                    ElseIf strTimeSlot.Substring(strTimeSlot.Length - 1, 1) = 2 Then
                        strTimeText = strTimeText + " - Run w/ password prompt."
                    ElseIf strTimeSlot.Substring(strTimeSlot.Length - 1, 1) = 1 Then
                        strTimeText = strTimeText + " - Do not allow to run."
                    End If
                    strTimeText = strTimeText + "                                                                                                                                                    " + strTimeSlot
                    lstTimes.Items.Add(strTimeText)
                Next
            Else
                lstTimes.Items.Clear()
            End If
        Else
            txtEXEFilePath.Text = ""
            txtEXEFilePathRemove.Text = ""
            txtAttempts.Text = "3"
            txtTimeout.Text = "3"

            picBGColor.BackColor = System.Drawing.Color.FromName("Control")

            picButtonColor.BackColor = System.Drawing.Color.FromName("Control")

            picTextColor.BackColor = System.Drawing.Color.FromName("Black")

            PicPassboxColor.BackColor = System.Drawing.Color.FromName("Control")

            chkUseSystemColor.Checked = True

            txtWindowTitle.Text = "AEGIS Security Prompt"
            txtPromptText.Text = "Enter Password or Digital Pass Code to continue."

            chkLeft.Checked = False
            chkCenter.Checked = True
            chkRight.Checked = False

            chkCaseSensitive.Checked = False
        End If

        Exit Sub
Error1:
        answer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbNewLine & vbNewLine & "Description: " & Err.Description & vbNewLine & vbNewLine & "Source: " & Err.Source & vbNewLine & vbNewLine & "Please report this error and the circumstances involving it via our website at:" & vbNewLine & vbNewLine & "http://www.vendor-site.example/bugreport.html" & vbNewLine & vbNewLine & "and/or contact us by E-Mail at support@vendor-site.example" & vbNewLine & vbNewLine & "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If answer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    Private Sub txtNumCode_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumCode.MouseHover
        ToolTip.Text = "If you are using a number code, enter it in here"
    End Sub

    Private Sub txtNumCode_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumCode.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

    End Sub

    Private Sub btnDoneOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoneOther.Click
        tabAEGIS.SelectedIndex = 1
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        MsgBox(Me.picButtonColor.BackColor.ToArgb)
        picBGColor.BackColor = System.Drawing.Color.FromArgb(picButtonColor.BackColor.ToArgb())
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim q As Integer
        If strTimeInfo(0) IsNot Nothing Then
            ListBox1.Items.Clear()
            For q = 0 To UBound(strTimeInfo, 1)
                ListBox1.Items.Add(strTimeInfo(q))
            Next
        Else
            ListBox1.Items.Clear()
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        On Error GoTo Error1
        Dim answer As Integer

        If lstTimes.Items.Count = 0 Then Exit Sub

        If lstTimes.SelectedIndex >= 0 Then
            lstTimes.Items.Remove(lstTimes.SelectedItem)

            If lstTimes.Items.Count = 1 Then lstTimes.SelectedIndex = 0

        End If

        Exit Sub
Error1:
        answer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbNewLine & vbNewLine & "Description: " & Err.Description & vbNewLine & vbNewLine & "Source: " & Err.Source & vbNewLine & vbNewLine & "Please report this error and the circumstances involving it via our website at:" & vbNewLine & vbNewLine & "http://www.vendor-site.example/bugreport.html" & vbNewLine & vbNewLine & "and/or contact us by E-Mail at support@vendor-site.example" & vbNewLine & vbNewLine & "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If answer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    Private Sub lstTimes_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTimes.MouseHover
        ToolTip.Text = "All of the time operations you have added will appear in this listing"
    End Sub

    Private Sub lstTimes_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTimes.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub lstTimes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTimes.SelectedIndexChanged

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lstTimes.Items.Remove(lstTimes.SelectedItem)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        TextBox3.Text = DecryptData(TextBox2.Text)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        If boolRegistered = False Then
            If intClicks > 10 Then
                Form2.ShowDialog()
            End If
        ElseIf boolRegistered = True Then
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub btnChooseEXE_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseEXE.MouseHover
        ToolTip.Text = "Select a program file (.exe) to password protect"
    End Sub

    Private Sub btnChooseEXE_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseEXE.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub txtEXEFilePath_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEXEFilePath.MouseHover
        ToolTip.Text = "This should point to the path of the executable file"
    End Sub

    Private Sub txtEXEFilePath_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEXEFilePath.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub Button28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click

    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim strEXEFilePath As String = Me.txtEXEFilePathRemove.Text
        Dim strHeader As String
        Dim bytReadAll As Byte()
        Dim info As IO.FileInfo
        Dim intEXEFileLen As Long
        Dim IOS As IO.FileStream
        Dim lngEXEFileLenOrig As Long
        Dim lngOffset As Long
        Dim lngLenAllStoredInfo As Long
        Dim lngStartLocationStoredInfo As Long
        Dim lngStartLocationNullEXE As Long
        Dim strAllStoredInfo As String
        Dim lngLenNullEXE As Long
        Dim strEncrTimeInfo As String
        Dim strEncrUserPass As String
        Dim strEncrNumCode As String
        Dim lngNumCode As Long
        Dim lngNumPass As Long
        Dim lngTimeInfo As Long
        Dim strUserInputInfo As String
        Dim boolProceed As Boolean
        Dim boolPassChecked As Boolean
        Dim strStoredPass As String
        Dim strStoredNumCode As String
        Dim strStartupDir As String
        Dim strTempExeLoc As String
        Dim strUserInputPass As String
        Dim strUserInputNumCode As String

        strUserInputPass = Me.txtPasswordRemove1.Text
        strUserInputNumCode = Me.txtNumCodeRemove.Text

        On Error GoTo Error1

        'Input Validation
        If Me.txtNumCodeRemove.Text <> "" And IsNumeric(Me.txtNumCodeRemove.Text) = False Then
            MsgBox("The Number Code must be made up of numbers only!", vbOKOnly + vbExclamation, "Error")
            txtNumCodeRemove.Text = ""
            Exit Sub
        End If

        If IO.File.Exists(strEXEFilePath) = False Then
            MsgBox("File not found, or other error.", vbOKOnly + vbCritical, "Error")
            Exit Sub
        End If

        'If both boxes are not the same...
        If LCase(Me.txtPasswordRemove1.Text) <> LCase(Me.txtPasswordRemove2.Text) Then
            MsgBox("Passwords do not match!", vbOKOnly + vbCritical, "Error:")
            Exit Sub
        End If

        'Get File Size - Amount Stored in Physical HDD
        info = New IO.FileInfo(strEXEFilePath)
        lngEXEFileLenOrig = info.Length

        If lngEXEFileLenOrig = 0 Then
            MsgBox("This file appears to be empty.  To remove a password from a program, you must first locate a password protected .exe.", vbOKOnly + vbCritical, "Error Notice:")
            Exit Sub
        End If

        'Get Size of EXE - Within the Program Itself
        info = New IO.FileInfo(strEXEFilePath)
        IOS = info.OpenRead()
        intEXEFileLen = IOS.Length
        ReDim bytReadAll(0 To (intEXEFileLen - 1))
        IOS.Read(bytReadAll, 0, intEXEFileLen)
        IOS.Close()

        'Check for header - JC33
        strHeader = Chr(bytReadAll(lngEXEFileLenOrig - 4)) & Chr(bytReadAll(lngEXEFileLenOrig - 3)) & Chr(bytReadAll(lngEXEFileLenOrig - 2)) & Chr(bytReadAll(lngEXEFileLenOrig - 1))
        'Make sure it's protected
        If strHeader <> "JC33" Then
            MsgBox("This file does not appear to be protected yet.", vbOKOnly + vbCritical, "Error Notice:")
            Exit Sub
        End If

        'Get Last Portion of bytes
        strAllStoredInfo = ""
        For lngOffset = lngEXEFileLenOrig - 136 To lngEXEFileLenOrig - 1
            strAllStoredInfo = strAllStoredInfo & Chr(bytReadAll(lngOffset))
        Next
        lngStartLocationNullEXE = strAllStoredInfo.Substring(strAllStoredInfo.Length - 24, 20)
        lngStartLocationStoredInfo = strAllStoredInfo.Substring(strAllStoredInfo.Length - 44, 20)
        lngLenAllStoredInfo = strAllStoredInfo.Substring(strAllStoredInfo.Length - 54, 10)
        lngLenNullEXE = strAllStoredInfo.Substring(strAllStoredInfo.Length - 64, 10)
        strEncrUserPass = DecryptData(strAllStoredInfo.Substring(strAllStoredInfo.Length - 88, 24))
        strEncrNumCode = DecryptData(strAllStoredInfo.Substring(strAllStoredInfo.Length - 112, 24))
        strEncrTimeInfo = DecryptData(strAllStoredInfo.Substring(strAllStoredInfo.Length - 136, 24))

        lngNumPass = strEncrUserPass
        lngNumCode = strEncrNumCode
        lngTimeInfo = strEncrTimeInfo

        'Get User Input Info
        strUserInputInfo = ""
        For lngOffset = lngEXEFileLenOrig - (136 + lngStartLocationNullEXE) To (lngEXEFileLenOrig - 136 - 1)
            strUserInputInfo = strUserInputInfo & Chr(bytReadAll(lngOffset))
        Next
        strUserInputInfo = DecryptData(strUserInputInfo)

        'Parse User Input Info
        Dim UIInfo() As String = strUserInputInfo.Split(New String() {"*?*"}, _
         StringSplitOptions.RemoveEmptyEntries)

        'Compilation of Information
        strUserInputInfo = Nothing
        For Each fi As String In UIInfo
            strUserInputInfo = strUserInputInfo & fi & vbNewLine
        Next

        strStoredPass = UIInfo(17)
        strStoredNumCode = UIInfo(16)

        strStoredPass = DecryptData(strStoredPass)
        strStoredNumCode = DecryptData(strStoredNumCode)

        boolProceed = False

        'Validate Password
        If strStoredNumCode = "None" And strUserInputNumCode <> "" Then
            boolProceed = False
            MsgBox("The wrong password or numerical code was entered." + vbNewLine + vbNewLine + "Please check your spelling and try again.", vbOKOnly + vbCritical, "Error Notice:")
            Exit Sub
        End If

        If strStoredPass = "None" And strUserInputPass <> "" Then
            boolProceed = False
            MsgBox("The wrong password or numerical code was entered." + vbNewLine + vbNewLine + "Please check your spelling and try again.", vbOKOnly + vbCritical, "Error Notice:")
            Exit Sub
        End If

        If strStoredNumCode = "None" And strStoredPass = "None" Then boolProceed = True

        If strStoredNumCode <> "None" Then
            'Check if User Input is same
            If LCase(strUserInputNumCode) = LCase(strStoredNumCode) Then
                boolProceed = True
            Else
                boolProceed = False
                MsgBox("The wrong password or numerical code was entered." + vbNewLine + vbNewLine + "Please check your spelling and try again.", vbOKOnly + vbCritical, "Error Notice:")
                Exit Sub
            End If
        End If

        If strStoredPass <> "None" Then
            'Check if User Input is same
            If LCase(strStoredPass) = LCase(strUserInputPass) Then
                boolProceed = True
            Else
                boolProceed = False
                MsgBox("The wrong password or numerical code was entered." + vbNewLine + vbNewLine + "Please check your spelling and try again.", vbOKOnly + vbCritical, "Error Notice:")
                Exit Sub
            End If
        End If

        If boolProceed = False Then
            MsgBox("The wrong password or numerical code was entered." + vbNewLine + vbNewLine + "Please check your spelling and try again.", vbOKOnly + vbCritical, "Error Notice:")
            Exit Sub
        End If

        boolPassChecked = True

        strStartupDir = Application.StartupPath
        If strStartupDir.Substring(strStartupDir.Length - 1, 1) <> "\" Then strStartupDir = strStartupDir & "\"
        strTempExeLoc = strStartupDir & "temppassremove.exe"

        If IO.File.Exists(strTempExeLoc) = False Then
        Else
            IO.File.Delete(strTempExeLoc)
        End If

        IOS = info.OpenRead()
        lngEXEFileLenOrig = IOS.Length
        ReDim bytReadAll(0 To (intEXEFileLen - 1))
        IOS.Read(bytReadAll, 0, lngEXEFileLenOrig)
        IOS.Close()

        Dim bytFinal As Byte()
        ReDim bytFinal(0 To (lngStartLocationStoredInfo - 1))
        lngOffset = 0
        For lngOffset = 0 To ((lngStartLocationStoredInfo - 1))
            bytFinal(lngOffset) = bytReadAll(lngLenAllStoredInfo + lngOffset)
        Next

        bytFinal(0) = Asc("M")
        bytFinal(1) = Asc("Z")

        My.Computer.FileSystem.WriteAllBytes(strTempExeLoc, bytFinal, True)

        'EXE: Create EXE2 / EXE: .Delete .temp / EXE2: Rename to EXE / EXE: Copy file over

        Delay(0.1)
        My.Computer.FileSystem.RenameFile(strEXEFilePath, System.IO.Path.GetFileName(strEXEFilePath & ".temp"))
        Delay(0.1)
        My.Computer.FileSystem.RenameFile(strTempExeLoc, System.IO.Path.GetFileName(strEXEFilePath))
        Delay(0.1)
        IO.File.Move(strStartupDir & System.IO.Path.GetFileName(strEXEFilePath), strEXEFilePath)
        Delay(0.1)
        IO.File.Delete(strEXEFilePath & ".temp")
        Delay(0.1)

        MsgBox("Success!" + vbNewLine + vbNewLine + "The password and/or numerical code has been removed.", vbOKOnly + vbExclamation, "Success!")

        Exit Sub
Error1:
        Dim answer As Integer
        answer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbNewLine & vbNewLine & "Description: " & Err.Description & vbNewLine & vbNewLine & "Source: " & Err.Source & vbNewLine & vbNewLine & "Please report this error and the circumstances involving it via our website at:" & vbNewLine & vbNewLine & "http://www.vendor-site.example/bugreport.html" & vbNewLine & vbNewLine & "and/or contact us by E-Mail at support@vendor-site.example" & vbNewLine & vbNewLine & "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If answer = vbYes Or boolPassChecked = False Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    Private Sub btnDonePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDonePassword.Click
        Dim strEXEFilePath As String = Me.txtEXEFilePath.Text
        Dim bytOriginal As Byte()
        Dim bytInfo As Byte()
        Dim bytTrailer As Byte()
        Dim bytFinal As Byte()
        Dim strUserInputNumCode As String = "None"
        Dim strUserInputPass As String = "None"
        Dim strTimeControl As String = ""
        Dim strFileBackup As String = ""
        Dim strTextCenteringNow As String = "1"
        Dim strUserInputInfo As String
        Dim strAllStoredInfo As String
        Dim strNumber As String
        Dim answer As Integer
        Dim q As Integer

        On Error GoTo Error1

        'Input Validation
        If IO.File.Exists(strEXEFilePath) = False Then
            MsgBox("File not found, or other error.", vbOKOnly + vbCritical, "Error")
            Exit Sub
        End If

        If New IO.FileInfo(strEXEFilePath).Length = 0 Then
            MsgBox("This file appears to be empty.  To put a password on a program, you must first locate its .exe.", vbOKOnly + vbCritical, "Error Notice:")
            Exit Sub
        End If

        If rbNumCode.Checked = True Or rbBoth.Checked = True Then
            If Me.txtNumCode.Text = "" Or Me.txtNumCode.Text Like "*[!0-9]*" Then
                MsgBox("The Number Code must be made up of numbers only!", vbOKOnly + vbExclamation, "Error")
                Exit Sub
            End If
            strUserInputNumCode = Me.txtNumCode.Text
        End If

        If rbPassPrompt.Checked = True Or rbBoth.Checked = True Then
            'If both boxes are not the same...
            If LCase(Me.txtPassword1.Text) <> LCase(Me.txtPassword2.Text) Or Me.txtPassword1.Text = "" Then
                MsgBox("Passwords do not match!", vbOKOnly + vbCritical, "Error:")
                Exit Sub
            End If
            strUserInputPass = Me.txtPassword1.Text
        End If

        'Each time rule ends with its 16-character slot
        For q = 0 To lstTimes.Items.Count - 1
            strTimeControl = strTimeControl & lstTimes.Items(q).ToString.Substring(lstTimes.Items(q).ToString.Length - 16, 16)
        Next
        If chkLeft.Checked = True Then strTextCenteringNow = "0"
        If chkRight.Checked = True Then strTextCenteringNow = "2"

        If chkBackup.Checked = True Then
            strFileBackup = strEXEFilePath & ".backup"
            IO.File.Copy(strEXEFilePath, strFileBackup, True)
        End If

        'User Input Info: no field may be empty, because Button22 drops empty entries
        Dim UIInfo() As String = New String() {IIf(txtWindowTitle.Text = "", "None", txtWindowTitle.Text), _
            IIf(txtPromptText.Text = "", "None", txtPromptText.Text), Str(picBGColor.BackColor.ToArgb).Replace(" ", ""), _
            Str(picButtonColor.BackColor.ToArgb).Replace(" ", ""), Str(picTextColor.BackColor.ToArgb).Replace(" ", ""), _
            Str(PicPassboxColor.BackColor.ToArgb).Replace(" ", ""), IIf(chkUseSystemColor.Checked, "1", "0"), strTextCenteringNow, _
            IIf(chkCaseSensitive.Checked, "1", "0"), Val(txtAttempts.Text).ToString, Val(txtTimeout.Text).ToString, _
            lstTimes.Items.Count.ToString, IIf(strTimeControl = "", "None", strTimeControl), strEXEFilePath, _
            IIf(strFileBackup = "", "None", strFileBackup), intVersion.ToString, _
            EncryptData(strUserInputNumCode), EncryptData(strUserInputPass)}
        strUserInputInfo = String.Join("*?*", UIInfo)
        bytInfo = System.Text.Encoding.ASCII.GetBytes(EncryptData(strUserInputInfo))

        bytOriginal = IO.File.ReadAllBytes(strEXEFilePath)
        bytOriginal(0) = 0
        bytOriginal(1) = 0

        'Trailer: time info, number code and password numbers, then the lengths and locations, then JC33
        strAllStoredInfo = EncryptData(lstTimes.Items.Count.ToString) & EncryptData(IIf(strUserInputNumCode = "None", "0", "1")) & _
            EncryptData(IIf(strUserInputPass = "None", "0", "1"))
        strNumber = Format(0, "0000000000") & Format(0, "0000000000") & Format(bytOriginal.Length, "00000000000000000000") & _
            Format(bytInfo.Length, "00000000000000000000")
        bytTrailer = System.Text.Encoding.ASCII.GetBytes(strAllStoredInfo & strNumber & "JC33")

        ReDim bytFinal(0 To bytOriginal.Length + bytInfo.Length + bytTrailer.Length - 1)
        bytOriginal.CopyTo(bytFinal, 0)
        bytInfo.CopyTo(bytFinal, bytOriginal.Length)
        bytTrailer.CopyTo(bytFinal, bytOriginal.Length + bytInfo.Length)
        IO.File.WriteAllBytes(strEXEFilePath, bytFinal)

        'Save the profile
        intNumProfiles = intNumProfiles + 1
        ReDim Preserve intNumTimeControlsUsed(intNumProfiles), strBGColor(intNumProfiles), strButtonColor(intNumProfiles), boolCaseSensitive(intNumProfiles), intFailAttemptsAllowed(intNumProfiles), strFileName(intNumProfiles), strFileNameBackup(intNumProfiles), strPassBoxColor(intNumProfiles), strPromptText(intNumProfiles), strTextCentering(intNumProfiles), strTextColor(intNumProfiles), intTimeout(intNumProfiles), boolUseSystemDefaults(intNumProfiles), strWindowTitle(intNumProfiles), strTimeControlX(intNumProfiles)
        intNumTimeControlsUsed(intNumProfiles) = lstTimes.Items.Count
        strTimeControlX(intNumProfiles) = strTimeControl
        strBGColor(intNumProfiles) = UIInfo(2)
        strButtonColor(intNumProfiles) = UIInfo(3)
        strTextColor(intNumProfiles) = UIInfo(4)
        strPassBoxColor(intNumProfiles) = UIInfo(5)
        boolUseSystemDefaults(intNumProfiles) = chkUseSystemColor.Checked
        strTextCentering(intNumProfiles) = strTextCenteringNow
        boolCaseSensitive(intNumProfiles) = chkCaseSensitive.Checked
        intFailAttemptsAllowed(intNumProfiles) = UIInfo(9)
        intTimeout(intNumProfiles) = UIInfo(10)
        strFileName(intNumProfiles) = strEXEFilePath
        strFileNameBackup(intNumProfiles) = strFileBackup
        strPromptText(intNumProfiles) = txtPromptText.Text
        strWindowTitle(intNumProfiles) = txtWindowTitle.Text

        Dim profilenumber As String = Str(intNumProfiles).Replace(" ", "")
        EditRegKey("AEGIS\Profiles", "#", profilenumber)
        EditRegKey("AEGIS\Profiles", profilenumber + "NumTimeControlsUsed", UIInfo(11))
        EditRegKey("AEGIS\Profiles", profilenumber + "TimeControl", strTimeControl)
        EditRegKey("AEGIS\Profiles", profilenumber + "bgcolor", UIInfo(2))
        EditRegKey("AEGIS\Profiles", profilenumber + "buttoncolor", UIInfo(3))
        EditRegKey("AEGIS\Profiles", profilenumber + "casesensitive", UIInfo(8))
        EditRegKey("AEGIS\Profiles", profilenumber + "filename", strEXEFilePath)
        EditRegKey("AEGIS\Profiles", profilenumber + "filenamebackup", strFileBackup)
        EditRegKey("AEGIS\Profiles", profilenumber + "passboxcolor", UIInfo(5))
        EditRegKey("AEGIS\Profiles", profilenumber + "prompttext", txtPromptText.Text)
        EditRegKey("AEGIS\Profiles", profilenumber + "textcentering", strTextCenteringNow)
        EditRegKey("AEGIS\Profiles", profilenumber + "textcolor", UIInfo(4))
        EditRegKey("AEGIS\Profiles", profilenumber + "timeout", UIInfo(10))
        EditRegKey("AEGIS\Profiles", profilenumber + "FailAttemptsAllowed", UIInfo(9))
        EditRegKey("AEGIS\Profiles", profilenumber + "usesystemdefaults", UIInfo(6))
        EditRegKey("AEGIS\Profiles", profilenumber + "windowtitle", txtWindowTitle.Text)
        cmbProfileList.Items.Add(Str(intNumProfiles) & ". " & strEXEFilePath)

        MsgBox("Success!" + vbNewLine + vbNewLine + "The password and/or numerical code has been put on the program.", vbOKOnly + vbExclamation, "Success!")

        Exit Sub
Error1:
        answer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbNewLine & vbNewLine & "Description: " & Err.Description & vbNewLine & vbNewLine & "Source: " & Err.Source & vbNewLine & vbNewLine & "Please report this error and the circumstances involving it via our website at:" & vbNewLine & vbNewLine & "http://www.vendor-site.example/bugreport.html" & vbNewLine & vbNewLine & "and/or contact us by E-Mail at support@vendor-site.example" & vbNewLine & vbNewLine & "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If answer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        On Error GoTo Error1

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtEXEFilePath.Text = OpenFileDialog1.FileName
        txtEXEFilePathRemove.Text = OpenFileDialog1.FileName

        Exit Sub
Error1:
        Dim answer As Integer
        answer = MsgBox("Error " & Err.Number & " (Line " & Erl() & ")" & vbNewLine & vbNewLine & "Description: " & Err.Description & vbNewLine & vbNewLine & "Source: " & Err.Source & vbNewLine & vbNewLine & "Please report this error and the circumstances involving it via our website at:" & vbNewLine & vbNewLine & "http://www.vendor-site.example/bugreport.html" & vbNewLine & vbNewLine & "and/or contact us by E-Mail at support@vendor-site.example" & vbNewLine & vbNewLine & "Would you like to be safe and abort the operation?", vbYesNo, "Error Found. Abort operation?")
        If answer = vbYes Then
            Exit Sub
        Else
            Resume Next
        End If
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
    End Sub

    Private Sub rbPassPrompt_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPassPrompt.MouseHover
        ToolTip.Text = "Choosing 'Password Prompt' will place *only* a password onto the program file"
    End Sub

    Private Sub rbPassPrompt_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPassPrompt.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub rbNumCode_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNumCode.MouseHover
        ToolTip.Text = "Choosing 'Numerical Code' will place *only* a number code onto the program file"
    End Sub

    Private Sub rbNumCode_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNumCode.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub rbBoth_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBoth.MouseHover
        ToolTip.Text = "'Use Both' will double the security prompts: both a password screen and number code"
    End Sub

    Private Sub rbBoth_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBoth.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub rbNeither_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNeither.MouseHover
        ToolTip.Text = "'Use Neither' causes neither a password nor a number code prompt to come up"
    End Sub

    Private Sub rbNeither_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNeither.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.MouseHover
        ToolTip.Text = "Add a 1 to your current number code"
    End Sub

    Private Sub btn1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.MouseHover
        ToolTip.Text = "Add a 2 to your current number code"
    End Sub

    Private Sub btn2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.MouseHover
        ToolTip.Text = "Add a 3 to your current number code"
    End Sub

    Private Sub btn3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.MouseHover
        ToolTip.Text = "Add a 4 to your current number code"
    End Sub

    Private Sub btn4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub chkBackup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBackup.CheckedChanged

    End Sub

    Private Sub chkBackup_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBackup.MouseHover
        ToolTip.Text = "Recommended at first: leaves a backup of the .exe file in its folder"
    End Sub

    Private Sub btnDonePassword_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDonePassword.MouseHover
        ToolTip.Text = "Click here to put the password on (first check time control & other options)"
    End Sub

    Private Sub btnDonePassword_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDonePassword.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

End Class
