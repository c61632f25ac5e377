Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define the default PLST setting (power off).

    'Define a new variable to store the changed value.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define the default TF setting (power off).

    'Define a new variable to store the changed value.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define a new variable to store the changed value.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define the default SWTS (power off).

    'Define a new variable to store the changed value.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define the default SWTS (power off).

    'Define a new variable to store the changed value.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define the default SWTS (power off).

    'Define a new variable to store the changed value.

    'Logic variable to signal that a change has been made in the Settings tab.

    'Define the default SWTS (power off).

    'Define a new variable to store the changed value.


    ''' <summary>
    ''' Runs CreateXMLPatch on its own thread so the form stays responsive while saving. Each click
    ''' starts another thread without waiting for the previous one.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        PatchThread = New System.Threading.Thread(AddressOf CreateXMLPatch)
        PatchThread.Start()
    End Sub

    ''' <summary>
    ''' Keeps the tabs and Save locked until a file is opened, then appends one start-up line to the
    ''' shared log if that file already exists.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Retrieve user name and timestamp.
        Dim dtmStartTime As Date = System.DateTime.Now
        Dim varUserName As String = Global.Prism.My.User.Name
        ' LastIndexOf gives -1 when there is no backslash, so Substring(0) keeps the whole name;
        ' "DOMAIN\name" becomes "name".
        Dim locUserName As Integer = varUserName.LastIndexOf("\")
        Dim usrUsername As String = varUserName.Substring(locUserName + 1)
        Dim usageTrack As System.IO.StreamWriter

        'Hide tabs.
        TabControl1.Enabled = False

        'Disable the Save menu item.
        SaveToolStripMenuItem.Enabled = False

        ' MessageBox.Show is modal, so the log line below is written only after the user clicks
        ' OK.
        MessageBox.Show("Please open a valid *.nor file to start using this program." & vbCrLf & "Go to 'File > Open .NOR file' to select a file.", ".NOR File opening required", MessageBoxButtons.OK, MessageBoxIcon.Information)

        'Register start-up in Usage Tracking text file.
        Dim entry As String = "Program loaded by " & usrUsername & " on " & dtmStartTime
        ' AppendText would create a missing file, so this check means the log is only added to
        ' here, never created.
        If System.IO.File.Exists(My.Settings.UsageLogFile) Then
            usageTrack = System.IO.File.AppendText(My.Settings.UsageLogFile)
            usageTrack.WriteLine(entry)
            usageTrack.Close()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Creates the temp folder and its Extracted folder, which File > Open .NOR file needs before a
    ''' backup is opened. Folders that already exist are left as they are.
    ''' </summary>
    Private Sub Installer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Installer.Click
        System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Settings.TempFolder, "Extracted"))
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the upgrade dialog is closed.
    ''' </summary>
    Private Sub UpgradeInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpgradeInfoToolStripMenuItem.Click
        Dim ASTUpgradeForm As New ASTUpgrade
        ASTUpgradeForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Handles LostFocus, not TextChanged, so the value is checked once the user leaves the box. An
    ''' empty box becomes the default 30.
    ''' </summary>
    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        If TextBox3.Text = "" Then TextBox3.Text = 30
        ' Forcing -1 on a parse failure sends letters and decimals to the reset branch.
        Dim PLSTval As Integer
        If Not Integer.TryParse(TextBox3.Text, PLSTval) Then PLSTval = -1
        ' 10 and 180 are both accepted. This handler never clears PLSTchanged, so going back to
        ' defaultPLST leaves it True.
        If (PLSTval >= 10 And PLSTval <= 180) Then
            newPLST = PLSTval
            If newPLST <> defaultPLST Then
                PLSTchanged = True
            End If
        Else
            MsgBox("Product length scale timeout must be between 10 and 180." & "This value will now be reset to the deafult setting.")
            ' Out-of-range input resets the value to 30 without touching PLSTchanged.
            newPLST = 30
            TextBox3.Text = 30
            TextBox3.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Also runs on LostFocus; an empty box becomes 1. Double.TryParse reads the text with the
    ''' current culture's decimal separator, and 0 and 2 are both accepted. Text that is not a
    ''' number is reset like an out-of-range value.
    ''' </summary>
    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        If TextBox4.Text = "" Then TextBox4.Text = 1
        Dim TFval As Double
        If Not Double.TryParse(TextBox4.Text, TFval) Then TFval = -1
        If (TFval >= 0 And TFval <= 2) Then
            newTF = TFval
            If defaultTF <> newTF Then
                TFchanged = True
            End If
        Else
            MsgBox("Trigger filter must be between 0 and 2." & "This value will now be reset to the deafult setting.")
            newTF = 1
            TextBox4.Text = 1
            TextBox4.Refresh()
        End If

    End Sub


    ''' <summary>
    ''' Modes 0, 1 and 2 map to RadioButton9, 10 and 11. CheckedChanged also fires when a button is
    ''' cleared, and these handlers do not test Checked, so the cleared button writes its mode too.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        GTOModechanged = True
        Label22.Text = "Allows for the GTO values to be stored/retrieved in three different ways."
        Label22.Refresh()
        newGTOMode = 0
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        GTOModechanged = True
        Label22.Text = "Allows for the GTO values to be stored/retrieved in three different ways."
        Label22.Refresh()
        newGTOMode = 1
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        GTOModechanged = True
        Label22.Text = "Allows for the GTO values to be stored/retrieved in three different ways."
        Label22.Refresh()
        newGTOMode = 2
    End Sub

    ''' <summary>
    ''' Checked maps to 0, not 1. CB8changed is set only when the box is checked; clearing it leaves
    ''' the flag as it was.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            Alert14 = 0
            Alert14ms = 0
            CB8changed = True
        Else
            Alert14 = 1
            Alert14ms = 1
        End If
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so this runs only if attached with AddHandler; the same holds for the
    ''' next three. The flag is set on any toggle, including a toggle back.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SWT_1changed = True
        Label22.Text = "This setting allows for an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    Private Sub CheckBox15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SWT_2changed = True
        Label22.Text = "This setting allows for an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    Private Sub CheckBox16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SWT_3changed = True
        Label22.Text = "This setting allows for an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    Private Sub CheckBox17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SWT_4changed = True
        Label22.Text = "This setting allows for an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    ''' <summary>
    ''' No Handles clause; runs only if attached with AddHandler. An empty box becomes 500, and text
    ''' that is not a number is reset like an out-of-range value.
    ''' </summary>
    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If TextBox2.Text = "" Then
            TextBox2.Text = 500
            TextBox2.Refresh()
        End If
        Dim SWTS_1val As Double
        If Not Double.TryParse(TextBox2.Text, SWTS_1val) Then SWTS_1val = -1
        If (SWTS_1val >= 0 And SWTS_1val <= 10000) Then
            ' Stored at four times the typed size and rounded to Integer: 500 gives 2000, and 12.3
            ' gives 49.2, stored as 49. The top value 10000 gives 40000, well within Integer.
            newSWTS_1 = SWTS_1val * 4
            ' The default is kept in typed units, so it is scaled the same way before comparing.
            If defaultSWTS_1 * 4 <> newSWTS_1 Then
                SWTS_1changed = True
            End If
        Else
            MsgBox("Square wave size must be between 1 and 10000 mm" & "This value will now be reset to the deafult setting.")
            newSWTS_1 = 2000
            TextBox2.Text = 500
            TextBox2.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBox2_LostFocus, applied to SWTS_2.
    ''' </summary>
    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If TextBox5.Text = "" Then
            TextBox5.Text = 500
            TextBox5.Refresh()
        End If
        Dim SWTS_2val As Double
        If Not Double.TryParse(TextBox5.Text, SWTS_2val) Then SWTS_2val = -1
        If (SWTS_2val >= 0 And SWTS_2val <= 10000) Then
            newSWTS_2 = SWTS_2val * 4
            If defaultSWTS_2 * 4 <> newSWTS_2 Then
                SWTS_2changed = True
            End If
        Else
            MsgBox("Square wave size must be between 1 and 10000 mm" & "This value will now be reset to the deafult setting.")
            newSWTS_2 = 2000
            TextBox5.Text = 500
            TextBox5.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBox2_LostFocus, applied to SWTS_3.
    ''' </summary>
    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If TextBox6.Text = "" Then
            TextBox6.Text = 500
            TextBox6.Refresh()
        End If
        Dim SWTS_3val As Double
        If Not Double.TryParse(TextBox6.Text, SWTS_3val) Then SWTS_3val = -1
        If (SWTS_3val >= 0 And SWTS_3val <= 10000) Then
            newSWTS_3 = SWTS_3val * 4
            If defaultSWTS_3 * 4 <> newSWTS_3 Then
                SWTS_3changed = True
            End If
        Else
            MsgBox("Square wave size must be between 1 and 10000 mm" & "This value will now be reset to the deafult setting.")
            newSWTS_3 = 2000
            TextBox6.Text = 500
            TextBox6.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBox2_LostFocus, applied to SWTS_4.
    ''' </summary>
    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If TextBox7.Text = "" Then
            TextBox7.Text = 500
            TextBox7.Refresh()
        End If
        Dim SWTS_4val As Double
        If Not Double.TryParse(TextBox7.Text, SWTS_4val) Then SWTS_4val = -1
        If (SWTS_4val >= 0 And SWTS_4val <= 10000) Then
            newSWTS_4 = SWTS_4val * 4
            If defaultSWTS_4 * 4 <> newSWTS_4 Then
                SWTS_4changed = True
            End If
        Else
            MsgBox("Square wave size must be between 1 and 10000 mm" & "This value will now be reset to the deafult setting.")
            newSWTS_4 = 2000
            TextBox7.Text = 500
            TextBox7.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Updates the help text only; like the handlers above, it needs AddHandler to run.
    ''' </summary>
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Label22.Text = "This setting determines the size of an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Label22.Text = "This setting determines the size of an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Label22.Text = "This setting determines the size of an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
    Private Sub TextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Label22.Text = "This setting determines the size of an internal continuous square wave signal to drive an applicator."
        Label22.Refresh()
    End Sub
End Class
