Imports Microsoft.Win32

''' <summary>AldaRel's tray menu, run through Form1's own handlers.</summary>
<TestFixture>
Public Class TrayTests

    Private ans As Answerer
    Private strDir As String

    <SetUp>
    Public Sub SetUp()
        Registry.CurrentUser.CreateSubKey("Software").DeleteSubKeyTree("ZALDAZO", False)
        strDir = IO.Path.Combine(IO.Path.GetTempPath(), "aldareltest" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strDir)
        ans = New Answerer(MsgBoxResult.No)
    End Sub

    <TearDown>
    Public Sub TearDown()
        ans.Dispose()
        My.Forms.Form1 = Nothing
        IO.Directory.Delete(strDir, True)
    End Sub

    ''' <summary>A small program (a shell script) that leaves a file behind when it runs.</summary>
    Private Function NewProgram(ByVal strName As String) As String
        Dim strPath As String = IO.Path.Combine(strDir, strName)
        IO.File.WriteAllText(strPath, "#!/bin/sh" & vbLf & "touch """ & strPath & ".ran""" & vbLf)
        Process.Start("chmod", "+x """ & strPath & """").WaitForExit()
        Return strPath
    End Function

    Private Function Ran(ByVal strPath As String) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until IO.File.Exists(strPath & ".ran") Or watch.Elapsed.TotalSeconds > 5
            Application.DoEvents()
        Loop
        Return IO.File.Exists(strPath & ".ran")
    End Function

    <Test>
    Public Sub SetPathStartsItsProgram()
        Dim strPath As String = NewProgram("suite")
        EditRegKey("ZALDAZO", "path1", strPath)
        Dim frm As Form1 = My.Forms.Form1
        frm.Show()
        Raise(frm, "ToolStripMenuItem2_Click")
        Assert.IsTrue(Ran(strPath))
        Assert.AreEqual(0, ans.Messages.Count)
    End Sub

    <Test>
    Public Sub AnUnsetValueAndAMissingFileAskInsteadOfStarting()
        Dim strPath As String = NewProgram("shredder")
        EditRegKey("ZALDAZO", "path4", strPath & ".missing")
        Dim frm As Form1 = My.Forms.Form1
        frm.Show()
        Raise(frm, "ToolStripMenuItem4_Click")
        StringAssert.Contains("not yet installed", ans.LastMessage)
        Raise(frm, "ToolStripMenuItem6_Click")
        Assert.AreEqual(2, ans.Messages.Count)
        StringAssert.Contains("not yet installed", ans.LastMessage)
        Assert.IsFalse(Ran(strPath))
    End Sub

    <Test>
    Public Sub CancelClosesTheMenu()
        Dim frm As Form1 = My.Forms.Form1
        frm.Show()
        frm.ContextMenuStrip1.Show(10, 10)
        Assert.IsTrue(frm.ContextMenuStrip1.Visible)
        Raise(frm, "CancelToolStripMenuItem_Click")
        Assert.IsFalse(frm.ContextMenuStrip1.Visible)
    End Sub
End Class
