' Runs a settings form whose tab pages, check boxes, radio buttons and text boxes all write into
' shared state. Changing tabs swaps the help text in Label22 and moves focus. On the two read-only
' pages, it turns four coded values into description labels. Each check box or radio handler first
' raises its own changed flag. It then rebuilds the whole set of alert or setting codes from the
' current state of every control, not just the one clicked. The purge pressure box is checked for
' range only when it loses focus.
Option Strict On
Imports System.Text
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses which code pair UpdateSettings writes for RadioButton1 and RadioButton2. While it
    ''' keeps its default of 0, the codes for values below 9 are used.
    ''' </summary>
    Private VersionInteger As Integer

    ''' <summary>
    ''' These are declared WithEvents so that the Handles clauses below can attach to these
    ''' controls.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Pages are picked by index, not by name, so reordering the tabs changes which help text and
    ''' focus each page gets. Index 0 and 1 move focus to a text box, and that box's GotFocus
    ''' handler then writes the same help text again. Index 4 changes only the text.
    ''' </summary>
    Public Sub TabPageChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then 'Purge Pressure Percentage
            Label22.Text = "Purge pressure percentage may need to be adjusted under certain application conditions. This value can be increased or decreased in 1% steps."
            ' Refresh repaints the label at once instead of waiting for the next paint message.
            Label22.Refresh()
            TextBox1.Focus()
        ElseIf TabControl1.SelectedIndex = 1 Then 'Product In Timeout
            Label22.Text = "Product length scale timeout may need to be adjusted under certain application conditions. This value can be increased or decreased in 1 second steps."
            Label22.Refresh()
            TextBox3.Focus()
        ElseIf TabControl1.SelectedIndex = 4 Then 'Trigger Qu Over
            Label22.Text = "This setting allows for the demotion of the Trigger Queue Overflow fault to become an alert."
            Label22.Refresh()
        ElseIf TabControl1.SelectedIndex = 2 Or TabControl1.SelectedIndex = 3 Then 'Mask alerts and faults
            Label22.Text = "Extreme caution should be used when masking alerts and faults - as this effectively disables important diagnostic messages."
            Label22.Refresh()
        ElseIf TabControl1.SelectedIndex = 5 Or TabControl1.SelectedIndex = 6 Then 'Device-AB/CD
            Label22.Text = "The values shown below are read-only and cannot be altered within this Prism application."
            Label22.Refresh()
            ' Index 5 and index 6 both refresh all four labels. Each value is matched as text
            ' against "0" to "21". Any other text, such as "22" or " 5", matches nothing and
            ' leaves that label showing its previous text. The same 22-entry table is repeated for
            ' each of the four values, so a new code has to be added in all four blocks to show
            ' everywhere.
            If GunValue1 = "0" Then l_a1t.Text = "None"
            If GunValue1 = "1" Then l_a1t.Text = "Standard Pneumatic"
            If GunValue1 = "2" Then l_a1t.Text = "High Speed Pneumatic"
            If GunValue1 = "3" Then l_a1t.Text = "Elec.Hot Melt (sep. driver)"
            If GunValue1 = "4" Then l_a1t.Text = "Electric Liquid Adh"
            If GunValue1 = "5" Then l_a1t.Text = "MiniBlue II"
            If GunValue1 = "6" Then l_a1t.Text = "MiniBlue II - Common"
            If GunValue1 = "7" Then l_a1t.Text = "SolidBlue/SureBead/SG"
            If GunValue1 = "8" Then l_a1t.Text = "E400 (separate driver)"
            If GunValue1 = "9" Then l_a1t.Text = "e.dot+ (separate driver)"
            If GunValue1 = "10" Then l_a1t.Text = "EM100/900 (sep. driver)"
            If GunValue1 = "11" Then l_a1t.Text = "LA825"
            If GunValue1 = "12" Then l_a1t.Text = "LA725"
            If GunValue1 = "13" Then l_a1t.Text = "LS373"
            If GunValue1 = "14" Then l_a1t.Text = "LV227"
            If GunValue1 = "15" Then l_a1t.Text = "CF200/AltaSpray/UM25"
            If GunValue1 = "16" Then l_a1t.Text = "TruFlow SL/PatternJet+/UA-SC"
            If GunValue1 = "17" Then l_a1t.Text = "TruFlow SP"
            If GunValue1 = "18" Then l_a1t.Text = "0800M/Slice/Plybond/PatternJet"
            If GunValue1 = "19" Then l_a1t.Text = "Generic Output"
            If GunValue1 = "20" Then l_a1t.Text = "EB60"
            If GunValue1 = "21" Then l_a1t.Text = "MBII-P1"
            l_a1t.Refresh()
            If GunValue2 = "0" Then l_a2t.Text = "None"
            If GunValue2 = "1" Then l_a2t.Text = "Standard Pneumatic"
            If GunValue2 = "2" Then l_a2t.Text = "High Speed Pneumatic"
            If GunValue2 = "3" Then l_a2t.Text = "Elec.Hot Melt (sep. driver)"
            If GunValue2 = "4" Then l_a2t.Text = "Electric Liquid Adh"
            If GunValue2 = "5" Then l_a2t.Text = "MiniBlue II"
            If GunValue2 = "6" Then l_a2t.Text = "MiniBlue II - Common"
            If GunValue2 = "7" Then l_a2t.Text = "SolidBlue/SureBead/SG"
            If GunValue2 = "8" Then l_a2t.Text = "E400 (separate driver)"
            If GunValue2 = "9" Then l_a2t.Text = "e.dot+ (separate driver)"
            If GunValue2 = "10" Then l_a2t.Text = "EM100/900 (sep. driver)"
            If GunValue2 = "11" Then l_a2t.Text = "LA825"
            If GunValue2 = "12" Then l_a2t.Text = "LA725"
            If GunValue2 = "13" Then l_a2t.Text = "LS373"
            If GunValue2 = "14" Then l_a2t.Text = "LV227"
            If GunValue2 = "15" Then l_a2t.Text = "CF200/AltaSpray/UM25"
            If GunValue2 = "16" Then l_a2t.Text = "TruFlow SL/PatternJet+/UA-SC"
            If GunValue2 = "17" Then l_a2t.Text = "TruFlow SP"
            If GunValue2 = "18" Then l_a2t.Text = "0800M/Slice/Plybond/PatternJet"
            If GunValue2 = "19" Then l_a2t.Text = "Generic Output"
            If GunValue2 = "20" Then l_a2t.Text = "EB60"
            If GunValue2 = "21" Then l_a2t.Text = "MBII-P1"
            l_a2t.Refresh()
            If GunValue3 = "0" Then l_a3t.Text = "None"
            If GunValue3 = "1" Then l_a3t.Text = "Standard Pneumatic"
            If GunValue3 = "2" Then l_a3t.Text = "High Speed Pneumatic"
            If GunValue3 = "3" Then l_a3t.Text = "Elec.Hot Melt (sep. driver)"
            If GunValue3 = "4" Then l_a3t.Text = "Electric Liquid Adh"
            If GunValue3 = "5" Then l_a3t.Text = "MiniBlue II"
            If GunValue3 = "6" Then l_a3t.Text = "MiniBlue II - Common"
            If GunValue3 = "7" Then l_a3t.Text = "SolidBlue/SureBead/SG"
            If GunValue3 = "8" Then l_a3t.Text = "E400 (separate driver)"
            If GunValue3 = "9" Then l_a3t.Text = "e.dot+ (separate driver)"
            If GunValue3 = "10" Then l_a3t.Text = "EM100/900 (sep. driver)"
            If GunValue3 = "11" Then l_a3t.Text = "LA825"
            If GunValue3 = "12" Then l_a3t.Text = "LA725"
            If GunValue3 = "13" Then l_a3t.Text = "LS373"
            If GunValue3 = "14" Then l_a3t.Text = "LV227"
            If GunValue3 = "15" Then l_a3t.Text = "CF200/AltaSpray/UM25"
            If GunValue3 = "16" Then l_a3t.Text = "TruFlow SL/PatternJet+/UA-SC"
            If GunValue3 = "17" Then l_a3t.Text = "TruFlow SP"
            If GunValue3 = "18" Then l_a3t.Text = "0800M/Slice/Plybond/PatternJet"
            If GunValue3 = "19" Then l_a3t.Text = "Generic Output"
            If GunValue3 = "20" Then l_a3t.Text = "EB60"
            If GunValue3 = "21" Then l_a3t.Text = "MBII-P1"
            l_a3t.Refresh()
            If GunValue4 = "0" Then l_a4t.Text = "None"
            If GunValue4 = "1" Then l_a4t.Text = "Standard Pneumatic"
            If GunValue4 = "2" Then l_a4t.Text = "High Speed Pneumatic"
            If GunValue4 = "3" Then l_a4t.Text = "Elec.Hot Melt (sep. driver)"
            If GunValue4 = "4" Then l_a4t.Text = "Electric Liquid Adh"
            If GunValue4 = "5" Then l_a4t.Text = "MiniBlue II"
            If GunValue4 = "6" Then l_a4t.Text = "MiniBlue II - Common"
            If GunValue4 = "7" Then l_a4t.Text = "SolidBlue/SureBead/SG"
            If GunValue4 = "8" Then l_a4t.Text = "E400 (separate driver)"
            If GunValue4 = "9" Then l_a4t.Text = "e.dot+ (separate driver)"
            If GunValue4 = "10" Then l_a4t.Text = "EM100/900 (sep. driver)"
            If GunValue4 = "11" Then l_a4t.Text = "LA825"
            If GunValue4 = "12" Then l_a4t.Text = "LA725"
            If GunValue4 = "13" Then l_a4t.Text = "LS373"
            If GunValue4 = "14" Then l_a4t.Text = "LV227"
            If GunValue4 = "15" Then l_a4t.Text = "CF200/AltaSpray/UM25"
            If GunValue4 = "16" Then l_a4t.Text = "TruFlow SL/PatternJet+/UA-SC"
            If GunValue4 = "17" Then l_a4t.Text = "TruFlow SP"
            If GunValue4 = "18" Then l_a4t.Text = "0800M/Slice/Plybond/PatternJet"
            If GunValue4 = "19" Then l_a4t.Text = "Generic Output"
            If GunValue4 = "20" Then l_a4t.Text = "EB60"
            If GunValue4 = "21" Then l_a4t.Text = "MBII-P1"
            l_a4t.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds every alert code from the check boxes in two passes: checked boxes set 2, then
    ''' unchecked boxes set the off value. A box is either checked or not, so each alert gets
    ''' exactly one assignment per call. Boxes do not pair with alerts by number: CheckBox11 drives
    ''' Alert12, CheckBox12 drives Alert11, CheckBox14 drives Alert08 and CheckBox3 drives Alert13.
    ''' </summary>
    Public Sub UpdateAlerts()
        If CheckBox1.Checked Then Alert01 = 2
        If CheckBox2.Checked Then Alert02 = 2
        If CheckBox6.Checked Then Alert06 = 2
        If CheckBox7.Checked Then Alert07 = 2
        If CheckBox9.Checked Then Alert09 = 2
        ' Alert05 and Alert10 use their own scheme. Checked gives 2 with the ms value 0. Unchecked
        ' gives 1 with the ms value 1, where the other alerts drop to 0.
        If CheckBox5.Checked Then
            Alert05 = 2
            Alert05ms = 0
        End If
        If CheckBox11.Checked Then Alert12 = 2
        If CheckBox12.Checked Then Alert11 = 2
        If CheckBox14.Checked Then Alert08 = 2
        If CheckBox3.Checked Then Alert13 = 2
        If CheckBox13.Checked Then
            Alert10 = 2
            Alert10ms = 0
        End If

        ' This second pass runs after the first, but no alert is written by both passes in one
        ' call, so their order does not change the result.
        If Not CheckBox1.Checked Then Alert01 = 0
        If Not CheckBox2.Checked Then Alert02 = 0
        If Not CheckBox6.Checked Then Alert06 = 0
        If Not CheckBox7.Checked Then Alert07 = 0
        If Not CheckBox9.Checked Then Alert09 = 0
        If Not CheckBox5.Checked Then
            Alert05 = 1
            Alert05ms = 1
        End If
        If Not CheckBox11.Checked Then Alert12 = 0
        If Not CheckBox12.Checked Then Alert11 = 0
        If Not CheckBox14.Checked Then Alert08 = 0
        If Not CheckBox3.Checked Then Alert13 = 0
        If Not CheckBox13.Checked Then
            Alert10 = 1
            Alert10ms = 1
        End If
    End Sub
    ''' <summary>
    ''' Example: with VersionInteger at 9 and RadioButton2 checked, newHS becomes 1. With
    ''' VersionInteger at 8 and RadioButton1 checked, newHS also becomes 1. The same number
    ''' therefore stands for opposite buttons depending on the version. If neither button of a pair
    ''' is checked, that code keeps its previous value.
    ''' </summary>
    Public Sub UpdateSettings()
        If VersionInteger >= 9 Then
            If RadioButton1.Checked Then newHS = 5
            If RadioButton2.Checked Then newHS = 1
        Else
            If RadioButton1.Checked Then newHS = 1
            If RadioButton2.Checked Then newHS = 0
        End If
        ' These three pairs give the same codes at every version: 7 or 31, 1 or 13, and 0 or 1.
        If RadioButton3.Checked Then newFES = 7
        If RadioButton4.Checked Then newFES = 31
        If RadioButton5.Checked Then newOF1 = 1
        If RadioButton6.Checked Then newOF1 = 13
        If RadioButton7.Checked Then newRJSP = 0
        If RadioButton8.Checked Then newRJSP = 1
    End Sub
    ''' <summary>
    ''' Each check box handler sets its own flag and then rebuilds all the alerts. The flag is set
    ''' on every toggle, even one that returns the box to where it started, and nothing here clears
    ''' it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        CB1changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        CB2changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        CB3changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox4_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub CheckBox5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox5.CheckedChanged
        CB5changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox6.CheckedChanged
        CB6changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged
        CB7changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox9.CheckedChanged
        CB9changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox11.CheckedChanged
        CB11changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox12.CheckedChanged
        CB12changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox13.CheckedChanged
        CB13changed = True
        UpdateAlerts()
    End Sub
    Private Sub CheckBox14_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox14.CheckedChanged
        CB14changed = True
        UpdateAlerts()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being checked and for the one being cleared, so one
    ''' click runs two handlers. UpdateSettings reads only the current state, so the second call
    ''' gives the same codes as the first.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        HSchanged = True
        UpdateSettings()
        Label22.Text = "Use these settings to adjust applicator hammer speed as indicated."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        HSchanged = True
        UpdateSettings()
        Label22.Text = "Use these settings to adjust applicator hammer speed as indicated."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        FESchanged = True
        UpdateSettings()
        Label22.Text = "Fast encoder sampling may need to be adjusted in certain applications where there are sudden drastic changes in line speed."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        FESchanged = True
        UpdateSettings()
        Label22.Text = "Fast encoder sampling may need to be adjusted in certain applications where there are sudden drastic changes in line speed."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        OF1changed = True
        UpdateSettings()
        Label22.Text = "Use these selections to change the default setting for output function 1."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        OF1changed = True
        UpdateSettings()
        Label22.Text = "Use these selections to change the default setting for output function 1."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton7.CheckedChanged
        RJSPchanged = True
        UpdateSettings()
        Label22.Text = "Use these settings to adjust how remote job selection is enabled according to whether the input signal is high or low."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton8.CheckedChanged
        RJSPchanged = True
        UpdateSettings()
        Label22.Text = "Use these settings to adjust how remote job selection is enabled according to whether the input signal is high or low."
        Label22.Refresh()
    End Sub
    ''' <summary>
    ''' Only the flag and the help text change here. UpdateSettings does not read RadioButton12 or
    ''' RadioButton13, so no code is derived from them.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton12.CheckedChanged
        RRRSchanged = True
        Label22.Text = "Allows for the enabling/disabling of recipe saves when in remote recall mode."
        Label22.Refresh()
    End Sub
    Private Sub RadioButton13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton13.CheckedChanged
        RRRSchanged = True
        Label22.Text = "Allows for the enabling/disabling of recipe saves when in remote recall mode."
        Label22.Refresh()
    End Sub

    ''' <summary>
    ''' Runs on LostFocus, not on every keystroke. Valid input is 0 to 100
    ''' inclusive. Empty text becomes "50" before parsing. For example, "75" is accepted, while
    ''' "120" or "abc" shows the message and resets the box to 50.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If TextBox1.Text = "" Then TextBox1.Text = "50"
        Dim PPPval As Integer
        ' A failed parse becomes -1, so text such as "abc" falls into the out-of-range branch
        ' below.
        If Not Integer.TryParse(TextBox1.Text, PPPval) Then PPPval = -1
        If PPPval >= 0 And PPPval <= 100 Then
            newPPP = PPPval
            ' PPPchanged is only ever set to True here. Typing 60 and then the default value again
            ' leaves it True from the earlier edit.
            If Not newPPP = defaultPPP Then PPPchanged = True
        Else
            MsgBox("Purge pressure percentage must be between 0 and 100.This value will now be reset to the deafult setting.")
            ' The reset path sets newPPP to 50 but leaves PPPchanged as it was, whether or not 50
            ' equals defaultPPP.
            newPPP = 50
            ' Writing the text back keeps the box in step with newPPP, so the next LostFocus
            ' parses 50 and takes the valid path.
            TextBox1.Text = "50"
            TextBox1.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' This repeats the page 0 help text, so clicking into the box shows it even when the tab has
    ''' not just changed.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Label22.Text = "Purge pressure percentage may need to be adjusted under certain application conditions. This value can be increased or decreased in 1% steps."
        Label22.Refresh()
    End Sub
    ''' <summary>
    ''' This gives the same text as page 1 of TabPageChanged, which also moves focus here.
    ''' </summary>
    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        Label22.Text = "Product length scale timeout may need to be adjusted under certain application conditions. This value can be increased or decreased in 1 second steps."
        Label22.Refresh()
    End Sub
    ''' <summary>
    ''' This only sets the help text. Nothing in these handlers checks the content of TextBox4.
    ''' </summary>
    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        Label22.Text = "Trigger filter may need to be adjusted under certain application conditions. This value can be increased or decreased in 0.01 ms steps."
        Label22.Refresh()
    End Sub
End Class
