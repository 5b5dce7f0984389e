Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' ** Boolean Variables

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblWebLink.LinkClicked
        Me.lblWebLink.Links(Me.lblWebLink.Links.IndexOf(e.Link)).Visited = True 'deals specifically with the link color -- it displays that the user has visited the website
        System.Diagnostics.Process.Start(strWebSite)
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Whenever the program is about to close, if the user isn't registered, show Form4

        If boolEndOnce = False Then
            If boolRegistered = False Then
                Form4.ShowDialog()
            End If
            boolEndOnce = True
            Me.Visible = False
            ConnectToWeb()
            Application.Exit() ' End
        End If
        ' Application.Exit raises this event again; the exit is already under way then, and calling
        ' it once more from here would recurse under Mono.
    End Sub

    Private Sub ConnectToWeb()
        Dim strWebInfo As String
        Dim intVersion2 As Integer
        Dim intVersion3 As Integer

        'If an internet connection isn't available, don't connect
        If IsConnectionAvailable2() = False Then
            Exit Sub
        End If

        'If a connection to our website isn't available, don't connect
        If IsConnectionAvailableTOAEGIS() = False Then
            Exit Sub
        End If

        'Now that there is an active connection to our website, continue:
        On Error Resume Next

        strWebInfo = GetWebFiletoString("http://www.vendor.example/appdata/version.txt")
        If strWebInfo <> "" Then '* error check
            intVersion3 = Int(strWebInfo.Substring(1, 4)) '* grabs the end of the version #
            intVersion2 = Int(strWebInfo.Substring(0, 1)) '* grabs the front digit
            intVersion2 = intVersion2 * 10000 '* multiplies by units to draw the decimal place
            intVersion2 = intVersion2 + intVersion3 '* re-add the decimal place to the #

            'Now the version # is in the format X.YYYY (e.g. 1.0001 and not 1, 2, 3, etc.)

            If intVersion2 > intVersion Then 'web version higher than current version
                Dim intMsgBoxAnwser1 As Integer
                intMsgBoxAnwser1 = MsgBox("Good news!" & vbCr & vbCrLf & _
                                    "There is a newer version of this software available for download.  " & _
                                    "Our registered users have free upgrades for life, so it is highly " & _
                                    "suggested that you download new versions as they become available " & _
                                    "to experience new features and greater software stability." & _
                                    vbCr & vbCrLf & _
                                    "Would you like to visit the website now?", _
                                 MsgBoxStyle.Information + MsgBoxStyle.YesNo, "New Version Available")
                If intMsgBoxAnwser1 = MsgBoxResult.Yes Then
                    System.Diagnostics.Process.Start(strWebSite)
                End If
            End If
        End If

        '* disable the registered people from using the program if they are on the "banned serial #" website
        If boolRegistered = True Then
            Dim strWebInfo2 As String
            '* note: the banned serial numbers are separated with commas without breaks
            strWebInfo2 = GetWebFiletoString("http://www.vendor.example/appdata/bannedserials.txt")

            If strWebInfo2 <> "" Then 'error check on the webfile reading #2
                Dim strWebInfo3 As String = GetRegKeyValue("AEGIS", "RegName")
                strWebInfo3 = DecryptData(strWebInfo3)

                'If any of the banned serial numbers match strWebInfo3 (the current registered Name key), delete the registration keys

                Dim strWebInfoArray As String() = strWebInfo2.Split(New Char() {","c}) 'array of banned serials
                For intbannedserialcount As Integer = 0 To strWebInfoArray.Count - 1
                    If strWebInfoArray(intbannedserialcount) = strWebInfo3 Then 'If one of the banned serial numbers is equal to the users current Name key, delete the registration keys
                        EditRegKey("AEGIS", "Reg", "")
                        EditRegKey("AEGIS", "RegName", "")
                        EditRegKey("AEGIS", "RegCompany", "")
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Make the background color of Label3 and Label6 of TabPage2 PictureBox4 transparent with the following:

        Dim strArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim intMsgBoxAnwser1 As Integer

        Dim counterError91 As Long = 0 'used to count the number of times this error happens
        On Error GoTo ErroHappens2
        strArgs = My.Application.CommandLineArgs

        CreateRegDir("AEGIS")
        CreateRegDir("AEGIS\Profiles")

        If CheckRegKeyExists("AEGIS", "path2") = True Then
            EditRegKey("AEGIS", "path2", Application.ExecutablePath)
        Else
            CreateNewRegKey("AEGIS", "path2", Application.ExecutablePath)
        End If

        Label3.Parent = PictureBox4
        Label6.Parent = PictureBox4
        Label28.Parent = PictureBox2

        btnChooseEXE.Image = ImageList1.Images(1)
        Button23.Image = ImageList1.Images(1)
        cmbStartHour.SelectedIndex = 0
        cmbStartMinute.SelectedIndex = 0
        cmbStartAMPM.SelectedIndex = 0
        cmbEndHour.SelectedIndex = 0
        cmbEndMinute.SelectedIndex = 0
        cmbEndAMPM.SelectedIndex = 0

        If CheckRegKeyExists("AEGIS", "Password") = True Then
            strGlobalPassword = GetRegKeyValue("AEGIS", "Password")
            If strGlobalPassword <> "" Then
                Form3.lblPassword.Text = strGlobalPassword
                Form3.ShowDialog()
            End If
        Else
            EditRegKey("AEGIS", "Password", "")
        End If

        If CheckRegKeyExists("AEGIS", "Use") = True Then
            strUseNum = GetRegKeyValue("AEGIS", "Use")
            If strUseNum <> "" Then
                strUseNum = Str(CInt(strUseNum) + 1)
                EditRegKey("AEGIS", "Use", strUseNum)
            Else
                strUseNum = "1" ' a nice safe way to set the strUseNum value if it is blank
            End If
        Else
            strUseNum = "1" 'The program has only run 1 time
            EditRegKey("AEGIS", "Use", "1")

            If CheckRegKeyExists("AEGIS", "UseFirstDate") = False Then
                CreateNewRegKey("AEGIS", "UseFirstDate", DateTime.Now.ToString)
            End If

            If CheckRegKeyExists("AEGIS", "Reg") = False Then
                CreateNewRegKey("AEGIS", "Reg", "")
            End If
            If CheckRegKeyExists("AEGIS", "RegCompany") = False Then
                CreateNewRegKey("AEGIS", "RegCompany", "")
            End If
            If CheckRegKeyExists("AEGIS", "RegName") = False Then
                CreateNewRegKey("AEGIS", "RegName", "")
            End If

            If CheckRegKeyExists("AEGIS", "Password") = False Then
                CreateNewRegKey("AEGIS", "Password", "")
            End If
        End If

        If CheckRegKeyExists("AEGIS\Profiles", "#") = True Then
        Else
            CreateNewRegKey("AEGIS\Profiles", "#", "0")
        End If

        intNumProfiles = Int(GetRegKeyValue("AEGIS\Profiles", "#"))
        ReDim Preserve intNumTimeControlsUsed(intNumProfiles), strBGColor(intNumProfiles), strButtonColor(intNumProfiles), boolCaseSensitive(intNumProfiles), intFailAttemptsAllowed(intNumProfiles), strFileName(intNumProfiles), strFileNameBackup(intNumProfiles), strPassBoxColor(intNumProfiles), strPromptText(intNumProfiles), strTextCentering(intNumProfiles), strTextColor(intNumProfiles), intTimeout(intNumProfiles), boolUseSystemDefaults(intNumProfiles), strWindowTitle(intNumProfiles)
        ReDim Preserve strTimeControlX(intNumProfiles)
        ReDim strTimeInfo(0)

        For intTotalProfiles = 1 To intNumProfiles
            Dim strProfileNameTotal As String = Str(intTotalProfiles).Replace(" ", "") 'basically white space is not allowed in keys, so we need to remove it
            intNumTimeControlsUsed(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "NumTimeControlsUsed")
            strTimeControlX(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "TimeControl")
            strBGColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "bgcolor")
            strButtonColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "buttoncolor")
            boolCaseSensitive(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "casesensitive")
            intFailAttemptsAllowed(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "FailAttemptsAllowed")
            strFileName(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "filename")
            strFileNameBackup(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "filenamebackup")
            strPassBoxColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "passboxcolor")
            strPromptText(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "prompttext")
            strTextCentering(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "textcentering")
            strTextColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "textcolor")
            intTimeout(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "timeout")
            boolUseSystemDefaults(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "usesystemdefaults")
            strWindowTitle(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "windowtitle")
        Next

        If intNumProfiles > 0 Then
            For intCurrentProfile As Integer = 1 To intNumProfiles
                cmbProfileList.Items.Add(Str(intCurrentProfile) & ". " & strFileName(intCurrentProfile))
            Next
            cmbProfileList.SelectedIndex = 0
        Else
            cmbProfileList.SelectedIndex = 0
        End If

        If CheckRegKeyExists("AEGIS", "Reg") = True Then
            Dim strEncRegCompanyTemp As String = Nothing
            Dim strEncRegTemp As String = Nothing
            Dim strEncRegNameTemp As String = Nothing
            'GET REGCOMPANY AND REGNAME
            strEncRegTemp = GetRegKeyValue("AEGIS", "Reg")
            strEncRegNameTemp = GetRegKeyValue("AEGIS", "RegName")
            strEncRegCompanyTemp = GetRegKeyValue("AEGIS", "RegCompany")

            'Check String RegName, do .length, if 1 or greater (any sign of a string RegName)
            'Then check if the reg code is valid
            'So the user is registered

            If strEncRegTemp.Length > 0 Then
                strEncRegTemp = DecryptData(strEncRegTemp)
                strEncRegNameTemp = DecryptData(strEncRegNameTemp)
                strEncRegCompanyTemp = DecryptData(strEncRegCompanyTemp)
                If strEncRegTemp.Length = 16 And strEncRegNameTemp.Length > 0 Then
                    If CheckSerialNumber1(strEncRegNameTemp, strEncRegTemp) = True Then
                        boolRegistered = True
                    Else
                        boolRegistered = False
                    End If
                Else
                    boolRegistered = False
                End If
            Else
                boolRegistered = False
            End If
            If strEncRegNameTemp = "Sample Registrant Person" And strEncRegCompanyTemp = "Example Test Company" Then
                If Date.Now > "10/19/2012" Then
                    boolRegistered = False
                End If
            End If
            If strEncRegNameTemp = "Affiliate Program Series C" And strEncRegCompanyTemp = "Example Partner Inc" Then
                If Date.Now > "10/10/2012" Then
                    boolRegistered = False
                End If
            End If
            If strEncRegNameTemp = "Affiliate Program Series D" And strEncRegCompanyTemp = "Example Partner Inc" Then
                If Date.Now > "11/10/2012" Then
                    boolRegistered = False
                End If
            End If
            If strEncRegNameTemp = "Affiliate Program Series E" And strEncRegCompanyTemp = "Example Partner Inc" Then
                If Date.Now > "12/10/2012" Then
                    boolRegistered = False
                End If
            End If
            If strEncRegNameTemp = "Affiliate Program Series F" And strEncRegCompanyTemp = "Example Partner Inc" Then
                If Date.Now > "1/10/2013" Then
                    boolRegistered = False
                End If
            End If
            If strEncRegNameTemp = "Affiliate Program Series G" And strEncRegCompanyTemp = "Example Partner Inc" Then
                If Date.Now > "2/10/2013" Then
                    boolRegistered = False
                End If
            End If
        Else
            boolRegistered = False
        End If

        If boolRegistered = False Then
            If Int(strUseNum) > 10 And Int(strUseNum) < 20 Then
                Dim MSGBOX1 As Integer = MsgBox("Thank you for using this software!  Registering will give you free upgrades for life, as well as the following features:" & vbCr & vbCrLf & _
                                                " - Case Sensitive passwords" & vbCr & _
                                                " - Customized password prompt windows" & vbCr & _
                                                " - Personalized message and title on your prompt" & vbCr & _
                                                " - Keep others out of AEGIS with a password" & vbCr & _
                                                " - Additional security and anti-cracking options and mechanisms" & vbCr & _
                                                " - & more..." & vbCr & vbCrLf & _
                                                "Would you like to visit our purchasing page on the web?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Unregistered Users:")
                If MSGBOX1 = MsgBoxResult.Yes Then
                    System.Diagnostics.Process.Start(strWebBuy)
                End If
            ElseIf Int(strUseNum) > 19 Then
                MsgBox("Thank you for using this software!  Registering will give you free upgrades for life, as well as the following features:" & vbCr & vbCrLf & _
                                                " - Case Sensitive passwords" & vbCr & _
                                                " - Customized password prompt windows" & vbCr & _
                                                " - Personalized message and title on your prompt" & vbCr & _
                                                " - Keep others out of AEGIS with a password" & vbCr & _
                                                " - Additional security and anti-cracking options and mechanisms" & vbCr & _
                                                " - & more..." & vbCr & vbCrLf & _
                                                "Would you like to visit our purchasing page on the web?", MsgBoxStyle.Information, "Unregistered Users:")
                System.Diagnostics.Process.Start(strWebBuy)
            End If

            TabPage4.Enabled = False 'Disable Registration Tab if Unregistered
            Form4.ShowDialog() 'show Form4
        Else
            TabPage4.Enabled = True 'If Registered, Allow Registration Tab to be seen
        End If

        'Now all the true/false registration values have been checked, warned the user if necessary, and have determined how to come out :)

        If counterError91 > 0 Then
            MsgBox("Several Error 91 were received (total: " & counterError91 & "), but were ignored.", MsgBoxStyle.Exclamation, "Notice:")
        End If
        Exit Sub
ErroHappens2:
        If Err.Number = 91 Then
            counterError91 += 1L
            Resume Next
        End If

        If Err.Number <> 91 Then
            intMsgBoxAnwser1 = MsgBox("Error " & Err.Number & " (Line " & Err.Erl & ")" & vbCrLf & vbCr & _
            "Description: " & Err.Description & vbCrLf & vbCr & _
            "Source: " & Err.Source & vbCrLf & vbCr & _
                     "Please report this error and the circumstances involving it via our website at:" & vbCrLf & vbCr & _
                     "http://www.vendor.example/bugreport.html" & vbCrLf & vbCr & _
                     "and/or contact us by E-Mail at support@vendor.example" & vbCrLf & vbCr & _
                     "Would you like to be safe and abort the operation?", MsgBoxStyle.YesNo, "Error Found. Abort operation?")
            If intMsgBoxAnwser1 = MsgBoxResult.Yes Then
                Exit Sub
            End If
            Resume Next
        End If

    End Sub

    Private Sub LoadGlobalProfiles() 'only to be called once :)
        'THIS SUB HERE WILL READ from the REGKEYS and do exactly what the Form1_Load event does :)
        intNumProfiles = Int(GetRegKeyValue("AEGIS\Profiles", "#"))
        ReDim Preserve intNumTimeControlsUsed(intNumProfiles), strBGColor(intNumProfiles), strButtonColor(intNumProfiles), boolCaseSensitive(intNumProfiles), intFailAttemptsAllowed(intNumProfiles), strFileName(intNumProfiles), strFileNameBackup(intNumProfiles), strPassBoxColor(intNumProfiles), strPromptText(intNumProfiles), strTextCentering(intNumProfiles), strTextColor(intNumProfiles), intTimeout(intNumProfiles), boolUseSystemDefaults(intNumProfiles), strWindowTitle(intNumProfiles) 'Redim all the arrays here :)
        For intTotalProfiles = 1 To intNumProfiles
            Dim strProfileNameTotal As String = Str(intTotalProfiles).Replace(" ", "") 'basically white space is not allowed in keys, so we need to remove it
            intNumTimeControlsUsed(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "NumTimeControlsUsed")
            strBGColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "bgcolor")
            strButtonColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "buttoncolor")
            boolCaseSensitive(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "casesensitive")
            intFailAttemptsAllowed(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "FailAttemptsAllowed")
            strFileName(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "filename")
            strFileNameBackup(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "filenamebackup")
            strPassBoxColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "passboxcolor")
            strPromptText(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "prompttext")
            strTextCentering(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "textcentering")
            strTextColor(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "textcolor")
            intTimeout(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "timeout")
            boolUseSystemDefaults(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "usesystemdefaults")
            strWindowTitle(intTotalProfiles) = GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "windowtitle")
            ReDim Preserve strTimeControlX(intNumProfiles) 'one slot per profile, as in Form1_Load: its time controls are joined into it, 16 characters each
            strTimeControlX(intTotalProfiles) = ""
            For intTotalProfiles2 = 1 To intNumTimeControlsUsed(intTotalProfiles)
                Dim strProfileNameTotal2 As String = Str(intTotalProfiles2).Replace(" ", "") 'basically white space is not allowed in keys, so we need to remove it
                strTimeControlX(intTotalProfiles) &= GetRegKeyValue("AEGIS\Profiles", strProfileNameTotal & "TimeControl-" & strProfileNameTotal2)
                MsgBox(strTimeControlX(intTotalProfiles), MsgBoxStyle.OkOnly, "time control " & strProfileNameTotal2 & " for " & strProfileNameTotal)
            Next
            MsgBox(strBGColor(intTotalProfiles) & strButtonColor(intTotalProfiles) & _
                   boolCaseSensitive(intTotalProfiles) & intFailAttemptsAllowed(intTotalProfiles) & _
                   strFileName(intTotalProfiles) & strFileNameBackup(intTotalProfiles) & _
                   strPassBoxColor(intTotalProfiles) & strPromptText(intTotalProfiles) & _
                   strTextCentering(intTotalProfiles) & strTextColor(intTotalProfiles) & _
                   intTimeout(intTotalProfiles) & boolUseSystemDefaults(intTotalProfiles) & _
                   strWindowTitle(intTotalProfiles), MsgBoxStyle.OkOnly, strProfileNameTotal)
        Next

    End Sub

End Class
