' Builds a settings patch from the form's state and turns it into a dated .PAT file.
' CreateXMLPatch reads each change flag and its new value, turns every flagged setting into an XML
' fragment, and joins the fragments into one Packet line in Patch.xml in the TempFolder setting.
' It then runs the external generator on that file and waits for it to finish. It copies the
' output to DirName, removes both temporary files, and appends a line to the patch log. The
' form-level fields PatchWriter and PatchThread are shared with the rest of the form, and the
' method ends by aborting PatchThread.
Imports System.IO
Imports System.Threading
Imports System.Xml
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CreateXMLPatch reads the Checked state of these two buttons only when RRRSchanged is set.
    ''' </summary>
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' CheckBox10, CheckBox15, CheckBox16 and CheckBox17 switch the square wave trigger on channels
    ''' 0, 1, 2 and 3 respectively in the patch.
    ''' </summary>
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' A new writer is created and closed within each CreateXMLPatch call, and nothing in this file
    ''' reads it between calls.
    ''' </summary>
    Dim PatchWriter As StreamWriter
    ''' <summary>
    ''' CreateXMLPatch calls Abort on this field as its last step, so it must hold a thread by then;
    ''' otherwise a NullReferenceException is raised after the log has been written.
    ''' </summary>
    Dim PatchThread As Thread
    ''' <summary>
    ''' Writes only the flagged settings into Patch.xml in the TempFolder setting, runs the
    ''' generator on it, copies the dated result to DirName, deletes both temp files and logs the
    ''' creation. The changed flags are read here but never cleared, so calling it again resends
    ''' the same changes.
    ''' </summary>
    Public Sub CreateXMLPatch()
        Dim NowDate As Date
        Dim NameYR, NameMo, NameDay, NameHr, NameMin, BuildName, Arguments, FName, FromFile, ToPath, WhoIsIt, AppendText As String
        Dim CLine, CLinePPP, CLinePLST, CLineRJSP As String
        Dim CLineRRRS As String = ""
        Dim CLineTF, CLinegto As String
        Dim CLinehs, CLinefes, CLineof1 As String
        Dim CLinecb1, CLinecb2, CLinecb3, CLinecb5, CLinecb6, CLinecb7, CLinecb8, CLinecb9, CLinecb11, CLinecb12, CLinecb13, CLinecb14 As String
        Dim p As Process
        Dim SWTline1, SWTline2, SWTline3, SWTline4 As String
        Dim CLineEnd As String
        ' The packet opens with empty DisableAck and SetData elements, and every later fragment
        ' becomes a sibling inside Packet. Where a value targets a slot, an Index, Input or
        ' Channel element is written directly before it.
        CLine = "<Packet><DisableAck></DisableAck><SetData></SetData>"
        ' Every setting follows the same pattern: when its flag is set, it gets an element holding
        ' the new value's ToString; otherwise it gets an empty string, so the final concatenation
        ' adds nothing for it.
        If Me.PPPchanged Then
            CLinePPP = "<PurgePressurePercent>" & Me.newPPP.ToString & "</PurgePressurePercent>"
        Else : CLinePPP = ""
        End If
        If Me.HSchanged Then
            CLinehs = "<HammerFrequency_10ms>" & Me.newHS.ToString & "</HammerFrequency_10ms>"
        Else
            CLinehs = ""
        End If
        If Me.FESchanged Then
            CLinefes = "<GunCompSampleRate_10_msec>" & Me.newFES.ToString & "</GunCompSampleRate_10_msec>"
        Else
            CLinefes = ""
        End If
        If Me.OF1changed Then
            CLineof1 = "<conf_OutputFunction1>" & Me.newOF1.ToString & "</conf_OutputFunction1>"
        Else
            CLineof1 = ""
        End If
        If Me.RJSPchanged Then
            ' One polarity value is sent to five inputs, 0 through 4, as five Input/value pairs,
            ' ten elements in all.
            CLineRJSP = "<Input>0</Input><conf_RemoteJobSelectionPolarity>" & Me.newRJSP.ToString & "</conf_RemoteJobSelectionPolarity>" & "<Input>1</Input><conf_RemoteJobSelectionPolarity>" & Me.newRJSP.ToString & "</conf_RemoteJobSelectionPolarity>" & "<Input>2</Input><conf_RemoteJobSelectionPolarity>" & Me.newRJSP.ToString & "</conf_RemoteJobSelectionPolarity>" & "<Input>3</Input><conf_RemoteJobSelectionPolarity>" & Me.newRJSP.ToString & "</conf_RemoteJobSelectionPolarity>" & "<Input>4</Input><conf_RemoteJobSelectionPolarity>" & Me.newRJSP.ToString & "</conf_RemoteJobSelectionPolarity>"
        Else
            CLineRJSP = ""
        End If
        If Me.PLSTchanged Then
            CLinePLST = "<c_ScalingTimeout>" & Me.newPLST.ToString & "</c_ScalingTimeout>"
        Else
            CLinePLST = ""
        End If
        If Me.TFchanged Then
            ' The filter value is scaled by 100 and then truncated by Int, so 0.125 becomes 12.5
            ' and is sent as 12. Int rounds toward negative infinity, so -0.125 would be sent as
            ' -13.
            CLineTF = "<TriggerFilter>" & Int(Me.newTF * 100).ToString & "</TriggerFilter>"
        Else : CLineTF = ""
        End If
        If Me.GTOModechanged Then
            CLinegto = "<c_GTOMode>" & Me.newGTOMode.ToString & "</c_GTOMode>"
        Else
            CLinegto = ""
        End If
        If Me.CB1changed Then
            ' The same alert type goes to four consecutive indices, 24 to 27, and each index also
            ' gets MachineStop forced to 0. Because every value element is paired with its own
            ' Index element, each index number appears twice.
            CLinecb1 = "<Index>24</Index><conf_AlertType>" & Me.Alert01.ToString & "</conf_AlertType>" _
                    & "<Index>24</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                    & "<Index>25</Index><conf_AlertType>" & Me.Alert01.ToString & "</conf_AlertType>" _
                    & "<Index>25</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                    & "<Index>26</Index><conf_AlertType>" & Me.Alert01.ToString & "</conf_AlertType>" _
                    & "<Index>26</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                    & "<Index>27</Index><conf_AlertType>" & Me.Alert01.ToString & "</conf_AlertType>" _
                    & "<Index>27</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
        Else
            CLinecb1 = ""
        End If
        If Me.CB2changed Then
            CLinecb2 = "<Index>70</Index><conf_AlertType>" & Me.Alert02.ToString & "</conf_AlertType>" _
                              & "<Index>70</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>71</Index><conf_AlertType>" & Me.Alert02.ToString & "</conf_AlertType>" _
                              & "<Index>71</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>72</Index><conf_AlertType>" & Me.Alert02.ToString & "</conf_AlertType>" _
                              & "<Index>72</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>73</Index><conf_AlertType>" & Me.Alert02.ToString & "</conf_AlertType>" _
                              & "<Index>73</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
        Else
            CLinecb2 = ""
        End If
        If Me.CB3changed Then
            CLinecb3 = "<Index>14</Index><conf_AlertType>" & Me.Alert13.ToString & "</conf_AlertType>" _
                              & "<Index>14</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>15</Index><conf_AlertType>" & Me.Alert13.ToString & "</conf_AlertType>" _
                              & "<Index>15</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>16</Index><conf_AlertType>" & Me.Alert13.ToString & "</conf_AlertType>" _
                              & "<Index>16</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>17</Index><conf_AlertType>" & Me.Alert13.ToString & "</conf_AlertType>" _
                              & "<Index>17</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
        Else
            CLinecb3 = ""
        End If
        If Me.CB5changed Then
            ' Unlike most alert blocks, CB5 and CB13 take MachineStop from a separate value
            ' (Alert05ms or Alert10ms) instead of a fixed 0, and each writes a single index.
            CLinecb5 = "<Index>40</Index><conf_AlertType>" & Me.Alert05.ToString & "</conf_AlertType>" _
                              & "<Index>40</Index><conf_Alert_MachineStop>" & Me.Alert05ms.ToString & "</conf_Alert_MachineStop>"
            'Index 40 is engine over heat
            'Index 41 is Boom overheat
        Else
            CLinecb5 = ""
        End If
        If Me.CB6changed Then
            CLinecb6 = "<Index>42</Index><conf_AlertType>" & Me.Alert06.ToString & "</conf_AlertType>" _
                              & "<Index>42</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
        Else
            CLinecb6 = ""
        End If
        If Me.CB7changed Then
            CLinecb7 = "<Index>43</Index><conf_AlertType>" & Me.Alert07.ToString & "</conf_AlertType>" _
                              & "<Index>43</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
            'Index 42 is Under pressure
            'Index 43 is Over pressure
        Else
            CLinecb7 = ""
        End If
        If Me.CB9changed Then
            ' Only index 61 is written here.
            CLinecb9 = "<Index>61</Index><conf_AlertType>" & Me.Alert09.ToString & "</conf_AlertType>" _
                              & "<Index>61</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"

            'Index 60 is flow too high whenever we change it 
            'Index 61 is flow stage too low
        Else
            CLinecb9 = ""
        End If
        If Me.CB11changed Then
            ' The checkbox and alert numbers differ in this block and the next: CB11 sends Alert12
            ' to indices 66 to 69, and CB12 sends Alert11 to indices 62 to 65.
            CLinecb11 = "<Index>66</Index><conf_AlertType>" & Me.Alert12.ToString & "</conf_AlertType>" _
                              & "<Index>66</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>67</Index><conf_AlertType>" & Me.Alert12.ToString & "</conf_AlertType>" _
                              & "<Index>67</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>68</Index><conf_AlertType>" & Me.Alert12.ToString & "</conf_AlertType>" _
                              & "<Index>68</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>69</Index><conf_AlertType>" & Me.Alert12.ToString & "</conf_AlertType>" _
                              & "<Index>69</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
            'Index 66 is motor too hot
            'Index 67 is hammer drive overheat
            'Index 68 is pressure group too hot
            'Index 69 is setting group temp too high
        Else
            CLinecb11 = ""
        End If
        If Me.CB12changed Then
            CLinecb12 = "<Index>62</Index><conf_AlertType>" & Me.Alert11.ToString & "</conf_AlertType>" _
                              & "<Index>62</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>63</Index><conf_AlertType>" & Me.Alert11.ToString & "</conf_AlertType>" _
                              & "<Index>63</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>64</Index><conf_AlertType>" & Me.Alert11.ToString & "</conf_AlertType>" _
                              & "<Index>64</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" _
                              & "<Index>65</Index><conf_AlertType>" & Me.Alert11.ToString & "</conf_AlertType>" _
                              & "<Index>65</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
            'Index 62 is pressure too high
            'Index 63 is pressure too low
            'Index 64 is Boost Pressure Regulation Failure
            'Index 65 is Boost Pressure too high
        Else
            CLinecb12 = ""
        End If
        If Me.CB13changed Then
            CLinecb13 = "<Index>58</Index><conf_AlertType>" & Me.Alert10.ToString & "</conf_AlertType>" _
                              & "<Index>58</Index><conf_Alert_MachineStop>" & Me.Alert10ms.ToString & "</conf_Alert_MachineStop>"
            'Index 58 is temp too high
            'Index 59 is temp not reached
        Else
            CLinecb13 = ""
        End If
        If Me.CB14changed Then
            CLinecb14 = "<Index>44</Index><conf_AlertType>" & Me.Alert08.ToString & "</conf_AlertType>" _
                              & "<Index>44</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"
            'Index 44 is machine temp within tolerance
        Else
            CLinecb14 = ""
        End If
        If Me.CB8changed Then
            ' This block writes only conf_AlertType for indices 83 to 86, with no MachineStop
            ' element.
            CLinecb8 = "<Index>83</Index><conf_AlertType>" & Me.Alert14.ToString & "</conf_AlertType>" _
                              & "<Index>84</Index><conf_AlertType>" & Me.Alert14.ToString & "</conf_AlertType>" _
                              & "<Index>85</Index><conf_AlertType>" & Me.Alert14.ToString & "</conf_AlertType>" _
                              & "<Index>86</Index><conf_AlertType>" & Me.Alert14.ToString & "</conf_AlertType>"
            'Index 83-86 are Amplifier, material inventory low
        Else
            CLinecb8 = ""
        End If
        CLineEnd = "</Packet>"
        If Me.RRRSchanged Then
            ' Disable writes 1 and enable writes 0. If neither button is checked, CLineRRRS stays
            ' empty from its declaration. If both were checked, enable would win because it is
            ' tested last.
            If Me.RadioButton13.Checked Then 'disable
                CLineRRRS = "<c_RemoteRecallSaveEnable>1</c_RemoteRecallSaveEnable>"
            End If
            If Me.RadioButton12.Checked Then 'enable
                CLineRRRS = "<c_RemoteRecallSaveEnable>0</c_RemoteRecallSaveEnable>"
            End If
        Else
            CLineRRRS = ""
        End If

        ' A change to either the enable flag or the size flag rewrites the channel's full state.
        ' Or evaluates both flags. The size element is included only while the channel's checkbox
        ' is checked; an unchecked box sends only the trigger off.
        If Me.SWT_1changed Or SWTS_1changed Then
            If Me.CheckBox10.Checked Then
                SWTline1 = "<Channel>0</Channel>" & "<r_SquareWaveTrigger>1</r_SquareWaveTrigger><r_SquareWaveTriggerSize>" & Me.newSWTS_1.ToString & "</r_SquareWaveTriggerSize>"
            Else
                SWTline1 = "<Channel>0</Channel>" & "<r_SquareWaveTrigger>0</r_SquareWaveTrigger>"
            End If
        Else : SWTline1 = ""
        End If
        If Me.SWT_2changed Or SWTS_2changed Then
            If Me.CheckBox15.Checked Then
                SWTline2 = "<Channel>1</Channel>" & "<r_SquareWaveTrigger>1</r_SquareWaveTrigger><r_SquareWaveTriggerSize>" & Me.newSWTS_2.ToString & "</r_SquareWaveTriggerSize>"
            Else
                SWTline2 = "<Channel>1</Channel>" & "<r_SquareWaveTrigger>0</r_SquareWaveTrigger>"
            End If
        Else : SWTline2 = ""
        End If
        If Me.SWT_3changed Or SWTS_3changed Then
            If Me.CheckBox16.Checked Then
                SWTline3 = "<Channel>2</Channel>" & "<r_SquareWaveTrigger>1</r_SquareWaveTrigger><r_SquareWaveTriggerSize>" & Me.newSWTS_3.ToString & "</r_SquareWaveTriggerSize>"
            Else
                SWTline3 = "<Channel>2</Channel>" & "<r_SquareWaveTrigger>0</r_SquareWaveTrigger>"
            End If
        Else : SWTline3 = ""
        End If
        If Me.SWT_4changed Or SWTS_4changed Then
            If Me.CheckBox17.Checked Then
                SWTline4 = "<Channel>3</Channel>" & "<r_SquareWaveTrigger>1</r_SquareWaveTrigger><r_SquareWaveTriggerSize>" & Me.newSWTS_4.ToString & "</r_SquareWaveTriggerSize>"
            Else
                SWTline4 = "<Channel>3</Channel>" & "<r_SquareWaveTrigger>0</r_SquareWaveTrigger>"
            End If
        Else : SWTline4 = ""
        End If

        ' The generator runs in the TempFolder setting and reads Patch.xml by relative name, so this
        ' path and the working directory must change together. Any earlier Patch.xml is overwritten.
        PatchWriter = New StreamWriter(Path.Combine(My.Settings.TempFolder, "Patch.xml"))
        'Version Integer greater than 3.0.0.6, it is 3.0.0.9
        If VersionInteger >= 9 Then
            ' Fragments appear in the file in this concatenation order, not the order they were
            ' built in; for example, CB14 comes before CB9 and CB3 comes near the end.
            PatchWriter.WriteLine(CLine & CLinePPP & CLinehs & CLinefes _
                           & CLineof1 & CLineRJSP & CLinePLST & CLineTF & CLinegto _
                           & CLinecb1 & CLinecb2 & CLinecb5 & CLinecb6 & CLinecb7 _
                           & CLinecb14 & CLinecb9 & CLinecb13 & CLinecb12 & CLinecb11 _
                           & CLinecb8 & CLinecb3 & CLineRRRS _
                           & SWTline1 & SWTline2 & SWTline3 & SWTline4 & CLineEnd)
        Else
            ' The older branch sends only these nine fragments. Changes flagged for PLST, TF, GTO
            ' mode, CB3, CB8, CB11 to CB14, remote recall/save or the square wave channels are
            ' left out of the patch without notice.
            PatchWriter.WriteLine(CLine & CLinePPP & CLinehs & CLinefes _
                           & CLineof1 & CLineRJSP & CLinecb1 & CLinecb2 & CLinecb5 _
                           & CLinecb6 & CLinecb7 & CLinecb9 & CLineEnd)
        End If
        ' Closing flushes the writer, so Patch.xml is complete on disk before the generator reads
        ' it.
        PatchWriter.Close()
        ToPath = DirName
        WhoIsIt = My.User.Name
        Dim locUserName As Integer = WhoIsIt.LastIndexOf("\")
        Dim UserNameOnly = WhoIsIt.Substring(locUserName + 1)
        NowDate = Date.Now
        NameYR = NowDate.Year.ToString
        NameMo = NowDate.Month.ToString
        ' Each date and time part is zero-padded to two digits, so month 3 becomes 03 and hour 9
        ' becomes 09. This keeps the file name a fixed width.
        If NameMo.Length = 1 Then
            NameMo = "0" & NameMo
        End If
        NameDay = NowDate.Day.ToString
        If NameDay.Length = 1 Then
            NameDay = "0" & NameDay
        End If
        NameHr = NowDate.Hour.ToString
        If NameHr.Length = 1 Then
            NameHr = "0" & NameHr
        End If
        NameMin = NowDate.Minute.ToString
        If NameMin.Length = 1 Then
            NameMin = "0" & NameMin
        End If
        ' The name has minute resolution only, so two patches built in the same minute get the
        ' same name.
        BuildName = "Spectra30_1_" & NameYR & "-" & NameMo & "-" & NameDay & "_" & NameHr & NameMin & ".PAT"
        p = New Process()
        Arguments = "Patch.xml "
        FName = Path.Combine(ToPath, BuildName)
        FromFile = Path.Combine(My.Settings.TempFolder, BuildName)
        Dim startInfo As New ProcessStartInfo()
        startInfo.WorkingDirectory = My.Settings.TempFolder
        startInfo.FileName = "BlueDatGenerator.exe"
        ' The leading space and the trailing space in Arguments give the command line " -P
        ' Patch.xml " followed by the full output path in the temp folder.
        startInfo.Arguments = " -P " & Arguments & FromFile
        startInfo.WindowStyle = ProcessWindowStyle.Hidden
        p.StartInfo = startInfo
        ' The generator is waited for, so its output is checked for only once it has finished.
        p.Start()
        ' WaitForExit has no timeout, so the calling thread blocks for as long as the generator
        ' runs.
        p.WaitForExit()
        ' Close frees the process handle only; the generator has already exited by this point.
        p.Close()

        Dim fso As Object
        ' FileSystemObject is created by late binding, so its FileExists and CopyFile calls are
        ' resolved at run time and need Option Strict Off.
        fso = CreateObject("Scripting.FileSystemObject")

        ' The copy happens only if the generator has produced its output file.
        If fso.FileExists(FromFile) Then
            fso.CopyFile(FromFile, FName)
            MsgBox(FName & " was successfully created.", , "Patch file successfully created")
        Else
            MsgBox(FName & " could not be created.", , "Patch file not created")
        End If

        ' The calling thread pauses three seconds before the cleanup below.
        Thread.Sleep(3000)
        ' DeletePermanently skips the recycle bin, and OnlyErrorDialogs shows a dialog only if the
        ' delete fails.
        If fso.FileExists(Path.Combine(My.Settings.TempFolder, "Patch.xml")) Then
            FileIO.FileSystem.DeleteFile(Path.Combine(My.Settings.TempFolder, "Patch.xml"), FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        End If
        If fso.FileExists(FromFile) Then
            ' Only the temp-folder copy of the .PAT file is removed; the copy at FName stays.
            FileIO.FileSystem.DeleteFile(FromFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        End If

        ' The log line is appended only when the patch reached its destination and the shared log
        ' file already exists; this code never creates it. NowDate is the same moment used in the
        ' file name.
        AppendText = "PAT file created by " & UserNameOnly & " on " & NowDate
        ' And evaluates both File.Exists calls, and both must return True before anything is
        ' appended.
        If System.IO.File.Exists(My.Settings.PatchLogFile) And System.IO.File.Exists(FName) Then
            Dim sw As StreamWriter
            ' File.AppendText opens the existing log positioned at its end, so earlier entries are
            ' kept.
            sw = File.AppendText(My.Settings.PatchLogFile)
            sw.WriteLine(AppendText)
            sw.Close()

        End If
        PatchThread.Abort()
    End Sub

    Private Sub AboutThisAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutThisAppToolStripMenuItem.Click
        ' ShowDialog opens the About form modally and returns only once it is closed.
        Dim f As New ASTAbout()
        f.ShowDialog()
    End Sub
End Class
