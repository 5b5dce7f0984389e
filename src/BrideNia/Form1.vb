' Declares the controls and shared state of a Windows Forms window, and releases its component
' container when the form is disposed. Each control is a WithEvents field, so any Handles clause
' on that field follows whatever instance the field holds. After the controls come public fields,
' most of them unsized arrays whose comments tie each to a profile. Any code holding this form
' instance can read or write them directly. Dispose frees the container first and then always
' passes control to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are Friend, so other code in the same assembly can reach them through the form
    ''' instance. Because these are WithEvents fields, assigning Nothing to one silently detaches
    ''' its event handlers.
    ''' </summary>
    Friend WithEvents txtEXEFilePath As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDoneTime As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents txtAttempts As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDoneOther As System.Windows.Forms.Button
    Friend WithEvents chkRight As System.Windows.Forms.CheckBox
    Friend WithEvents chkCenter As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeft As System.Windows.Forms.CheckBox
    Friend WithEvents txtPromptText As System.Windows.Forms.TextBox
    Friend WithEvents txtWindowTitle As System.Windows.Forms.TextBox
    Friend WithEvents PicPassboxColor As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonColor As System.Windows.Forms.PictureBox
    Friend WithEvents picTextColor As System.Windows.Forms.PictureBox
    Friend WithEvents picBGColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only one ColorDialog is declared, so the same dialog instance can serve each of the color
    ''' swatch picture boxes above.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents rbRunNoPass As System.Windows.Forms.RadioButton
    Friend WithEvents txtNumCode As System.Windows.Forms.TextBox
    Friend WithEvents chkCaseSensitive As System.Windows.Forms.CheckBox
    Friend WithEvents rbPassPrompt As System.Windows.Forms.RadioButton
    Friend WithEvents rbNeither As System.Windows.Forms.RadioButton
    Friend WithEvents rbNumCode As System.Windows.Forms.RadioButton
    Friend WithEvents rbBoth As System.Windows.Forms.RadioButton
    Friend WithEvents txtPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword1 As System.Windows.Forms.TextBox
    Friend WithEvents btnBackspace As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents chkUseSystemColor As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents createnewdir As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents txtBrideNiaword2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBrideNiaword1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveBrideNia As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents txtNumCodeRemove As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtPasswordRemove2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPasswordRemove1 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents txtEXEFilePathRemove As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents chkBackup As System.Windows.Forms.CheckBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The progress bar throws ArgumentOutOfRangeException if its Value is set outside the range
    ''' from Minimum to Maximum, so percentages must be clamped before they are assigned.
    ''' </summary>
    Friend WithEvents PercentBar As System.Windows.Forms.ToolStripProgressBar
    ''' <summary>
    ''' ToolTip is a ToolStripStatusLabel rather than a ToolTip component, so text reaches the user
    ''' by setting its Text property.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTimeout As System.Windows.Forms.TextBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Starts as False until some code assigns it.
    ''' </summary>
    Public boolRegistered As Boolean
    ''' <summary>
    ''' Both sizes start at 0 until assigned. Long holds values beyond the roughly 2 GB ceiling of
    ''' Integer.
    ''' </summary>
    Public lngPasswordEXEFileSize As Long
    Public lngSwapperEXEFileSize As Long
    ''' <summary>
    ''' A String field starts as Nothing, so calling a member such as Length on it throws
    ''' NullReferenceException until it is set. VB's = comparison treats Nothing as an empty string.
    ''' </summary>
    Public strGlobalPassword As String 'USED FOR CONFIG BrideNia.exe
    ''' <summary>
    ''' Starts at 0. Where per-profile arrays are sized from it with ReDim arr(intNumProfiles), a
    ''' count of 3 gives indices 0 through 3, which is four slots, because VB upper bounds are
    ''' inclusive.
    ''' </summary>
    Public intNumProfiles As Integer
    ''' <summary>
    ''' Arrays declared with empty parentheses are Nothing until ReDim runs. Indexing one earlier
    ''' throws NullReferenceException. A ReDim without Preserve discards the entries already stored.
    ''' </summary>
    Public intNumTimeControlsUsed() As Integer 'This is an array of how many time controls have been used for each profile
    Public strTimeControlX() As String 'an array for adding new time slots multiple times per profile
    Public strBGColor() As String 'an array for the background color of profiles
    Public strButtonColor() As String
    ''' <summary>
    ''' After a ReDim Preserve grows this array, each new element is False until explicitly set.
    ''' </summary>
    Public boolCaseSensitive() As Boolean 'an array for matching case on passwords rather than just straight text compare
    ''' <summary>
    ''' Newly added elements are 0 until assigned, so a new entry allows zero attempts unless a
    ''' value is written.
    ''' </summary>
    Public intFailAttemptsAllowed() As Integer  'an array for determining the allowable attempts per profile
    Public strFileName() As String        'an array of file name per profile
    Public strFileNameBackup() As String
    Public strPassBoxColor() As String  'an array of the password box color per profile
    Public strPromptText() As String 'an array of the prompt text per profile
    Public strTextCentering() As String   'an array of the centering of text per profile
    Public strTextColor() As String
    ''' <summary>
    ''' Like the other Integer arrays, new slots default to 0 after resizing.
    ''' </summary>
    Public intTimeout() As Integer      'an array of the time delay before next password entry per profile
    ''' <summary>
    ''' The value here decides whether the color string arrays apply to a profile or are bypassed.
    ''' Keep it in step with those arrays whenever a profile is added.
    ''' </summary>
    Public boolUseSystemDefaults() As Boolean 'an array for using the system defaults for text per profile
    Public strWindowTitle() As String    'an array of the window title per profile
    ''' <summary>
    ''' A single String rather than an array, so it holds one value for the whole form, not one per
    ''' profile.
    ''' </summary>
    Public strUseNum As String
    ''' <summary>
    ''' Holds text meant for a list box. It is Nothing, not empty, until first sized.
    ''' </summary>
    Public strTimeInfo() As String 'array for adding strings of time to list box

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base form is disposed even if disposing the container
        ' throws.
        Try
            ' components stays Nothing when the form has no container-owned components, so the
            ' check prevents a NullReferenceException. The disposing flag limits managed cleanup
            ' to explicit Dispose calls, not finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in every case, so the window handle and the controls the base form owns are
            ' released after the container.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
