''' <summary>
''' Registration dialog that checks a name and a four-part serial with CheckSerialNumber1, then
''' stores the key, name and company encrypted under "AEGIS" through the registry helpers.
''' Registering unlocks Form1's TabPage4 and sets Form1.boolRegistered. Form2_Load reads those
''' values back and shows the registered state when they still pass the same check. Writes happen in
''' Button2_Click and reads happen in Form2_Load, so both depend on EncryptData and DecryptData
''' being inverses.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Opened in the default handler by LinkLabel1_LinkClicked.
    ''' </summary>
    Public strWebSite As String = "http://www.vendor-site.example"
    Public strWebBuy As String = "http://www.vendor-site.example/pass/purchase.html"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim intA As Integer
        Dim intB As Integer

        Dim strFirstLetter, strLastLetter As String

        Dim strSample As String = TextBox1.Text
        strFirstLetter = strSample.Substring(0, 1)
        strLastLetter = strSample.Substring(strSample.Length - 1, 1)
        intB = Asc(strSample.Substring(strSample.Length - 1, 1))
        intA = Asc(strSample.Substring(0, 1))
        strFirstLetter = strFirstLetter.ToUpper
        strLastLetter = strLastLetter.ToUpper

        MsgBox(strFirstLetter & strLastLetter)
        If intB < 10 Then
            intB = intB + 10
        ElseIf intB >= 10 And intB < 100 Then
            intB = Int(Str(intB) & Str(intB))
        ElseIf intB >= 100 And intB < 1000 Then
            intB = intB + (strSample.Length Mod 10) * 1000
            If intB < 1000 Then
                intB = intB + 1000
            End If
        End If


        intB = intB + 333
        Dim strMoney As String = CInt(CInt(intB) + 333) & strLastLetter
        MsgBox(strMoney)
        Exit Sub
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Any exception moves execution to the next statement, so a failing registry helper does
        ' not stop the later user interface updates or the Form1 unlock.
        On Error Resume Next
        Dim strKey As String
        Dim strName As String
        Dim strCompany As String

        ' The key is the four boxes joined in order. Form2_Load later accepts only a decrypted key
        ' of exactly 16 characters, so four 4-character groups, for example, would pass that
        ' length test.
        strKey = TextBox3.Text & TextBox4.Text & TextBox5.Text & TextBox6.Text
        strCompany = TextBox2.Text
        strName = TextBox1.Text
        ' The check uses TextBox1.Text, the same name that is later stored as RegName. Form2_Load
        ' repeats this check with the stored pair.
        If CheckSerialNumber1(TextBox1.Text, strKey) = True Then
            MsgBox("Serial number accepted!" & vbCrLf & vbCr & "Thank you for your purchase." & vbCrLf & vbCr & "You may also be interested in some of our other security applications," & vbCr & "available at our website (www.vendor-site.example).", MsgBoxStyle.OkOnly, "Registration Successful")
            ' Existing values are deleted before the new ones are written, so a second
            ' registration replaces the earlier name, company and key.
            CreateRegDir("AEGIS")
            If CheckRegKeyExists("AEGIS", "Reg") = True Then
                DeleteKeyValue("AEGIS", "Reg")
            End If
            If CheckRegKeyExists("AEGIS", "RegName") = True Then
                DeleteKeyValue("AEGIS", "RegName")
            End If
            If CheckRegKeyExists("AEGIS", "RegCompany") = True Then
                DeleteKeyValue("AEGIS", "RegCompany")
            End If

            ' Encryption happens only after validation. The plain key is checked, and only the
            ' encrypted form is written. Form2_Load reverses this with DecryptData.
            strKey = EncryptData(strKey)
            strName = EncryptData(strName)
            strCompany = EncryptData(strCompany)
            CreateNewRegKey("AEGIS", "Reg", strKey)
            CreateNewRegKey("AEGIS", "RegCompany", strCompany)
            CreateNewRegKey("AEGIS", "RegName", strName)

            ' These changes match the ones Form2_Load makes for an already-registered install.
            Button2.Visible = False
            TextBox2.Enabled = False
            TextBox1.Enabled = False
            Label6.Text = "Registered!"

            TextBox3.Visible = False
            TextBox4.Visible = False
            TextBox5.Visible = False
            TextBox6.Visible = False

            ' Only this path touches Form1. A registration restored in Form2_Load does not set
            ' boolRegistered or enable TabPage4.
            Form1.TabPage4.Enabled = True
            Form1.boolRegistered = True
        Else
            ' The button shows "Verifying..." through the delay and the error message, and is
            ' reset only after the message is closed.
            Button2.Text = "Verifying..."
            Delay(5)
            MsgBox("Serial number is incorrect." & vbCrLf & vbCr & "Please try again, check your spelling and accuracy, and if you are still experiencing issues contact customer support by e-mail at support@vendor-site.example.", MsgBoxStyle.Critical, "Invalid Registration")
            Button2.Text = "Register"
        End If

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays in entry mode unless all of these hold: Reg exists and is non-empty, it
        ' decrypts to exactly 16 characters, the name is non-empty, and the pair passes
        ' CheckSerialNumber1.
        If CheckRegKeyExists("AEGIS", "Reg") Then
            Dim strKey As String = GetRegKeyValue("AEGIS", "Reg")
            Dim strName As String = GetRegKeyValue("AEGIS", "RegName")
            Dim strCompany As String = GetRegKeyValue("AEGIS", "RegCompany")
            If strKey.Length > 0 Then
                strKey = DecryptData(strKey)
                strName = DecryptData(strName)
                strCompany = DecryptData(strCompany)
                If strKey.Length = 16 And strName.Length > 0 Then
                    If CheckSerialNumber1(strName, strKey) = True Then

                        Button2.Visible = False
                        TextBox1.Text = strName
                        TextBox2.Text = strCompany
                        TextBox2.Enabled = False
                        TextBox1.Enabled = False
                        Label6.Text = "Registered!"

                        TextBox3.Visible = False
                        TextBox4.Visible = False
                        TextBox5.Visible = False
                        TextBox6.Visible = False
                    End If
                End If

            End If
        End If

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marks the clicked link as visited before opening strWebSite.
        LinkLabel1.Links(LinkLabel1.Links.IndexOf(e.Link)).Visited = True
        System.Diagnostics.Process.Start(strWebSite)
    End Sub
End Class
