' Handles the Open menu command as one pass on the UI thread: the user picks a backup, a copy is
' staged in the temp folder, the external unpacker runs to completion, and the extracted files are
' read in a fixed order before being deleted. The controller log is read first because its major
' version decides which controls are shown and whether the version-gated settings in the config
' file are read at all. The config file is then read twice: once flattened into text for
' position-based fields, and once streamed element by element. The job file comes last and
' supplies four trigger and size pairs. Loaded values go to labels, radio buttons and text boxes,
' and into form-level default and new value pairs and changed flags, which are all cleared or set
' equal so the form starts unedited.
Option Strict Off

Imports System.IO
Imports System.Xml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a .nor backup. It copies the file to the TempFolder setting, unpacks it into its
    ''' Extracted folder with BlueDatGenerator.exe, reads ControllerLog.csv, ConfigFile.xml and
    ''' JobFile253.xml onto the form, and finally deletes the extracted files and the copy. The
    ''' temp folder and its Extracted folder must exist beforehand.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The dialog offers only .nor files and returns only names of files that exist. If the
        ' user cancels, everything below is skipped and the form stays as it was.
        Dim OFD As New OpenFileDialog()
        With OFD
            .Filter = "Spectra 30 Backup Files (*.nor)|*.nor"
            'Set default directory to the My Documents user folder
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            'Ensure that the file selected exists
            .CheckFileExists = True
            .Title = "Select a file to load into the Prism application"
        End With

        If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'And it's a NOR file...
            If LCase(Strings.Right(OFD.FileName, 3)) = "nor" Then
                ' LoadPath keeps the full path of the chosen backup. NORFileName becomes the name
                ' of the staged copy in the temp folder and also appears in the messages shown
                ' below.
                LoadPath = Path.GetFullPath(OFD.FileName)
                'Set variable to the selected NOR file name
                NORFileName = Path.GetFileName(OFD.FileName)
                'Set variable to the directory of the selected NOR file
                DirName = Path.GetDirectoryName(OFD.FileName)

                'If the file exists in the selected folder...
                Dim fso As Object

                ' fso is declared As Object, so FileExists and CopyFile are bound late at run
                ' time, which Option Strict Off allows. The same object is used again to check for
                ' the staged copy during cleanup.
                fso = CreateObject("Scripting.FileSystemObject")
                ' FileSystemObject.CopyFile overwrites by default, so a copy left in the temp
                ' folder under the same name is replaced rather than causing an error.
                If fso.FileExists(OFD.FileName) Then
                    'Copy the NOR file to the c:\temp root folder 
                    fso.CopyFile(OFD.FileName, Path.Combine(My.Settings.TempFolder, NORFileName))
                End If

                ' Sleep runs on the UI thread, so the form does not respond for these two seconds.
                System.Threading.Thread.Sleep(2000) 'Pause for 2 seconds

                'Ready to extract the contents of the NOR file.
                Dim MyProcess As New Process
                Dim startInfo As ProcessStartInfo
                Dim FileFromPath As String
                Dim DirToPath As String
                ' The utility reads the staged copy, not the file the user picked. The original
                ' backup is therefore never unpacked in place, and the cleanup below never deletes
                ' it.
                FileFromPath = Path.Combine(My.Settings.TempFolder, NORFileName)
                ' The spaces around the folder separate it from the other arguments, and the quotes
                ' keep a backup name with spaces whole. For example, for My Unit.nor the arguments
                ' become: -U  C:\Temp\Extracted\ "C:\Temp\My Unit.nor".
                DirToPath = " " & Path.Combine(My.Settings.TempFolder, "Extracted") & Path.DirectorySeparatorChar & " "

                startInfo = New ProcessStartInfo()
                startInfo.WorkingDirectory = My.Settings.TempFolder

                ' The utility is named without a folder. The working directory set above is the
                ' temp folder, which also holds the staged copy.
                startInfo.FileName = "BlueDatGenerator.exe"

                startInfo.Arguments = " -U " & DirToPath & """" & FileFromPath & """"

                ' A hidden window keeps a console from flashing up while the backup is unpacked.
                startInfo.WindowStyle = ProcessWindowStyle.Hidden

                MyProcess.StartInfo = startInfo
                MyProcess.Start()
                ' The extracted files are read only once the utility has finished.
                MyProcess.WaitForExit()
                ' The message comes after the wait, so it appears only once the utility has ended.
                ' Close then releases the Process object.
                MsgBox("'" & NORFileName & "' was successfully unpacked.")
                MyProcess.Close()

                ' Both controls are enabled as soon as unpacking ends, before any file is read, so
                ' they stay enabled even when the reads below fail.
                TabControl1.Enabled = True
                SaveToolStripMenuItem.Enabled = True

                ' A log named ControllerLog1.csv is copied to ControllerLog.csv, so the reader
                ' below opens the same name whichever file the utility produced. If both exist,
                ' this copy replaces ControllerLog.csv.
                If fso.FileExists(Path.Combine(My.Settings.TempFolder, "Extracted", "ControllerLog1.csv")) Then
                    fso.CopyFile(Path.Combine(My.Settings.TempFolder, "Extracted", "ControllerLog1.csv"), Path.Combine(My.Settings.TempFolder, "Extracted", "ControllerLog.csv"))
                End If

                ' A log that can't be read leaves the version unknown, not that of an earlier load.
                VersionInteger = 0
                Try
                    ' The log is read as four fixed lines in this order: NXP app, NXP bootloader,
                    ' ST app and ST bootloader versions. If the file has fewer lines, ReadLine
                    ' returns Nothing, the following Replace throws, and control goes to the Catch
                    ' below.
                    Using sr As New System.IO.StreamReader(Path.Combine(My.Settings.TempFolder, "Extracted", "ControllerLog.csv"))
                        SoftwareVersion = sr.ReadLine
                        ' Each Replace strips its label only when it is present, and a line
                        ' without the label is kept whole. For example, "NXP App Version: 8.3.0"
                        ' leaves "8.3.0".
                        SoftwareVersion = SoftwareVersion.Replace("NXP App Version: ", "")
                        BootloaderVersion = sr.ReadLine
                        BootloaderVersion = BootloaderVersion.Replace("NXP Bootloader Version: ", "")

                        STMicroAppVersion = sr.ReadLine
                        STMicroAppVersion = STMicroAppVersion.Replace("ST Micro App Version: ", "")
                        ' Dots are removed from the ST app version only, so "1.2.3" is shown as
                        ' "123", while the other versions keep their dots.
                        STMicroAppVersion = STMicroAppVersion.Replace(".", "")

                        STBootloaderVersion = sr.ReadLine
                        STBootloaderVersion = STBootloaderVersion.Replace("ST Micro Bootloader Version: ", "")

                        sr.Close()
                    End Using

                    ' The labels are filled before the major version is parsed, so they show the
                    ' text that was read even when parsing then fails.
                    Label169.Text = SoftwareVersion
                    Label191.Text = BootloaderVersion
                    l_stmv.Text = STMicroAppVersion
                    Label186.Text = STBootloaderVersion
                    ' The major version, before the first dot, is compared against 9. For example,
                    ' "8.3.0" gives 8 and "10.0.1" gives 10. An empty first line makes Parse throw.
                    ' The Catch then leaves VersionInteger at 0, and the check before the
                    ' version-gated elements uses that value.
                    VersionInteger = Integer.Parse(Split(SoftwareVersion, ".")(0))

                    ' Both branches set the same list of controls, one disabling or hiding them
                    ' and the other enabling or showing them. The Else branch is needed because
                    ' controls keep whatever state an earlier load gave them. A control added to
                    ' one branch needs its opposite setting in the other.
                    If VersionInteger < 9 Then
                        MessageBox.Show("You have extracted files from software version = " & SoftwareVersion & ". " & vbCrLf & "As a result, some of the features within Prism will be disabled.", "Software version notification", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Label7.Enabled = False
                        TextBox3.Enabled = False
                        Label16.Enabled = False
                        TextBox4.Enabled = False
                        TabPage6.Enabled = False
                        TabPage7.Enabled = False
                        Label149.Visible = False
                        CheckBox10.Visible = False
                        CheckBox15.Visible = False
                        CheckBox16.Visible = False
                        CheckBox17.Visible = False
                        TextBox2.Visible = False
                        TextBox5.Visible = False
                        TextBox6.Visible = False
                        TextBox7.Visible = False

                        Label150.Visible = False
                        Label171.Visible = False
                        Label173.Visible = False
                        Label175.Visible = False
                        Label207.Visible = False
                        Label206.Visible = False
                        Label205.Visible = False
                        Label201.Visible = False
                        Label197.Visible = False
                        Label174.Visible = False
                        Label172.Visible = False
                        Label170.Visible = False
                        Label200.Visible = False
                        Label199.Visible = False

                        l_panelPN.Visible = False
                        l_panelSN.Visible = False
                        l_boardPN.Visible = False
                        l_boardSN.Visible = False
                        l_unitPN.Visible = False
                        l_unitSN.Visible = False
                        l_commDate.Visible = False

                        ' Three of the version labels filled above are hidden in this branch,
                        ' while l_stmv stays visible.
                        Label169.Visible = False
                        Label191.Visible = False
                        Label186.Visible = False
                    Else

                        MessageBox.Show("You have extracted files from software version = " & SoftwareVersion & ". " & vbCrLf & "All of the features within Prism are now enabled.", "Software version notification", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Label7.Enabled = True
                        TextBox3.Enabled = True
                        Label16.Enabled = True
                        TextBox4.Enabled = True
                        TabPage6.Enabled = True
                        TabPage7.Enabled = True
                        Label149.Visible = True
                        CheckBox10.Visible = True
                        CheckBox15.Visible = True
                        CheckBox16.Visible = True
                        CheckBox17.Visible = True
                        TextBox2.Visible = True
                        TextBox5.Visible = True
                        TextBox6.Visible = True
                        TextBox7.Visible = True

                        Label150.Visible = True
                        Label171.Visible = True
                        Label173.Visible = True
                        Label175.Visible = True
                        Label207.Visible = True
                        Label206.Visible = True
                        Label205.Visible = True
                        Label201.Visible = True
                        Label197.Visible = True
                        Label174.Visible = True
                        Label172.Visible = True
                        Label170.Visible = True
                        Label200.Visible = True
                        Label199.Visible = True

                        l_panelPN.Visible = True
                        l_panelSN.Visible = True
                        l_boardPN.Visible = True
                        l_boardSN.Visible = True
                        l_unitPN.Visible = True
                        l_unitSN.Visible = True
                        l_commDate.Visible = True
                        Label169.Visible = True
                        Label191.Visible = True
                        Label186.Visible = True
                    End If

                Catch ex As Exception

                    ' Any failure in the log block skips the rest of that block: a missing file,
                    ' too few lines, or a version that does not parse. The gated controls then
                    ' keep their earlier state, and VersionInteger stays 0, which stops the gated
                    ' settings in the config pass below from being read.
                    MessageBox.Show("There was an error reading one of the files within '" & NORFileName & "'." & _
                                    vbCrLf & ex.Message, "File read error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                ' Both passes below read ConfigFile.xml, so both need it to have been extracted.
                If System.IO.File.Exists(Path.Combine(My.Settings.TempFolder, "Extracted", "ConfigFile.xml")) Then
                    ' The first pass flattens the file into one string. For example,
                    ' <a><b>5</b></a> becomes "<a><b>", a tab and "5</b>", a line break, then
                    ' "</a>" and a line break. Only Element, Text and EndElement nodes are
                    ' appended, so attributes, comments and whitespace between elements are left
                    ' out.
                    Dim Value As String
                    Dim xmlreader1 As XmlTextReader
                    ' With XmlResolver set to Nothing, the reader does not fetch external DTDs or
                    ' entities named in the file.
                    xmlreader1 = New XmlTextReader(Path.Combine(My.Settings.TempFolder, "Extracted", "ConfigFile.xml")) With {.XmlResolver = Nothing}
                    Value = ""

                    While xmlreader1.Read()
                        Select Case xmlreader1.NodeType
                            Case XmlNodeType.Element
                                Value = Value & "<" & xmlreader1.Name & ">"
                            Case XmlNodeType.Text
                                Value = Value & vbTab & xmlreader1.Value
                            Case XmlNodeType.EndElement
                                Value = Value & "</" & xmlreader1.Name & ">" & vbCrLf
                        End Select

                    End While

                    xmlreader1.Close()

                    ' IndexOf finds the first occurrence of the name, which is 30 characters long.
                    ' It is followed by ">" and a tab, so +32 lands on the first character of the
                    ' value, and only that one character is taken. The offsets +124, +216 and +308
                    ' step 92 characters each time, so they rely on the next three entries lying
                    ' at exactly that spacing in the flattened text.
                    Dim triggerUsedIndex As Integer = Value.IndexOf("conf_Commissioned_bTriggerUsed")
                    l_t1u.Text = Value.Substring(triggerUsedIndex + 32, 1)
                    l_t2u.Text = Value.Substring(triggerUsedIndex + 124, 1)
                    l_t3u.Text = Value.Substring(triggerUsedIndex + 216, 1)
                    l_t4u.Text = Value.Substring(triggerUsedIndex + 308, 1)

                    ' This uses the same scheme as above: a 24-character name plus ">" and a tab
                    ' gives +26, and the later entries are expected every 80 characters.
                    Dim triggerDetectableIndex As Integer = Value.IndexOf("conf_Detectable_bTrigger")
                    l_t1d.Text = Value.Substring(triggerDetectableIndex + 26, 1)
                    l_t2d.Text = Value.Substring(triggerDetectableIndex + 106, 1)
                    l_t3d.Text = Value.Substring(triggerDetectableIndex + 186, 1)
                    l_t4d.Text = Value.Substring(triggerDetectableIndex + 266, 1)

                    ' A 26-character name plus ">" and a tab gives +28, and the later entries are
                    ' expected every 84 characters.
                    Dim gunUsedIndex As Integer = Value.IndexOf("conf_Commissioned_bGunUsed")
                    l_a1u.Text = Value.Substring(gunUsedIndex + 28, 1)
                    l_a2u.Text = Value.Substring(gunUsedIndex + 112, 1)
                    l_a3u.Text = Value.Substring(gunUsedIndex + 196, 1)
                    l_a4u.Text = Value.Substring(gunUsedIndex + 280, 1)

                    ' The 34-character window starts at the element name. Removing
                    ' "conf_GunXtype>" and "</" leaves the tab and the value, plus whatever else
                    ' fell inside the window, for the trims below. If the name is absent, IndexOf
                    ' returns -1 and Substring throws.
                    Dim strIndx1 As Integer = Value.IndexOf("conf_GunXtype")
                    GunValue1 = Value.Substring(strIndx1, 34)
                    GunValue1 = GunValue1.Replace("conf_GunXtype>", "")
                    GunValue1 = GunValue1.Replace("</", "")
                    ' The text is cut to start just after the first match, so the next IndexOf finds
                    ' the second occurrence. At most 2200 characters are kept.
                    Value = Value.Substring(strIndx1 + 34, Math.Min(2200, Value.Length - strIndx1 - 34))

                    ' This search runs on the text shortened above, so it finds the second
                    ' occurrence. The next cut keeps the text after this match except its last
                    ' character, because the length subtracts 35 where the start adds 34.
                    Dim strIndx2 As Integer = Value.IndexOf("conf_GunXtype")
                    GunValue2 = Value.Substring(strIndx2, 34)
                    GunValue2 = GunValue2.Replace("conf_GunXtype>", "")
                    GunValue2 = GunValue2.Replace("</", "")
                    Dim strLength2 As Integer = Value.Length - strIndx2 - 35
                    Value = Value.Substring(strIndx2 + 34, strLength2)

                    ' The third occurrence is taken the same way, and the text is cut again so the
                    ' last search finds the fourth.
                    Dim strIndx3 As Integer = Value.IndexOf("conf_GunXtype")
                    GunValue3 = Value.Substring(strIndx3, 34)
                    GunValue3 = GunValue3.Replace("conf_GunXtype>", "")
                    GunValue3 = GunValue3.Replace("</", "")
                    Dim strLength3 As Integer = Value.Length - strIndx3 - 35
                    Value = Value.Substring(strIndx3 + 34, strLength3)

                    ' The fourth occurrence needs no cut afterwards, because no further search
                    ' follows.
                    Dim strIndx4 As Integer = Value.IndexOf("conf_GunXtype")
                    GunValue4 = Value.Substring(strIndx4, 34)
                    GunValue4 = GunValue4.Replace("conf_GunXtype>", "")
                    GunValue4 = GunValue4.Replace("</", "")

                    ' Each Trim removes only its own character from both ends, and the passes run
                    ' one after another. For example, a tab, "ABC" and a trailing space first
                    ' loses the space and then the tab, giving "ABC".
                    GunValue1 = GunValue1.Trim(New Char() {" "c})
                    GunValue2 = GunValue2.Trim(New Char() {" "c})
                    GunValue3 = GunValue3.Trim(New Char() {" "c})
                    GunValue4 = GunValue4.Trim(New Char() {" "c})

                    GunValue1 = GunValue1.Trim(New Char() {ControlChars.Tab})
                    GunValue2 = GunValue2.Trim(New Char() {ControlChars.Tab})
                    GunValue3 = GunValue3.Trim(New Char() {ControlChars.Tab})
                    GunValue4 = GunValue4.Trim(New Char() {ControlChars.Tab})

                    GunValue1 = GunValue1.Trim(New Char() {ControlChars.Cr})
                    GunValue2 = GunValue2.Trim(New Char() {ControlChars.Cr})
                    GunValue3 = GunValue3.Trim(New Char() {ControlChars.Cr})
                    GunValue4 = GunValue4.Trim(New Char() {ControlChars.Cr})

                    ' Converting a String to Char keeps only its first character. These passes,
                    ' and the CrLf passes further down, therefore trim carriage returns, the same
                    ' as the Cr pass.
                    GunValue1 = GunValue1.Trim(New Char() {CType(ControlChars.NewLine, Char)})
                    GunValue2 = GunValue2.Trim(New Char() {CType(ControlChars.NewLine, Char)})
                    GunValue3 = GunValue3.Trim(New Char() {CType(ControlChars.NewLine, Char)})
                    GunValue4 = GunValue4.Trim(New Char() {CType(ControlChars.NewLine, Char)})

                    GunValue1 = GunValue1.Trim(New Char() {ControlChars.Lf})
                    GunValue2 = GunValue2.Trim(New Char() {ControlChars.Lf})
                    GunValue3 = GunValue3.Trim(New Char() {ControlChars.Lf})
                    GunValue4 = GunValue4.Trim(New Char() {ControlChars.Lf})

                    GunValue1 = GunValue1.Trim(New Char() {CType(ControlChars.CrLf, Char)})
                    GunValue2 = GunValue2.Trim(New Char() {CType(ControlChars.CrLf, Char)})
                    GunValue3 = GunValue3.Trim(New Char() {CType(ControlChars.CrLf, Char)})
                    GunValue4 = GunValue4.Trim(New Char() {CType(ControlChars.CrLf, Char)})

                    Dim xmlreader2 As XmlReader
                    ' The second pass streams the same file and matches elements by name.
                    ' ReadInnerXml returns the element's content as text and moves the reader past
                    ' its end tag, so the later tests in the same pass see the node that follows.
                    ' When whitespace separates the elements, that node has an empty name and
                    ' matches none of the tests.
                    xmlreader2 = New XmlTextReader(Path.Combine(My.Settings.TempFolder, "Extracted", "ConfigFile.xml")) With {.XmlResolver = Nothing}

                    While (xmlreader2.Read())
                        Select Case xmlreader2.NodeType
                            Case XmlNodeType.Element

                                ' The name tests are separate Ifs, not ElseIf, so a name listed
                                ' more than once, as conf_ActiveJobNumber is, just sets the same
                                ' label again.
                                If xmlreader2.Name = "conf_ActiveJobNumber" Then
                                    l_ajn.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_Commissioned_EncoderUsed" Then
                                    l_eu.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_Commissioned_EncoderReverseDirection" Then
                                    l_erd.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_ScaleLineSpeed_100th_m_min" Then
                                    l_sls.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_ScaleProdLength_4th_mm" Then
                                    l_spl.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "InvertRunupOutputEnable" Then
                                    l_iroe.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "SystemUnits" Then
                                    l_su.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_FaultMSOutputPolarity" Then
                                    l_fmsop.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_AlertOutputPolarity" Then
                                    l_aop.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_ReadyOutputPolarity" Then
                                    l_rop.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_UseMultipleJobs" Then
                                    l_umj.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_ActiveJobNumber" Then
                                    l_ajn.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "PatternStopSpeed_100th_m_min" Then
                                    l_pstop.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "MachineStopEnable" Then
                                    l_mse.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "BlockedPhotocellDistance_4th_mm" Then
                                    l_bpd.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "BlockedPhotocellTime_sec" Then
                                    l_bpt.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_ControllerBoardVersion" Then
                                    l_cbv.Text = xmlreader2.ReadInnerXml()
                                End If


                                If xmlreader2.Name = "SystemHasBeenCommissioned" Then
                                    l_hbcommissioned.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "PatternStartSpeed_100th_m_min" Then
                                    l_pstart.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "TriggerQueueMemory" Then
                                    l_tqm.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "RemoteRecallEnable" Then
                                    l_rre.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "AutoStartEnable" Then
                                    l_ase.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "PurgePressurePercent" Then
                                    ' Each editable setting is stored twice, as the new value and
                                    ' as the default, so the two start equal, and the matching
                                    ' changed flags are cleared after the passes. CInt throws on
                                    ' non-numeric inner text, and no Try wraps this pass.
                                    newPPP = CInt(xmlreader2.ReadInnerXml())
                                    defaultPPP = newPPP
                                    ' Option Strict Off allows the Integer to be assigned to Text
                                    ' directly, converting it to its decimal string.
                                    TextBox1.Text = newPPP
                                    TextBox1.Refresh()
                                End If

                                If xmlreader2.Name = "HammerFrequency_10ms" Then
                                    newHS = CInt(xmlreader2.ReadInnerXml())
                                    defaultHS = newHS
                                    ' Only a stored 1 checks RadioButton2; any other number, not
                                    ' just 2, checks RadioButton1.
                                    If newHS = 1 Then ' 1 = standard - default
                                        RadioButton1.Checked = False
                                        RadioButton2.Checked = True
                                    Else
                                        RadioButton1.Checked = True ' 2 = rapid
                                        RadioButton2.Checked = False
                                    End If
                                End If

                                If xmlreader2.Name = "GunCompSampleRate_10_msec" Then
                                    newFES = CInt(xmlreader2.ReadInnerXml())
                                    defaultFES = newFES
                                    ' Only a stored 31 checks RadioButton4; every other value
                                    ' checks RadioButton3.
                                    If newFES = 31 Then
                                        RadioButton3.Checked = False
                                        RadioButton4.Checked = True
                                    Else
                                        RadioButton3.Checked = True
                                        RadioButton4.Checked = False
                                    End If
                                End If

                                If xmlreader2.Name = "conf_OutputFunction1" Then
                                    newOF1 = CInt(xmlreader2.ReadInnerXml())
                                    defaultOF1 = newOF1
                                    ' Only a stored 1 checks RadioButton5; any other value checks
                                    ' RadioButton6.
                                    If newOF1 = 1 Then ' 1 = Ready - Default
                                        RadioButton5.Checked = True
                                        RadioButton6.Checked = False
                                    Else
                                        RadioButton5.Checked = False ' 2 = Alert
                                        RadioButton6.Checked = True
                                    End If
                                End If

                                If xmlreader2.Name = "conf_RemoteJobSelectionPolarity" Then
                                    newRJSP = CInt(xmlreader2.ReadInnerXml())
                                    defaultRJSP = newRJSP
                                    ' Only a stored 0 checks RadioButton7; any other value checks
                                    ' RadioButton8.
                                    If newRJSP = 0 Then ' 0 = Low - Default
                                        RadioButton7.Checked = True
                                        RadioButton8.Checked = False
                                    Else
                                        RadioButton7.Checked = False ' 1 = High
                                        RadioButton8.Checked = True
                                    End If
                                End If

                                ' These settings are read only when the log gave a major version
                                ' of 9 or more. For older or unreadable logs, TextBox3, TextBox4
                                ' and the GTO and remote-recall-save buttons keep what they showed
                                ' before this load.
                                If VersionInteger >= 9 Then

                                    If xmlreader2.Name = "c_ScalingTimeout" Then
                                        newPLST = CInt(xmlreader2.ReadInnerXml())
                                        defaultPLST = newPLST
                                        TextBox3.Text = newPLST
                                        TextBox3.Refresh()
                                    End If

                                    If xmlreader2.Name = "TriggerFilter" Then
                                        ' The / operator divides as floating point, so a stored
                                        ' 250 becomes 2.5 before it is assigned to newTF. The
                                        ' stored number is 100 times the number shown.
                                        newTF = CInt(xmlreader2.ReadInnerXml()) / 100
                                        defaultTF = newTF
                                        TextBox4.Text = newTF
                                        TextBox4.Refresh()
                                    End If

                                    ' Values 0, 1 and 2 each check one button. Any other value
                                    ' checks no button, though it still becomes the default.
                                    If xmlreader2.Name = "c_GTOMode" Then
                                        Dim GTOMode As Integer = CInt(xmlreader2.ReadInnerXml())
                                        defaultGTOMode = GTOMode

                                        If GTOMode = 0 Then
                                            RadioButton9.Checked = True
                                        End If

                                        If GTOMode = 1 Then
                                            RadioButton10.Checked = True
                                        End If

                                        If GTOMode = 2 Then
                                            RadioButton11.Checked = True
                                        End If

                                    End If

                                    If xmlreader2.Name = "c_RemoteRecallSaveEnable" Then
                                        newRRRS = CInt(xmlreader2.ReadInnerXml())
                                        defaultRRRS = newRRRS
                                        If newRRRS = 0 Then
                                            RadioButton12.Checked = True
                                            RadioButton13.Checked = False
                                        Else
                                            RadioButton12.Checked = False
                                            RadioButton13.Checked = True
                                        End If
                                        ' This changed flag is cleared here, and only when the
                                        ' element is read. The other flags are cleared after the
                                        ' passes, whatever the file held.
                                        RRRSchanged = False
                                    End If

                                End If

                                If xmlreader2.Name = "EncoderScale_pulses_per_10m" Then
                                    l_escale.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_RemoteUnitEnablePolarity" Then
                                    l_ruep.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "HasBeenScaled" Then
                                    l_hbscale.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "ScaleMethod" Then
                                    l_sm.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_ActiveJobNumber" Then
                                    l_ajn.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_PN_Panel" Then
                                    l_panelPN.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_SN_Panel" Then
                                    l_panelSN.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_PN_Board" Then
                                    l_boardPN.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_SN_Board" Then
                                    l_boardSN.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_PN_Unit" Then
                                    l_unitPN.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_SN_Unit" Then
                                    l_unitSN.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_USN_Commissioned_Date" Then
                                    l_commDate.Text = xmlreader2.ReadInnerXml()
                                End If

                                If xmlreader2.Name = "conf_FPGAVersion" Then
                                    ' The decimal number in the file is shown as hexadecimal, so
                                    ' 4660 appears as "1234".
                                    l_fpgav.Text = Hex(CInt(xmlreader2.ReadInnerXml()))
                                End If

                        End Select

                    End While

                    xmlreader2.Close()

                    ' tick runs from 1 to 9 as values are taken. SWTint_n holds each channel's
                    ' trigger value and SWTSint_n its size. All of them start at 0, so a job file
                    ' with fewer entries leaves the later channels at 0, which the checks after
                    ' the loop turn into a size of 2000.
                    Dim tick As Integer = 1
                    Dim SWT_node1Found As Boolean = False
                    Dim SWT_node2Found As Boolean = False
                    Dim SWT_ValueFound As Boolean = False
                    Dim SWTint_1 As Integer = 0
                    Dim SWTSint_1 As Integer = 0
                    Dim SWTint_2 As Integer = 0
                    Dim SWTSint_2 As Integer = 0
                    Dim SWTint_3 As Integer = 0
                    Dim SWTSint_3 As Integer = 0
                    Dim SWTint_4 As Integer = 0
                    Dim SWTSint_4 As Integer = 0

                    Dim xmlreader3 As XmlTextReader
                    ' Only ConfigFile.xml was checked for existence above, so a missing
                    ' JobFile253.xml throws once reading starts.
                    xmlreader3 = New XmlTextReader(Path.Combine(My.Settings.TempFolder, "Extracted", "JobFile253.xml")) With {.XmlResolver = Nothing}

                    ' The job file is scanned element by element. Values are taken in a
                    ' fixed order: odd ticks take an r_SquareWaveTrigger text, and even ticks take
                    ' an r_SquareWaveTriggerSize text. Four such pairs fill channels 1 to 4. A
                    ' flag stays set until a value is taken at a matching tick.
                    While xmlreader3.Read()
                        Select Case xmlreader3.NodeType
                            Case XmlNodeType.Element
                                If xmlreader3.Name = "r_SquareWaveTrigger" Then
                                    SWT_node1Found = True
                                End If

                                If xmlreader3.Name = "r_SquareWaveTriggerSize" Then
                                    SWT_node2Found = True
                                End If

                            Case XmlNodeType.Text
                                ' For example, text "1" inside r_SquareWaveTrigger at tick 1 sets
                                ' SWTint_1 to 1, moves tick to 2 and clears both flags. Text "800"
                                ' inside r_SquareWaveTriggerSize then sets SWTSint_1 to 800, and
                                ' tick becomes 3. Value is a String assigned to an Integer, which
                                ' converts implicitly under Option Strict Off, so non-numeric text
                                ' throws.
                                If SWT_node1Found And tick = 1 Then
                                    SWTint_1 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node2Found And tick = 2 Then
                                    SWTSint_1 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node1Found And tick = 3 Then
                                    SWTint_2 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node2Found And tick = 4 Then
                                    SWTSint_2 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node1Found And tick = 5 Then
                                    SWTint_3 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node2Found And tick = 6 Then
                                    SWTSint_3 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node1Found And tick = 7 Then
                                    SWTint_4 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                If SWT_node2Found And tick = 8 Then
                                    SWTSint_4 = xmlreader3.Value
                                    SWT_ValueFound = True
                                End If

                                ' At most one tick matches, so each text node gives at most one
                                ' value. Clearing both flags means the next value needs a fresh
                                ' start tag of the expected kind.
                                If SWT_ValueFound = True Then
                                    tick = tick + 1
                                    SWT_ValueFound = False

                                    SWT_node1Found = False
                                    SWT_node2Found = False
                                End If

                        End Select

                    End While

                    ' A trigger value of 1 checks the channel's box. Any other value leaves the
                    ' box as it was and replaces the size with 2000, which is shown below as 500.
                    If SWTint_1 = 1 Then
                        CheckBox10.Checked = True
                    Else
                        SWTSint_1 = 2000
                    End If
                    If SWTint_2 = 1 Then
                        CheckBox15.Checked = True
                    Else
                        SWTSint_2 = 2000
                    End If
                    If SWTint_3 = 1 Then
                        CheckBox16.Checked = True
                    Else
                        SWTSint_3 = 2000
                    End If
                    If SWTint_4 = 1 Then
                        CheckBox17.Checked = True
                    Else
                        SWTSint_4 = 2000
                    End If

                    ' Sizes are shown divided by 4 and truncated by Int, so 800 shows as 200 and
                    ' 1003 as 250.
                    TextBox2.Text = Int(SWTSint_1 / 4).ToString
                    TextBox5.Text = Int(SWTSint_2 / 4).ToString
                    TextBox6.Text = Int(SWTSint_3 / 4).ToString
                    TextBox7.Text = Int(SWTSint_4 / 4).ToString

                    ' The default and new values start equal to what was loaded, the default in
                    ' the shown units and the new value as stored, four times larger. Together with
                    ' the cleared changed-flags, nothing on the form reads as edited after a load.
                    defaultSWTS_1 = Int(SWTSint_1 / 4)
                    defaultSWTS_2 = Int(SWTSint_2 / 4)
                    defaultSWTS_3 = Int(SWTSint_3 / 4)
                    defaultSWTS_4 = Int(SWTSint_4 / 4)

                    ' The new values stay in stored units, so a size of 800 keeps 800 here while
                    ' its default is 200.
                    newSWTS_1 = SWTSint_1
                    newSWTS_2 = SWTSint_2
                    newSWTS_3 = SWTSint_3
                    newSWTS_4 = SWTSint_4

                    SWTS_1changed = False
                    SWTS_2changed = False
                    SWTS_3changed = False
                    SWTS_4changed = False

                    SWT_1changed = False
                    SWT_2changed = False
                    SWT_3changed = False
                    SWT_4changed = False

                    ' The job file reader is closed only after the loop and the updates above, so
                    ' a throw before this point leaves it open.
                    xmlreader3.Close()

                    ' Known codes are replaced by words, and other text stays as it was. Each If
                    ' tests the text after the one before may have changed it; this works because
                    ' no replacement word equals a later code.
                    If l_eu.Text = "0" Then
                        l_eu.Text = "Unknown"
                    End If
                    If l_eu.Text = "1" Then
                        l_eu.Text = "Single"
                    End If
                    If l_eu.Text = "2" Then
                        l_eu.Text = "Quad"
                    End If
                    If l_eu.Text = "3" Then
                        l_eu.Text = "None(Time)"
                    End If
                    ' Refresh repaints the label at once, while this handler is still running and
                    ' before messages are processed.
                    l_eu.Refresh()

                    If l_su.Text = "0" Then
                        l_su.Text = "Time"
                    End If

                    If l_su.Text = "1" Then
                        l_su.Text = "Metric"
                    End If
                    If l_su.Text = "2" Then
                        l_su.Text = "English"
                    End If
                    l_su.Refresh()

                    ' Scale method codes 0 to 3 become words; any other text is shown unchanged.
                    If l_sm.Text = "0" Then
                        l_sm.Text = "Unscaled"
                    End If

                    If l_sm.Text = "1" Then
                        l_sm.Text = "Value"
                    End If

                    If l_sm.Text = "2" Then
                        l_sm.Text = "Prod-Lngth"
                    End If

                    If l_sm.Text = "3" Then
                        l_sm.Text = "Speed"
                    End If
                    l_sm.Refresh()

                    ' Each flag label shows 0 or 1 as False or True. Any other text, including a
                    ' character taken from the flattened text above, is shown unchanged.
                    If l_t1u.Text = "0" Then
                        l_t1u.Text = "False"
                    End If
                    If l_t1u.Text = "1" Then
                        l_t1u.Text = "True"
                    End If
                    l_t1u.Refresh()

                    If l_t2u.Text = "0" Then
                        l_t2u.Text = "False"
                    End If
                    If l_t2u.Text = "1" Then
                        l_t2u.Text = "True"
                    End If
                    l_t2u.Refresh()

                    If l_t3u.Text = "0" Then
                        l_t3u.Text = "False"
                    End If
                    If l_t3u.Text = "1" Then
                        l_t3u.Text = "True"
                    End If
                    l_t3u.Refresh()

                    If l_t4u.Text = "0" Then
                        l_t4u.Text = "False"
                    End If
                    If l_t4u.Text = "1" Then
                        l_t4u.Text = "True"
                    End If
                    l_t4u.Refresh()

                    If l_t1d.Text = "0" Then
                        l_t1d.Text = "False"
                    End If
                    If l_t1d.Text = "1" Then
                        l_t1d.Text = "True"
                    End If
                    l_t1d.Refresh()

                    If l_t2d.Text = "0" Then
                        l_t2d.Text = "False"
                    End If
                    If l_t2d.Text = "1" Then
                        l_t2d.Text = "True"
                    End If
                    l_t2d.Refresh()

                    If l_t3d.Text = "0" Then
                        l_t3d.Text = "False"
                    End If
                    If l_t3d.Text = "1" Then
                        l_t3d.Text = "True"
                    End If
                    l_t3d.Refresh()

                    If l_t4d.Text = "0" Then
                        l_t4d.Text = "False"
                    End If
                    If l_t4d.Text = "1" Then
                        l_t4d.Text = "True"
                    End If
                    l_t4d.Refresh()

                    If l_a1u.Text = "0" Then
                        l_a1u.Text = "False"
                    End If
                    If l_a1u.Text = "1" Then
                        l_a1u.Text = "True"
                    End If
                    l_a1u.Refresh()

                    If l_a2u.Text = "0" Then
                        l_a2u.Text = "False"
                    End If
                    If l_a2u.Text = "1" Then
                        l_a2u.Text = "True"
                    End If
                    l_a2u.Refresh()

                    If l_a3u.Text = "0" Then
                        l_a3u.Text = "False"
                    End If
                    If l_a3u.Text = "1" Then
                        l_a3u.Text = "True"
                    End If
                    l_a3u.Refresh()

                    If l_a4u.Text = "0" Then
                        l_a4u.Text = "False"
                    End If
                    If l_a4u.Text = "1" Then
                        l_a4u.Text = "True"
                    End If
                    l_a4u.Refresh()

                    If l_erd.Text = "0" Then
                        l_erd.Text = "False"
                    End If
                    If l_erd.Text = "1" Then
                        l_erd.Text = "True"
                    End If
                    l_erd.Refresh()

                    If l_hbscale.Text = "0" Then
                        l_hbscale.Text = "False"
                    End If
                    If l_hbscale.Text = "1" Then
                        l_hbscale.Text = "True"
                    End If
                    l_hbscale.Refresh()

                    If l_iroe.Text = "0" Then
                        l_iroe.Text = "False"
                    End If
                    If l_iroe.Text = "1" Then
                        l_iroe.Text = "True"
                    End If
                    l_iroe.Refresh()

                    If l_hbcommissioned.Text = "0" Then
                        l_hbcommissioned.Text = "False"
                    End If
                    If l_hbcommissioned.Text = "1" Then
                        l_hbcommissioned.Text = "True"
                    End If
                    l_hbcommissioned.Refresh()

                    If l_umj.Text = "0" Then
                        l_umj.Text = "False"
                    End If
                    If l_umj.Text = "1" Then
                        l_umj.Text = "True"
                    End If
                    l_umj.Refresh()

                    If l_ase.Text = "0" Then
                        l_ase.Text = "False"
                    End If
                    If l_ase.Text = "1" Then
                        l_ase.Text = "True"
                    End If
                    l_ase.Refresh()

                    If l_tqm.Text = "0" Then
                        l_tqm.Text = "False"
                    End If
                    If l_tqm.Text = "1" Then
                        l_tqm.Text = "True"
                    End If
                    l_tqm.Refresh()

                    If l_rre.Text = "0" Then
                        l_rre.Text = "False"
                    End If
                    If l_rre.Text = "1" Then
                        l_rre.Text = "True"
                    End If
                    l_rre.Refresh()

                    If l_mse.Text = "0" Then
                        l_mse.Text = "False"
                    End If
                    If l_mse.Text = "1" Then
                        l_mse.Text = "True"
                    End If
                    l_mse.Refresh()


                Else
                    ' Without ConfigFile.xml, neither config pass nor the job file read runs, so
                    ' those labels and settings keep what they showed before. The flag clearing
                    ' and cleanup below still run.
                    MessageBox.Show("There was a problem encountered while reading the *.nor file. Please try again.")
                End If

                ' These flags are cleared on both branches, after the passes have set matching new
                ' and default values, so none of these settings counts as edited right after a
                ' load.
                PPPchanged = False
                HSchanged = False
                FESchanged = False
                OF1changed = False
                RJSPchanged = False
                GTOModechanged = False
                ' Focus goes to the purge pressure box last, after all the label and button
                ' updates above.
                TextBox1.Focus()

                'Delete any left-over files in the c:\temp\extracted folder.
                Dim extractedFiles() As String
                ' Only files directly inside Extracted are deleted, permanently and without the
                ' Recycle Bin, and subfolders are left. GetFiles throws if the folder is missing.
                ' With OnlyErrorDialogs, a file that cannot be deleted shows an error dialog.
                extractedFiles = System.IO.Directory.GetFiles(Path.Combine(My.Settings.TempFolder, "Extracted"))
                For Each foundFile In extractedFiles
                    FileIO.FileSystem.DeleteFile(foundFile, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                        Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                Next

                ' This removes the staged copy from the temp folder; the backup the user picked
                ' stays where it was.
                If fso.FileExists(Path.Combine(My.Settings.TempFolder, NORFileName)) Then
                    FileIO.FileSystem.DeleteFile(Path.Combine(My.Settings.TempFolder, NORFileName), Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                        Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                End If
            Else
                ' A non-.nor pick ends here, before anything is copied, run or deleted.
                MessageBox.Show(OFD.FileName & " is not a valid backup file.", "File open error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub
End Class
