' Saves two option checkboxes between runs in text files beside the executable. Loading ticks a
' box only when its file holds "1"; quitting deletes each file, rewrites it with the box's state
' and closes the form. Checkbox 3 drives checkbox 2: it enables and ticks it, or disables and
' clears it. Values pass through shared module variables.
Imports System.IO.File
Imports System.Environment

Partial Public Class Options

    Public Sub KryptonForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The comparison is exact, so any other content, including "1" followed by a line break,
        ' leaves the box unchecked.
        lecturestate2 = _computer.FileSystem.ReadAllText(Application.StartupPath + "\StateCheck2.txt", System.Text.Encoding.Default)
        If lecturestate2 = "1" Then
            kryptonCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            kryptonCheckBox2.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        lecturecheck3 = _computer.FileSystem.ReadAllText(Application.StartupPath + "\StateCheck3.txt", System.Text.Encoding.Default)
        If lecturecheck3 = "1" Then
            kryptonCheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            kryptonCheckBox3.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If



    End Sub
    Public Sub quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A CheckState turned into text gives its number: Checked writes "1" and Unchecked
        ' writes "0". The load step compares against that value.
        checkbox_option_deux = kryptonCheckBox2.CheckState
        ' The old file is deleted permanently, bypassing the recycle bin, with only error dialogs
        ' shown; WriteAllText below then creates it anew.
        Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(Application.StartupPath + "\StateCheck2.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        _computer.FileSystem.WriteAllText(Application.StartupPath + "\StateCheck2.txt", checkbox_option_deux, False, System.Text.Encoding.Default)

        checkbox_option_trois = kryptonCheckBox3.CheckState
        Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(Application.StartupPath + "\StateCheck3.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        _computer.FileSystem.WriteAllText(Application.StartupPath + "\StateCheck3.txt", checkbox_option_trois, False, System.Text.Encoding.Default)

        Me.DialogResult = Windows.Forms.DialogResult.None
        Me.Close()
    End Sub
    Public Sub kryptonCheckBox3_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        barrecheck = kryptonCheckBox3.CheckState
        ' Checked converts to 1, so the test passes only when box 3 is checked; Unchecked (0) and
        ' Indeterminate (2) both disable and clear box 2.
        If barrecheck = "1" Then
            kryptonCheckBox2.Enabled = True
            kryptonCheckBox2.Checked = True
        Else
            kryptonCheckBox2.Enabled = False
            kryptonCheckBox2.Checked = False
        End If
    End Sub

End Class
