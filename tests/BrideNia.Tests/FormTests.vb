Imports Microsoft.Win32

''' <summary>
''' BrideNia's jobs, run through its forms' own handlers on a fresh registry. No test registers
''' the program: every test runs as an unregistered copy, behind the licence check.
''' </summary>
<TestFixture>
Public Class FormTests

    Private ans As Answerer
    Private strDir As String

    <SetUp>
    Public Sub SetUp()
        Registry.CurrentUser.CreateSubKey("Software").DeleteSubKeyTree("AEGIS", False)
        strDir = IO.Path.Combine(IO.Path.GetTempPath(), "brideniatest" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strDir)
        ' Form4 (unregistered) and other modal forms are closed; message boxes answered No.
        ans = New Answerer(MsgBoxResult.No, Sub(frm) frm.Close())
    End Sub

    <TearDown>
    Public Sub TearDown()
        ans.Dispose()
        My.Forms.Form1 = Nothing
        IO.Directory.Delete(strDir, True)
    End Sub

    ''' <summary>Starts Form1 as the program does: its default instance, shown.</summary>
    Private Function StartForm1() As Form1
        My.Forms.Form1 = Nothing
        My.Forms.Form1.Show()
        Return My.Forms.Form1
    End Function

    Private Function NewExe(ByVal strName As String) As String
        Dim bytExe(299) As Byte
        For q As Integer = 0 To 299
            bytExe(q) = CByte(q Mod 251)
        Next
        bytExe(0) = Asc("M")
        bytExe(1) = Asc("Z")
        Dim strPath As String = IO.Path.Combine(strDir, strName)
        IO.File.WriteAllBytes(strPath, bytExe)
        Return strPath
    End Function

    Private Sub Protect(ByVal frm As Form1, ByVal strPath As String, ByVal rbMode As RadioButton, ByVal strPass As String, ByVal strCode As String)
        frm.txtEXEFilePath.Text = strPath
        rbMode.Checked = True
        frm.txtPassword1.Text = strPass
        frm.txtPassword2.Text = strPass
        frm.txtNumCode.Text = strCode
        Raise(frm, "btnDonePassword_Click")
    End Sub

    Private Sub Unprotect(ByVal frm As Form1, ByVal strPath As String, ByVal strPass As String, ByVal strCode As String)
        frm.txtEXEFilePathRemove.Text = strPath
        frm.txtPasswordRemove1.Text = strPass
        frm.txtPasswordRemove2.Text = strPass
        frm.txtNumCodeRemove.Text = strCode
        Raise(frm, "Button22_Click")
    End Sub

    <Test>
    Public Sub StartCreatesTheKeysCountsUsesAndRunsUnregistered()
        Dim frm As Form1 = StartForm1()
        Assert.AreEqual(Application.ExecutablePath, GetRegKeyValue("AEGIS", "path2"))
        Assert.AreEqual("0", GetRegKeyValue("AEGIS\Profiles", "#"))
        Assert.AreEqual("1", GetRegKeyValue("AEGIS", "Use"))
        Assert.IsFalse(frm.boolRegistered)
        Assert.IsFalse(frm.TabPage4.Enabled)
        Assert.GreaterOrEqual(frm.ImageList1.Images.Count, 4)
        StartForm1()
        Assert.AreEqual("2", GetRegKeyValue("AEGIS", "Use").Trim)
    End Sub

    <Test>
    Public Sub StartAsksForTheStoredAdminPasswordFirst()
        EditRegKey("AEGIS", "Password", EncryptData("secret"))
        Dim boolAsked As Boolean
        ans.OnForm = Sub(frmModal)
                         If TypeOf frmModal Is Form3 Then
                             boolAsked = True
                             CType(frmModal, Form3).txtPassword.Text = "Secret"
                             Raise(frmModal, "btnContinue_Click")
                         Else
                             frmModal.Close()
                         End If
                     End Sub
        Dim frm As Form1 = StartForm1()
        Assert.IsTrue(boolAsked)
        Assert.IsTrue(frm.Visible)
    End Sub

    <Test>
    Public Sub Form3RefusesAWrongPassword()
        Dim frm As New Form3()
        frm.lblPassword.Text = EncryptData("secret")
        frm.txtPassword.Text = "wrong"
        Raise(frm, "btnContinue_Click")
        StringAssert.Contains("incorrect", ans.LastMessage)
        Assert.IsFalse(frm.boolCloseAllowed)
        Assert.IsTrue(frm.btnContinue.Enabled)
    End Sub

    <Test>
    Public Sub RegistrationRefusesAWrongAndAnEmptySerialAndStoresNothing()
        Dim frm1 As Form1 = StartForm1()
        For Each strSerial As String In New String() {"ABCDEF0123456789", ""}
            Dim frm As New Form2()
            frm.TextBox1.Text = "Some Buyer"
            frm.TextBox3.Text = Left(strSerial, 4)
            frm.TextBox4.Text = Mid(strSerial & " ", 5, 4).Trim
            frm.TextBox5.Text = Mid(strSerial & " ", 9, 4).Trim
            frm.TextBox6.Text = Mid(strSerial & " ", 13, 4).Trim
            Raise(frm, "Button2_Click")
            StringAssert.Contains("incorrect", ans.LastMessage)
            Assert.AreEqual("", GetRegKeyValue("AEGIS", "Reg"))
            Assert.IsFalse(frm1.boolRegistered)
            Assert.IsFalse(frm1.TabPage4.Enabled)
        Next
    End Sub

    <Test>
    Public Sub AddAddsARuleInItsSlotFormAndAllowsOneWhileUnregistered()
        Dim frm As Form1 = StartForm1()
        frm.cmbStartHour.SelectedIndex = 10   ' 09
        frm.cmbStartMinute.SelectedIndex = 7  ' 30
        frm.cmbStartAMPM.SelectedIndex = 0    ' AM
        frm.cmbEndHour.SelectedIndex = 6      ' 05
        frm.cmbEndMinute.SelectedIndex = 4    ' 15
        frm.cmbEndAMPM.SelectedIndex = 1      ' PM
        frm.rbRunPass.Checked = True
        ans.Answer = MsgBoxResult.Yes
        Raise(frm, "btnAdd_Click")
        Assert.AreEqual(1, frm.lstTimes.Items.Count)
        StringAssert.EndsWith("09:30AM-05:15PM2", frm.lstTimes.Items(0).ToString)

        ' A second rule is refused before any overlap check: only the purchase offer shows.
        ans.Answer = MsgBoxResult.No
        frm.cmbStartHour.SelectedIndex = 1
        Raise(frm, "btnAdd_Click")
        Assert.AreEqual(1, frm.lstTimes.Items.Count)
        StringAssert.Contains("without first registering", ans.LastMessage)

        frm.lstTimes.SelectedIndex = 0
        Raise(frm, "btnRemove_Click")
        Assert.AreEqual(0, frm.lstTimes.Items.Count)
    End Sub

    <Test>
    Public Sub OverlapRuleIncludesBothEndsAndRangesPastMidnight()
        Assert.IsTrue(IsDayTime("09:30AM", "05:15PM", "12:00PM"))
        Assert.IsTrue(IsDayTime("09:30AM", "05:15PM", "05:15PM"))
        Assert.IsFalse(IsDayTime("09:30AM", "05:15PM", "06:00PM"))
        Assert.IsTrue(IsDayTime("10:00PM", "02:00AM", "12:30AM"))
        Assert.IsFalse(IsDayTime("10:00PM", "02:00AM", "03:00AM"))
    End Sub

    <Test>
    Public Sub DoneButtonsReturnToTheFirstTab()
        Dim frm As Form1 = StartForm1()
        For Each strHandler As String In New String() {"btnDoneTime_Click", "btnDoneOther_Click"}
            frm.tabAEGIS.SelectedIndex = 2
            Raise(frm, strHandler)
            Assert.AreEqual(1, frm.tabAEGIS.SelectedIndex)
        Next
    End Sub

    <Test>
    Public Sub ModeRadiosSwitchTheKeypadAndPasswordBoxes()
        Dim frm As Form1 = StartForm1()
        frm.rbNumCode.Checked = True
        Assert.IsTrue(frm.txtNumCode.Enabled And frm.btn5.Enabled)
        Assert.IsFalse(frm.txtPassword1.Enabled)
        frm.rbPassPrompt.Checked = True
        Assert.IsFalse(frm.txtNumCode.Enabled Or frm.btn5.Enabled)
        Assert.IsTrue(frm.txtPassword1.Enabled And frm.txtPassword2.Enabled)
        frm.rbNeither.Checked = True
        Assert.IsFalse(frm.txtNumCode.Enabled Or frm.txtPassword1.Enabled)
    End Sub

    <Test>
    Public Sub OtherOptionsKeepOneAlignmentAndSystemColoursLockThePickers()
        Dim frm As Form1 = StartForm1()
        frm.chkLeft.Checked = True
        Assert.IsFalse(frm.chkCenter.Checked Or frm.chkRight.Checked)
        Assert.AreEqual(HorizontalAlignment.Left, frm.txtPromptText.TextAlign)
        frm.chkRight.Checked = True
        Assert.IsFalse(frm.chkLeft.Checked)
        Assert.AreEqual(HorizontalAlignment.Right, frm.txtPromptText.TextAlign)
        frm.chkUseSystemColor.Checked = False
        Assert.AreEqual(Color.Black, frm.Label12.ForeColor)
        frm.chkUseSystemColor.Checked = True
        Assert.AreEqual(Color.Gray, frm.Label12.ForeColor)
    End Sub

    <Test>
    Public Sub HoverHelpFollowsTheMouse()
        Dim frm As Form1 = StartForm1()
        Raise(frm.txtNumCode, "OnMouseHover", EventArgs.Empty)
        StringAssert.Contains("number code", frm.ToolTip.Text)
        Raise(frm.txtNumCode, "OnMouseLeave", EventArgs.Empty)
        Assert.AreEqual("Hover over an item for more information", frm.ToolTip.Text)
    End Sub

    <Test>
    Public Sub ProtectThenRemoveGivesBackTheOriginalInEachMode()
        Dim frm As Form1 = StartForm1()
        For Each rbMode As RadioButton In New RadioButton() {frm.rbPassPrompt, frm.rbNumCode, frm.rbBoth}
            Dim strPath As String = NewExe(rbMode.Name & ".exe")
            Dim bytOriginal As Byte() = IO.File.ReadAllBytes(strPath)
            Protect(frm, strPath, rbMode, "abc", "123")
            StringAssert.Contains("Success", ans.LastMessage)
            Assert.AreNotEqual(bytOriginal, IO.File.ReadAllBytes(strPath))
            Unprotect(frm, strPath, IIf(rbMode Is frm.rbNumCode, "", "abc"), IIf(rbMode Is frm.rbPassPrompt, "", "123"))
            StringAssert.Contains("removed", ans.LastMessage)
            Assert.AreEqual(bytOriginal, IO.File.ReadAllBytes(strPath))
        Next
    End Sub

    <Test>
    Public Sub CancellingTheExeChoiceKeepsBothPaths()
        Dim frm As Form1 = StartForm1()
        For Each strHandler As String In New String() {"btnChooseEXE_Click", "Button23_Click"}
            frm.txtEXEFilePath.Text = "kept.exe"
            frm.txtEXEFilePathRemove.Text = "kept.exe"
            Raise(frm, strHandler)
            Assert.AreEqual("kept.exe", frm.txtEXEFilePath.Text)
            Assert.AreEqual("kept.exe", frm.txtEXEFilePathRemove.Text)
        Next
    End Sub

    <Test>
    Public Sub ChangeMZClearsTheChosenExesHeader()
        Dim frm As Form1 = StartForm1()
        Dim strPath As String = NewExe("prog.exe")
        frm.txtEXEFilePath.Text = strPath
        Raise(frm, "Button11_Click")
        Assert.AreEqual(New Byte() {0, 0, 2}, IO.File.ReadAllBytes(strPath).Take(3).ToArray())
    End Sub

    <Test>
    Public Sub RemoveRefusesAWrongPassword()
        Dim frm As Form1 = StartForm1()
        Dim strPath As String = NewExe("prog.exe")
        Protect(frm, strPath, frm.rbPassPrompt, "abc", "")
        Dim bytProtected As Byte() = IO.File.ReadAllBytes(strPath)
        Unprotect(frm, strPath, "abd", "")
        StringAssert.Contains("wrong password", ans.LastMessage)
        Assert.AreEqual(bytProtected, IO.File.ReadAllBytes(strPath))
    End Sub

    <Test>
    Public Sub ProtectRefusesMismatchedPasswordsAndANonNumericCode()
        Dim frm As Form1 = StartForm1()
        Dim strPath As String = NewExe("prog.exe")
        Dim bytOriginal As Byte() = IO.File.ReadAllBytes(strPath)
        frm.txtEXEFilePath.Text = strPath
        frm.rbBoth.Checked = True
        frm.txtPassword1.Text = "abc"
        frm.txtPassword2.Text = "abd"
        frm.txtNumCode.Text = "123"
        Raise(frm, "btnDonePassword_Click")
        StringAssert.Contains("do not match", ans.LastMessage)
        frm.txtPassword2.Text = "ABC"
        frm.txtNumCode.Text = "12a"
        Raise(frm, "btnDonePassword_Click")
        StringAssert.Contains("numbers only", ans.LastMessage)
        Assert.AreEqual(bytOriginal, IO.File.ReadAllBytes(strPath))
        Assert.AreEqual("0", GetRegKeyValue("AEGIS\Profiles", "#"))
    End Sub

    <Test>
    Public Sub SavedProfileReloadsAfterARestartWithItsSettingsAndRules()
        Dim frm As Form1 = StartForm1()
        Dim strPath As String = NewExe("prog.exe")
        frm.lstTimes.Items.Add("10:00 PM to 02:00 AM - Do not allow to run.          10:00PM-02:00AM1")
        frm.txtWindowTitle.Text = "My Prompt"
        frm.chkRight.Checked = True
        frm.chkBackup.Checked = True
        Protect(frm, strPath, frm.rbPassPrompt, "abc", "")
        Assert.AreEqual(2, frm.cmbProfileList.Items.Count)
        Assert.IsTrue(IO.File.Exists(GetRegKeyValue("AEGIS\Profiles", "1filenamebackup")))

        frm = StartForm1()
        Assert.AreEqual(2, frm.cmbProfileList.Items.Count)
        frm.cmbProfileList.SelectedIndex = 1
        Assert.AreEqual(strPath, frm.txtEXEFilePath.Text)
        Assert.AreEqual("My Prompt", frm.txtWindowTitle.Text)
        Assert.IsTrue(frm.chkRight.Checked)
        Assert.AreEqual(1, frm.lstTimes.Items.Count)
        StringAssert.EndsWith("10:00PM-02:00AM1", frm.lstTimes.Items(0).ToString)
    End Sub

    <Test>
    Public Sub LoadGlobalProfilesKeepsEachProfilesTimeControls()
        Dim frm As Form1 = StartForm1()
        For Each strRule As String In New String() {"09:30AM-05:15PM2", "10:00PM-02:00AM1"}
            frm.lstTimes.Items.Clear()
            frm.lstTimes.Items.Add("rule " & strRule)
            Protect(frm, NewExe(strRule.Replace(":", "") & ".exe"), frm.rbPassPrompt, "abc", "")
            EditRegKey("AEGIS\Profiles", frm.intNumProfiles & "TimeControl-1", strRule)
        Next
        Raise(frm, "LoadGlobalProfiles")
        Assert.AreEqual("09:30AM-05:15PM2", frm.strTimeControlX(1))
        Assert.AreEqual("10:00PM-02:00AM1", frm.strTimeControlX(2))
    End Sub

    <Test>
    Public Sub DeletingAProfileRewritesTheRegistryWithTheRest()
        Dim frm As Form1 = StartForm1()
        Dim strFirst As String = NewExe("first.exe")
        Dim strSecond As String = NewExe("second.exe")
        Protect(frm, strFirst, frm.rbPassPrompt, "abc", "")
        Protect(frm, strSecond, frm.rbPassPrompt, "abc", "")
        frm.cmbProfileList.SelectedIndex = 1
        Raise(frm, "btnDeleteProfile_Click")
        Assert.AreEqual("1", GetRegKeyValue("AEGIS\Profiles", "#"))
        Assert.AreEqual(strSecond, GetRegKeyValue("AEGIS\Profiles", "1filename"))
        Assert.IsFalse(CheckRegKeyExists("AEGIS\Profiles", "2filename"))
        frm = StartForm1()
        Assert.AreEqual(2, frm.cmbProfileList.Items.Count)
    End Sub

    <Test>
    Public Sub AdminPasswordStaysBehindRegistration()
        Dim frm As Form1 = StartForm1()
        frm.txtBrideNiaword1.Text = "secret"
        frm.txtBrideNiaword2.Text = "secret"
        Raise(frm, "Button20_Click")
        StringAssert.Contains("registered customers", ans.LastMessage)
        Raise(frm, "btnRemoveBrideNia_Click")
        Assert.AreEqual(2, ans.Messages.Count)
        Assert.AreEqual("", GetRegKeyValue("AEGIS", "Password"))
    End Sub

    <Test>
    Public Sub ConnectToWebGivesUpAtOnceWithoutAConnection()
        Dim frm As Form1 = StartForm1()
        Dim intMessages As Integer = ans.Messages.Count
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Raise(frm, "ConnectToWeb")
        Assert.Less(watch.Elapsed.TotalSeconds, 10)
        Assert.AreEqual(intMessages, ans.Messages.Count)
    End Sub
End Class
