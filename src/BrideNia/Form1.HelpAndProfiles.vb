' Shows hover hints for the form's controls and deletes a saved program profile. Each hover
' handler here writes a hint for one control into the shared ToolTip control, and its paired leave
' handler puts back the default hint, so the hint area describes whatever the pointer rests on.
' Profiles are held in parallel arrays, one per setting, indexed by profile number from 1 to
' intNumProfiles; the number matches the item's index in cmbProfileList, where index 0 is the
' placeholder entry. Deleting a profile compacts those arrays, rebuilds the list, resets the
' editing controls to defaults and rewrites every remaining profile to the registry, so arrays,
' count, list and stored values stay in step.
Option Explicit On
Imports BrideNia.CommonCode
Imports System
Imports Microsoft.Win32
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hover and leave handlers work in pairs on the same ToolTip control: hover replaces its text
    ''' with a hint for this control, and leave restores the shared default sentence. If a new
    ''' control is added, both handlers are needed, or the last hint stays on screen after the
    ''' pointer moves away.
    ''' </summary>
    Private Sub btnBackspace_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackspace.MouseHover
        ToolTip.Text = "Delete the last character of your number code"
    End Sub

    ''' <summary>
    ''' Every leave handler writes the same default sentence, so changing that wording means editing
    ''' each of these handlers.
    ''' </summary>
    Private Sub btnBackspace_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackspace.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub
    ''' <summary>
    ''' Only the leave event is wired for the backup checkbox, so hovering it keeps whatever hint
    ''' was shown last.
    ''' </summary>
    Private Sub chkBackup_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBackup.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub
    ''' <summary>
    ''' The digit buttons each get their own hint naming the digit they append to the number code
    ''' built on this form.
    ''' </summary>
    Private Sub btn0_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn0.MouseHover
        ToolTip.Text = "Add a 0 to your current number code"
    End Sub

    Private Sub btn0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn0.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn9.MouseHover
        ToolTip.Text = "Add a 9 to your current number code"
    End Sub

    Private Sub btn9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn9.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn8.MouseHover
        ToolTip.Text = "Add a 8 to your current number code"
    End Sub

    Private Sub btn8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn8.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn7.MouseHover
        ToolTip.Text = "Add a 7 to your current number code"
    End Sub

    Private Sub btn7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn7.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn6.MouseHover
        ToolTip.Text = "Add a 6 to your current number code"
    End Sub

    Private Sub btn6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn6.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub btn5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn5.MouseHover
        ToolTip.Text = "Add a 5 to your current number code"
    End Sub

    Private Sub btn5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn5.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' This hint belongs to the second password box, which holds the repeated entry of the first
    ''' one.
    ''' </summary>
    Private Sub txtPassword2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword2.MouseHover
        ToolTip.Text = "Confirm: repeat the password you typed above, exactly as before"
    End Sub

    Private Sub txtPassword2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword2.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The hour, minute and AM/PM combo boxes together define the start and end of one time
    ''' control; the rb* options below choose what happens between those two times.
    ''' </summary>
    Private Sub cmbStartHour_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartHour.MouseHover
        ToolTip.Text = "The hour that this time control will start at"
    End Sub

    Private Sub cmbStartHour_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartHour.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub cmbEndHour_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndHour.MouseHover
        ToolTip.Text = "The hour that this time control will stop checking at"
    End Sub

    Private Sub cmbEndHour_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndHour.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The start and end minute boxes carry separate hints, one for the start and one for the end
    ''' of the time range.
    ''' </summary>
    Private Sub cmbStartMinute_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartMinute.MouseHover
        ToolTip.Text = "The minute time of the chosen hour to start this time operation"
    End Sub

    Private Sub cmbStartMinute_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartMinute.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub cmbStartMinute_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartMinute.SelectedIndexChanged

    End Sub

    Private Sub cmbEndMinute_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndMinute.MouseHover
        ToolTip.Text = "The minute hand of the chosen hour to end this time operation"
    End Sub

    Private Sub cmbEndMinute_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndMinute.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub cmbEndMinute_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndMinute.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The AM/PM hints spell out the two twelve o'clock cases, which are the ones most easily
    ''' confused in a 12-hour clock.
    ''' </summary>
    Private Sub cmbStartAMPM_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartAMPM.MouseHover
        ToolTip.Text = "Morning or Evening?  12 AM is midnight."
    End Sub

    Private Sub cmbStartAMPM_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStartAMPM.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Same pattern for the end time's AM/PM box, this time describing the noon case.
    ''' </summary>
    Private Sub cmbEndAMPM_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndAMPM.MouseHover
        ToolTip.Text = "Morning or Evening?  12 PM is lunchtime/noon."
    End Sub

    Private Sub cmbEndAMPM_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndAMPM.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub cmbEndAMPM_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEndAMPM.SelectedIndexChanged

    End Sub

    Private Sub rbRunPass_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRunPass.CheckedChanged

    End Sub

    ''' <summary>
    ''' The three radio buttons choose one behaviour for a time range: prompt for the password,
    ''' refuse to start, or start with no prompt.
    ''' </summary>
    Private Sub rbRunPass_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRunPass.MouseHover
        ToolTip.Text = "Whenever the program runs between these two times, a password will prompt"
    End Sub

    Private Sub rbRunPass_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRunPass.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub rbNoRun_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNoRun.CheckedChanged

    End Sub

    ''' <summary>
    ''' Hint for the option that blocks the protected program from starting inside the chosen time
    ''' range.
    ''' </summary>
    Private Sub rbNoRun_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNoRun.MouseHover
        ToolTip.Text = "Whenever the program is run between these two hours, it does not start"
    End Sub

    Private Sub rbNoRun_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNoRun.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub rbRunNoPass_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRunNoPass.CheckedChanged

    End Sub

    ''' <summary>
    ''' Hint for the option that lets the program run with no prompt inside the chosen time range.
    ''' </summary>
    Private Sub rbRunNoPass_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRunNoPass.MouseHover
        ToolTip.Text = "Whenever the program is run between these two hours, it will run smoothly with no prompts"
    End Sub

    Private Sub rbRunNoPass_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRunNoPass.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The time controls added with btnAdd are listed in lstTimes; btnDeleteProfile clears that
    ''' list when it resets the form.
    ''' </summary>
    Private Sub btnRemove_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.MouseHover
        ToolTip.Text = "Remove the selected time operation from the above listing"
    End Sub

    Private Sub btnRemove_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint text describes the order the time tab expects: set the times, choose an option, then
    ''' add.
    ''' </summary>
    Private Sub btnAdd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.MouseHover
        ToolTip.Text = "Choose your times, decide what happens between those two times, then 'Add'"
    End Sub

    Private Sub btnAdd_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The Done button on the time tab is described as the last step after all time controls are
    ''' added.
    ''' </summary>
    Private Sub btnDoneTime_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDoneTime.MouseHover
        ToolTip.Text = "When you have added all your time operations, click here"
    End Sub

    Private Sub btnDoneTime_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDoneTime.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The four colour boxes (background, text, buttons, password box) are reset by
    ''' btnDeleteProfile to the "Control" system colour, except the text colour, which goes back to
    ''' black.
    ''' </summary>
    Private Sub picBGColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBGColor.MouseHover
        ToolTip.Text = "The background color of the password prompt, if you are not using the default"
    End Sub

    Private Sub picBGColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBGColor.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub picTextColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTextColor.MouseHover
        ToolTip.Text = "The color of the text on the password prompt, if you are not using the default"
    End Sub

    Private Sub picTextColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTextColor.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Same pattern for the button colour box of the password prompt.
    ''' </summary>
    Private Sub picButtonColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picButtonColor.MouseHover
        ToolTip.Text = "The color of the buttons on the password prompt, if you are not using the default"
    End Sub

    Private Sub picButtonColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picButtonColor.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint for the password box colour, which only matters when system colours are not used.
    ''' </summary>
    Private Sub PicPassboxColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPassboxColor.MouseHover
        ToolTip.Text = "The color of the password box, if you are not using system defaults"
    End Sub

    Private Sub PicPassboxColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPassboxColor.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The timeout field's hint describes the delay after a wrong password; deleting a profile
    ''' resets this field to 3.
    ''' </summary>
    Private Sub txtTimeout_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTimeout.MouseHover
        ToolTip.Text = "If the wrong password is entered, a delay occurs to stop cracking software"
    End Sub

    Private Sub txtTimeout_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTimeout.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The attempts field sets how many failures the prompt allows; deleting a profile also resets
    ''' it to 3.
    ''' </summary>
    Private Sub txtAttempts_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAttempts.MouseHover
        ToolTip.Text = "Maximum failed attempts allowed at the password prompt before the program shuts down"
    End Sub

    Private Sub txtAttempts_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAttempts.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' When this checkbox is on, the custom colours above are not used; deleting a profile turns it
    ''' back on.
    ''' </summary>
    Private Sub chkUseSystemColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseSystemColor.MouseHover
        ToolTip.Text = "Using the default system color will show the password prompt in the same color/s as windows"
    End Sub

    Private Sub chkUseSystemColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseSystemColor.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The window title and prompt text fields are refilled with their default wording when a
    ''' profile is deleted.
    ''' </summary>
    Private Sub txtWindowTitle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWindowTitle.MouseHover
        ToolTip.Text = "Type in the title of the password prompt's window here"
    End Sub

    Private Sub txtWindowTitle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWindowTitle.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub txtWindowTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWindowTitle.TextChanged

    End Sub

    ''' <summary>
    ''' The prompt text may span several lines, so its stored value can hold line breaks.
    ''' </summary>
    Private Sub txtPromptText_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPromptText.MouseHover
        ToolTip.Text = "The text on the password prompt -- this can be a few lines long"
    End Sub

    Private Sub txtPromptText_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPromptText.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub txtPromptText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPromptText.TextChanged

    End Sub

    ''' <summary>
    ''' The three alignment checkboxes act as one setting; the delete handler resets them so that
    ''' only centre is ticked.
    ''' </summary>
    Private Sub chkLeft_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLeft.MouseHover
        ToolTip.Text = "Left align the text on the password prompt"
    End Sub

    Private Sub chkLeft_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLeft.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub chkCenter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCenter.MouseHover
        ToolTip.Text = "Center the text on the password prompt screen"
    End Sub

    Private Sub chkCenter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCenter.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Right alignment hint; its state is stored per profile along with left and centre as the
    ''' textcentering value.
    ''' </summary>
    Private Sub chkRight_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRight.MouseHover
        ToolTip.Text = "Right align the text on the password prompt"
    End Sub

    Private Sub chkRight_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRight.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub chkCaseSensitive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCaseSensitive.CheckedChanged

    End Sub

    ''' <summary>
    ''' Case sensitivity is stored per profile as "1" or "0" in the registry by the delete handler's
    ''' save loop.
    ''' </summary>
    Private Sub chkCaseSensitive_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCaseSensitive.MouseHover
        ToolTip.Text = "Case sensitive passwords must be entered exactly (ie: love&peace will not work for LoVe&PeAcE)"
    End Sub

    Private Sub chkCaseSensitive_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCaseSensitive.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint for the button that ends editing of the extra options and sends the user back to the
    ''' new-password tab.
    ''' </summary>
    Private Sub btnDoneOther_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDoneOther.MouseHover
        ToolTip.Text = "When you have edited these options, click here to return to the add 'New Password' tab"
    End Sub

    Private Sub btnDoneOther_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDoneOther.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' These controls belong to the removal tab: the file path, the password twice, and an optional
    ''' number code.
    ''' </summary>
    Private Sub txtEXEFilePathRemove_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXEFilePathRemove.MouseHover
        ToolTip.Text = "This is the full path of the protected program that you wish to unprotect"
    End Sub

    Private Sub txtEXEFilePathRemove_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXEFilePathRemove.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub txtEXEFilePathRemove_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXEFilePathRemove.TextChanged

    End Sub

    ''' <summary>
    ''' The browse button on the removal tab picks the already protected file whose path goes into
    ''' txtEXEFilePathRemove.
    ''' </summary>
    Private Sub Button23_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.MouseHover
        ToolTip.Text = "Select the full file path of a program you have already protected, and wish to unprotect"
    End Sub

    Private Sub Button23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint asks for the password that was set on the protected file chosen above.
    ''' </summary>
    Private Sub txtPasswordRemove1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPasswordRemove1.MouseHover
        ToolTip.Text = "Enter the password that you put onto the protected program file selected above"
    End Sub

    Private Sub txtPasswordRemove1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPasswordRemove1.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub txtPasswordRemove1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPasswordRemove1.TextChanged

    End Sub

    ''' <summary>
    ''' The confirmation hint allows an empty entry when the protected file has no password.
    ''' </summary>
    Private Sub txtPasswordRemove2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPasswordRemove2.MouseHover
        ToolTip.Text = "Confirm the password.  If there is no password, leave this blank"
    End Sub

    Private Sub txtPasswordRemove2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPasswordRemove2.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The number code field is only needed when the protected file was given a code.
    ''' </summary>
    Private Sub txtNumCodeRemove_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumCodeRemove.MouseHover
        ToolTip.Text = "If the protected program above was given a number code, enter it here"
    End Sub

    Private Sub txtNumCodeRemove_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumCodeRemove.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Editing the number code also writes the default hint, so the hint area goes back to the
    ''' default sentence while the user types.
    ''' </summary>
    Private Sub txtNumCodeRemove_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumCodeRemove.TextChanged
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint for the button that strips protection from the chosen file and leaves it at its
    ''' original location.
    ''' </summary>
    Private Sub Button22_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.MouseHover
        ToolTip.Text = "Remove the security codes, returning the file brand new in its original location"
    End Sub

    Private Sub Button22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' These handlers cover the tab that puts a password on this program itself rather than on
    ''' another application.
    ''' </summary>
    Private Sub btnRemoveBrideNia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveBrideNia.MouseHover
        ToolTip.Text = "If you have added a password to AEGIS that you wish to remove, enter it and click 'Remove'"
    End Sub

    Private Sub btnRemoveBrideNia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveBrideNia.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint stresses that this password applies only to this program and leaves other protected
    ''' files as they are.
    ''' </summary>
    Private Sub Button20_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.MouseHover
        ToolTip.Text = "Place the password onto AEGIS itself (this does not affect any other application)"
    End Sub

    Private Sub Button20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The first of two boxes for this program's own password; the second box is for confirmation.
    ''' </summary>
    Private Sub txtBrideNiaword1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrideNiaword1.MouseHover
        ToolTip.Text = "Enter a password here if you would like to limit access to AEGIS itself"
    End Sub

    Private Sub txtBrideNiaword1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrideNiaword1.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub txtBrideNiaword1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrideNiaword1.TextChanged

    End Sub

    ''' <summary>
    ''' Hint for the confirmation box paired with txtBrideNiaword1.
    ''' </summary>
    Private Sub txtBrideNiaword2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrideNiaword2.MouseHover
        ToolTip.Text = "Confirm the above password"
    End Sub

    Private Sub txtBrideNiaword2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBrideNiaword2.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The hint for the start button of the protection process.
    ''' </summary>
    Private Sub btnBeginNew_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBeginNew.MouseHover
        ToolTip.Text = "Click here to begin the process and start choosing program files to password protect"
    End Sub

    Private Sub btnBeginNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBeginNew.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Removes the profile whose number is the selected index of cmbProfileList. Worked example
    ''' with 3 profiles and profile 2 selected: slots 0 and 1 are copied as they are, slot 3 moves
    ''' to slot 2, the arrays are resized to upper bound 2, the count drops to 2 and the list shows
    ''' profile 1 and the former profile 3 as "2.". Only the registry rewrite at the end makes the
    ''' change persist.
    ''' </summary>
    Private Sub btnDeleteProfile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteProfile.Click
' Any runtime error below jumps to ErrHandler, which lets the user stop the delete or carry on
' with the next statement.
On Error GoTo ErrHandler
    Dim intErrorCatch As Integer

    ' Index 0 is the "Select a Program Profile" placeholder, so it never names a real profile.
    If cmbProfileList.SelectedIndex = 0 Then
        'There is no profile selected or there are no profiles. Skip it.
        MsgBox("There are no profiles to delete, or you have not selected a valid profile from the list." & vbCr & vbCr & _
        "Password protecting a program will save its profile to this list, for ease of access.", _
        MsgBoxStyle.Exclamation, "Error")
        Exit Sub
    Else
        Dim intSelectedProfile As Integer
        'save selected index
        If cmbProfileList.SelectedIndex > 0 Then
            ' The selected list index equals the profile's array index, because list item n is
            ' built from strFileName(n).
            intSelectedProfile = cmbProfileList.SelectedIndex
        Else
            ' Reached when SelectedIndex is -1, meaning nothing is selected in the list at all.
            MsgBox("You must select a valid profile if you want to remove it.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        Dim K, I, m, n, p As Integer
        ' The temporary arrays have upper bound intNumProfiles - 1, which is one fewer than the
        ' upper bound the shift loop reads from the live arrays, so they have exactly enough room
        ' for the slots that are kept.
        Dim tempBGColor(intNumProfiles - 1) As String
        Dim tempNumTimeControlsUsed(intNumProfiles - 1) As Integer
        Dim tempButtonColor(intNumProfiles - 1) As String
        Dim tempCaseSensitive(intNumProfiles - 1) As Boolean
        Dim tempFailAttemptsAllowed(intNumProfiles - 1) As Integer
        Dim tempFileName(intNumProfiles - 1) As String
        Dim tempFileNameBackup(intNumProfiles - 1) As String
        Dim tempPassBoxColor(intNumProfiles - 1) As String
        Dim tempPromptText(intNumProfiles - 1) As String
        Dim tempTextCentering(intNumProfiles - 1) As String
        Dim tempTextColor(intNumProfiles - 1) As String
        Dim tempTimeout(intNumProfiles - 1) As Integer
        Dim tempUseSystemDefaults(intNumProfiles - 1) As Boolean
        Dim tempTimeControlX() As String
        Dim tempWindowTitle(intNumProfiles - 1) As String
        ' strTimeControlX holds one string per profile for its time controls, copied just like the
        ' other settings.
        ReDim tempTimeControlX(intNumProfiles - 1)
        'save all the data

        For K = 0 To intSelectedProfile - 1
            ' Slots 0 up to the one before the selected profile keep their positions, including
            ' the unused slot 0.
            tempBGColor(K) = strBGColor(K)
            tempNumTimeControlsUsed(K) = intNumTimeControlsUsed(K)
            tempTimeControlX(K) = strTimeControlX(K)
            tempButtonColor(K) = strButtonColor(K)
            tempCaseSensitive(K) = boolCaseSensitive(K)
            tempFailAttemptsAllowed(K) = intFailAttemptsAllowed(K)
            tempFileName(K) = strFileName(K)
            tempFileNameBackup(K) = strFileNameBackup(K)
            tempPassBoxColor(K) = strPassBoxColor(K)
            tempPromptText(K) = strPromptText(K)
            tempTextCentering(K) = strTextCentering(K)
            tempTextColor(K) = strTextColor(K)
            tempTimeout(K) = intTimeout(K)
            tempUseSystemDefaults(K) = boolUseSystemDefaults(K)
            tempWindowTitle(K) = strWindowTitle(K)
        Next K

        'reshift all other values by -1 index
        If intNumProfiles > intSelectedProfile Then
            ' Each profile after the selected one moves down one slot, which overwrites the gap.
            ' When the last profile is selected, this loop is skipped because nothing follows it.
            For I = intSelectedProfile + 1 To intNumProfiles
                tempBGColor(I - 1) = strBGColor(I)
                tempNumTimeControlsUsed(I - 1) = intNumTimeControlsUsed(I)
                tempTimeControlX(I - 1) = strTimeControlX(I)
                tempButtonColor(I - 1) = strButtonColor(I)
                tempCaseSensitive(I - 1) = boolCaseSensitive(I)
                tempFailAttemptsAllowed(I - 1) = intFailAttemptsAllowed(I)
                tempFileName(I - 1) = strFileName(I)
                tempFileNameBackup(I - 1) = strFileNameBackup(I)
                tempPassBoxColor(I - 1) = strPassBoxColor(I)
                tempPromptText(I - 1) = strPromptText(I)
                tempTextCentering(I - 1) = strTextCentering(I)
                tempTextColor(I - 1) = strTextColor(I)
                tempTimeout(I - 1) = intTimeout(I)
                tempUseSystemDefaults(I - 1) = boolUseSystemDefaults(I)
                tempWindowTitle(I - 1) = strWindowTitle(I)
            Next I
        End If

        ' ReDim without Preserve clears each array, so the data has to be copied into the
        ' temporaries first or it would be lost here.
        ReDim strBGColor(intNumProfiles - 1)
        ReDim intNumTimeControlsUsed(intNumProfiles - 1)
        ReDim strTimeControlX(intNumProfiles - 1)
        ReDim strButtonColor(intNumProfiles - 1)
        ReDim boolCaseSensitive(intNumProfiles - 1)
        ReDim intFailAttemptsAllowed(intNumProfiles - 1)
        ReDim strFileName(intNumProfiles - 1)
        ReDim strFileNameBackup(intNumProfiles - 1)
        ReDim strPassBoxColor(intNumProfiles - 1)
        ReDim strPromptText(intNumProfiles - 1)
        ReDim strTextCentering(intNumProfiles - 1)
        ReDim strTextColor(intNumProfiles - 1)
        ReDim intTimeout(intNumProfiles - 1)
        ReDim boolUseSystemDefaults(intNumProfiles - 1)
        ReDim strWindowTitle(intNumProfiles - 1)

        're-add all of the time control data

        For m = 0 To intNumProfiles - 1
            ' Copies back every slot from 0 to the old count minus 1; after the count is
            ' decremented, these are slot 0 and profiles 1 to the new count.
            strBGColor(m) = tempBGColor(m)
            intNumTimeControlsUsed(m) = tempNumTimeControlsUsed(m)
            strTimeControlX(m) = tempTimeControlX(m)
            strButtonColor(m) = tempButtonColor(m)
            boolCaseSensitive(m) = tempCaseSensitive(m)
            intFailAttemptsAllowed(m) = tempFailAttemptsAllowed(m)
            strFileName(m) = tempFileName(m)
            strFileNameBackup(m) = tempFileNameBackup(m)
            strPassBoxColor(m) = tempPassBoxColor(m)
            strPromptText(m) = tempPromptText(m)
            strTextCentering(m) = tempTextCentering(m)
            strTextColor(m) = tempTextColor(m)
            intTimeout(m) = tempTimeout(m)
            boolUseSystemDefaults(m) = tempUseSystemDefaults(m)
            strWindowTitle(m) = tempWindowTitle(m)
        Next m

        'finally remove the profiles
        intNumProfiles = intNumProfiles - 1
        'Code in code for the program to reload the profiles properly on delete
        If intNumProfiles > 0 Then
            ' The list is rebuilt from scratch so that list index n again matches array index n
            ' after the shift.
            cmbProfileList.Items.Clear()
            cmbProfileList.Items.Add("Select a Program Profile")
            For n = 1 To intNumProfiles
                ' Str puts a leading space before a positive number, so each entry reads like " 1.
                ' " followed by the file path.
                cmbProfileList.Items.Add(Str(n) + ". " + strFileName(n))
            Next
            cmbProfileList.SelectedIndex = 0
        Else
            ' With no profiles left, only the placeholder remains, and it is selected.
            cmbProfileList.Items.Clear()
            cmbProfileList.Items.Add("Select a Program Profile")
            cmbProfileList.SelectedIndex = 0
        End If
        'Found out about this "Old code" issue the hard way. Add the below!
        txtEXEFilePath.Text = ""
        ' Clearing the path boxes and resetting every editing control keeps the values of the
        ' deleted profile from being saved again by mistake.
        txtEXEFilePathRemove.Text = ""

        ' Attempts and timeout go back to 3, the default used for a new profile.
        txtAttempts.Text = "3"
        txtTimeout.Text = "3"

        ' Colour names go through Color.FromName; "Control" is the system control colour and
        ' "Black" is the known colour.
        picBGColor.BackColor = System.Drawing.Color.FromName("Control")
        picButtonColor.BackColor = System.Drawing.Color.FromName("Control")
        picTextColor.BackColor = System.Drawing.Color.FromName("Black")
        PicPassboxColor.BackColor = System.Drawing.Color.FromName("Control")
        chkUseSystemColor.Checked = True

        ' Default title and prompt, with centred text, no case sensitivity and no time controls.
        txtWindowTitle.Text = "AEGIS Security Prompt"
        txtPromptText.Text = "Enter Password or Digital Pass Code to continue."
        chkLeft.Checked = False
        chkCenter.Checked = True
        chkRight.Checked = False
        chkCaseSensitive.Checked = False

        lstTimes.Items.Clear()

        'Finally, wipe the registry and save the data again!
        DeleteSubKey("AEGIS", "Profiles")
        ' The Profiles subkey is deleted, recreated and refilled, so no values are left behind
        ' under the number of the removed last slot.
        CreateRegDir("AEGIS\Profiles")
        ' The count is kept under the value name "#", with the leading space from Str removed.
        CreateNewRegKey("AEGIS\Profiles", "#", Str(intNumProfiles).Replace(" ", ""))
        'save all loaded profiles back place
        For p = 1 To intNumProfiles
            Dim profilenumber As String
            ' Values are named by profile number followed by the field, for example "2filename" or
            ' "2timeout", so the number must have no space.
            profilenumber = Str(p)
            profilenumber = profilenumber.Replace(" ", "")

            ' Numeric settings are written as text without spaces; colour and centring strings
            ' have spaces stripped the same way.
            CreateNewRegKey("AEGIS\Profiles", profilenumber + "NumTimeControlsUsed", Str(intNumTimeControlsUsed(p)).Replace(" ", ""))

            ' The time control string and the file paths are written as they are, because spaces
            ' can be part of their content.
            CreateNewRegKey("AEGIS\Profiles", profilenumber + "TimeControl", strTimeControlX(p))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "bgcolor", strBGColor(p).Replace(" ", ""))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "buttoncolor", strButtonColor(p).Replace(" ", ""))

            ' Booleans are written as "1" for True and "0" for False.
            If boolCaseSensitive(p) = True Then
                CreateNewRegKey("AEGIS\Profiles", profilenumber + "casesensitive", "1")
            Else : CreateNewRegKey("AEGIS\Profiles", profilenumber + "casesensitive", "0")
            End If

            ' The program path and its backup path are stored separately for each profile.
            CreateNewRegKey("AEGIS\Profiles", profilenumber + "filename", strFileName(p))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "filenamebackup", strFileNameBackup(p))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "passboxcolor", strPassBoxColor(p).Replace(" ", ""))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "prompttext", strPromptText(p))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "textcentering", strTextCentering(p).Replace(" ", ""))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "textcolor", strTextColor(p).Replace(" ", ""))

            ' The timeout and failed-attempts counts use the same space-stripped number format as
            ' the count under "#".
            CreateNewRegKey("AEGIS\Profiles", profilenumber + "timeout", Str(intTimeout(p)).Replace(" ", ""))

            CreateNewRegKey("AEGIS\Profiles", profilenumber + "FailAttemptsAllowed", Str(intFailAttemptsAllowed(p)).Replace(" ", ""))

            ' The system colour choice is written as "1" or "0", like the case sensitivity flag.
            If boolUseSystemDefaults(p) = True Then
                CreateNewRegKey("AEGIS\Profiles", profilenumber + "usesystemdefaults", "1")
            Else : CreateNewRegKey("AEGIS\Profiles", profilenumber + "usesystemdefaults", "0")
            End If
            ' The window title is the last value written for each profile; all fifteen array
            ' settings are written in each pass.
            CreateNewRegKey("AEGIS\Profiles", profilenumber + "windowtitle", strWindowTitle(p))
        Next p

    End If
    ' Keeps the normal path from falling through into the error handler.
    Exit Sub

ErrHandler:
        ' Shows the error number, description and source and asks whether to abort; Yes leaves the
        ' handler, No resumes at the statement after the one that failed, which can leave arrays,
        ' list and registry partly updated.
        intErrorCatch = MsgBox("Error " & Err.Number & " (Line " & Err.Erl & ")" & vbNewLine _
            & vbCr & "Description: " & Err.Description & vbNewLine & vbCr & "Source: " _
            & Err.Source & vbNewLine & vbCr & "Please report this error and the circumstances " & _
            "involving it via our website at:" & vbCr & vbCr & _
            "http://www.vendor-software.example/bugreport.html" & vbCr & vbCr & _
            "and/or contact us by E-Mail at support@vendor-software.example" & vbCr & vbCr & _
            "Would you like to be safe and abort the operation?", MsgBoxStyle.YesNo, _
            "Error Found. Abort operation?")
        If intErrorCatch = vbYes Then
            Exit Sub
        Else : Resume Next
        End If


    End Sub

    ''' <summary>
    ''' Hint for the delete button, which acts on the profile chosen in cmbProfileList.
    ''' </summary>
    Private Sub btnDeleteProfile_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteProfile.MouseHover
        ToolTip.Text = "This will delete the stored profile for the selected program's path"
    End Sub

    Private Sub btnDeleteProfile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteProfile.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint for the web link label.
    ''' </summary>
    Private Sub lblWebLink_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebLink.MouseHover
        ToolTip.Text = "Purchase, upgrade, or discover more great software at our website:  www.vendor-software.example"
    End Sub

    Private Sub lblWebLink_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebLink.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub PictureBox9_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox9.MouseClick
        ' Only right-clicks raise intClicks, a counter shared with other code of the form; other
        ' buttons leave it unchanged.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            intClicks += 1
        Else
            'do nothing
        End If
    End Sub
    ''' <summary>
    ''' Hint for the registration picture box that also counts right-clicks above.
    ''' </summary>
    Private Sub PictureBox9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseHover
        ToolTip.Text = "Click here to register this software"
    End Sub
    Private Sub PictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Each tab page has a picture box whose hint matches the tab's own hint, so hovering either
    ''' one shows the same text.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        ToolTip.Text = "This tab is used for putting a password onto AEGIS itself"
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub TabPage6_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TabPage6.MouseClick
        If boolRegistered = True Then
            Exit Sub
        End If
    End Sub
    Private Sub TabPage6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.MouseHover
        ' Same text as PictureBox1, which sits on this tab.
        ToolTip.Text = "This tab is used for putting a password onto AEGIS itself"
    End Sub

    Private Sub TabPage6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Hint for the removal tab, shared with PictureBox2.
    ''' </summary>
    Private Sub TabPage5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.MouseHover
        ToolTip.Text = "This tab is used for removing password protection you have already placed on a program"
    End Sub

    Private Sub TabPage5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        ToolTip.Text = "This tab is used for removing password protection you have already placed on a program"
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub TabPage4_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TabPage4.MouseClick

    End Sub
    ''' <summary>
    ''' The extra options tab and PictureBox5 both show this hint.
    ''' </summary>
    Private Sub TabPage4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.MouseHover
        ToolTip.Text = "This tab has extra security measures, plus custom window styles for the password prompt"
    End Sub

    Private Sub TabPage4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

    End Sub

    Private Sub PictureBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseHover
        ToolTip.Text = "This tab has extra security measures, plus custom window styles for the password prompt"
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The time tab and PictureBox4 share this hint.
    ''' </summary>
    Private Sub TabPage3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.MouseHover
        ToolTip.Text = "This tab lets you choose times of day that your program shows the password prompt"
    End Sub

    Private Sub TabPage3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover
        ToolTip.Text = "This tab lets you choose times of day that your program shows the password prompt"
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The tab that adds the password to the chosen program and PictureBox7 share this hint.
    ''' </summary>
    Private Sub TabPage2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.MouseHover
        ToolTip.Text = "This is the tab that actually adds the password onto the chosen program file"
    End Sub

    Private Sub TabPage2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub PictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseHover
        ToolTip.Text = "This is the tab that actually adds the password onto the chosen program file"
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' The profiles tab hint refers to the removal tab by its number, 5.
    ''' </summary>
    Private Sub TabPage1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseHover
        ToolTip.Text = "Your saved program profiles are here; to make changes: click, remove (tab 5), and re-add"
    End Sub

    Private Sub TabPage1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    ''' <summary>
    ''' Only the hover event is wired for PictureBox3, so the hint stays after the pointer leaves
    ''' it.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover
        ToolTip.Text = "Your saved program profiles are here; to make changes: load, remove (tab 5), and re-add"
    End Sub
End Class
