''' <summary>
''' File > Create .PAT file after changes on the tabs, and the range rules those changes pass.
''' </summary>
Public Class PatchTests

    ''' <summary>
    ''' Every expected packet begins with this prefix, so each assertion below appends the setting
    ''' elements after it and ends with "&lt;/Packet&gt;"; a change to the prefix's element order
    ''' breaks every patch test.
    ''' </summary>
    Private Const Opener = "<Packet><DisableAck></DisableAck><SetData></SetData>"

    ''' <summary>
    ''' The value 75 lies inside the 0 to 100 range that TextBox1_LostFocus accepts, so newPPP
    ''' becomes 75 and the packet holds only the purge pressure element. The test then checks the
    ''' file name, the success message, the temp folder contents and a single patch log line naming
    ''' the current user.
    ''' </summary>
    <Fact>
    Public Sub CreatePatchBesideTheBackup()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        s.Type(f.TextBox1, "75")
                        Assert.Equal(Opener & "<PurgePressurePercent>75</PurgePressurePercent></Packet>", s.CreatePatch())
                        Dim pat = Directory.GetFiles(s.Folder, "*.PAT").Single()
                        ' The name must end with a four-digit group, two two-digit groups
                        ' separated by hyphens, an underscore, another four-digit group and
                        ' ".PAT", after the "Spectra30_1_" prefix.
                        Assert.Matches("Spectra30_1_\d{4}-\d\d-\d\d_\d{4}\.PAT$", pat)
                        Assert.Contains(pat & " was successfully created.", s.Messages)
                        ' Only the generator executable may remain in the temp folder once
                        ' CreatePatch returns, so any intermediate file written there during
                        ' packing has to be gone by then.
                        Assert.Equal({Path.Combine(s.Temp, "BlueDatGenerator.exe")}, Directory.GetFiles(s.Temp))
                        Assert.StartsWith("PAT file created by " & Environment.UserName & " on ", File.ReadAllLines(s.PatchLog).Single())
                    End Sub)
    End Sub

    ''' <summary>
    ''' The generator waits three seconds before running the real one with the same arguments, and
    ''' the same packet must still come back, so the patch step has to wait for the generator to
    ''' finish.
    ''' </summary>
    <Fact>
    Public Sub ASlowPackIsWaitedFor()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        s.Generator("sleep 3", "exec $real ""$@""")
                        s.Type(f.TextBox1, "75")
                        Assert.Equal(Opener & "<PurgePressurePercent>75</PurgePressurePercent></Packet>", s.CreatePatch())
                    End Sub)
    End Sub

    ''' <summary>
    ''' With the generator exiting with status 1, the test clicks Save itself and waits for the
    ''' background thread. The last message must report the failure, no .PAT may appear, and the
    ''' patch log must stay empty.
    ''' </summary>
    <Fact>
    Public Sub AFailedPackIsReported()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        s.Generator("exit 1")
                        s.Type(f.TextBox1, "75")
                        f.SaveToolStripMenuItem.PerformClick()
                        ' PatchThread is not public, so the lookup needs NonPublic and Instance;
                        ' if the field is renamed, GetField returns Nothing and this line fails.
                        Dim saving = CType(GetType(Prism.Form1).GetField("PatchThread", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Threading.Thread)
                        s.WaitFor(Function() Not saving.IsAlive)
                        Assert.Matches("Spectra30_1_.*\.PAT could not be created\.$", s.Messages.Last())
                        Assert.Empty(Directory.GetFiles(s.Folder, "*.PAT"))
                        Assert.Empty(File.ReadAllLines(s.PatchLog))
                    End Sub)
    End Sub

    ''' <summary>
    ''' On a version 9 backup UpdateSettings maps RadioButton2 to 1, RadioButton4 to 31 and
    ''' RadioButton5 to 1. RadioButton7 gives polarity 0, repeated for inputs 0 to 4. For TextBox4,
    ''' an entry of 0.257 is expected to be written as 25.
    ''' </summary>
    <Fact>
    Public Sub SettingsAreWrittenWithTheirEncodings()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        f.RadioButton2.Checked = True
                        f.RadioButton4.Checked = True
                        f.RadioButton5.Checked = True
                        f.RadioButton7.Checked = True
                        f.RadioButton9.Checked = True
                        f.RadioButton12.Checked = True
                        s.Type(f.TextBox3, "60")
                        s.Type(f.TextBox4, "0.257")
                        Assert.Equal(Opener & "<HammerFrequency_10ms>1</HammerFrequency_10ms><GunCompSampleRate_10_msec>31</GunCompSampleRate_10_msec><conf_OutputFunction1>1</conf_OutputFunction1>" & Inputs(0) &
                                     "<c_ScalingTimeout>60</c_ScalingTimeout><TriggerFilter>25</TriggerFilter><c_GTOMode>0</c_GTOMode><c_RemoteRecallSaveEnable>0</c_RemoteRecallSaveEnable></Packet>", s.CreatePatch())
                        ' Each pair is flipped, giving 5, 7, 13 and polarity 1. TextBox3 and
                        ' TextBox4 are not retyped, so 60 and 25 carry over into the second
                        ' packet.
                        f.RadioButton1.Checked = True
                        f.RadioButton3.Checked = True
                        f.RadioButton6.Checked = True
                        f.RadioButton8.Checked = True
                        f.RadioButton10.Checked = True
                        f.RadioButton13.Checked = True
                        Assert.Equal(Opener & "<HammerFrequency_10ms>5</HammerFrequency_10ms><GunCompSampleRate_10_msec>7</GunCompSampleRate_10_msec><conf_OutputFunction1>13</conf_OutputFunction1>" & Inputs(1) &
                                     "<c_ScalingTimeout>60</c_ScalingTimeout><TriggerFilter>25</TriggerFilter><c_GTOMode>1</c_GTOMode><c_RemoteRecallSaveEnable>1</c_RemoteRecallSaveEnable></Packet>", s.CreatePatch())
                    End Sub)
    End Sub

    ''' <summary>
    ''' Below version 9, UpdateSettings maps RadioButton2 to 0. RadioButton9, RadioButton12 and
    ''' CheckBox3 add no elements on this backup, so hammer frequency is the only one written.
    ''' </summary>
    <Fact>
    Public Sub Version8LeavesOutTheNewerSettings()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v8"))
                        f.RadioButton2.Checked = True
                        f.RadioButton9.Checked = True
                        f.RadioButton12.Checked = True
                        f.CheckBox3.Checked = True
                        Assert.Equal(Opener & "<HammerFrequency_10ms>0</HammerFrequency_10ms></Packet>", s.CreatePatch())
                    End Sub)
    End Sub

    ''' <summary>
    ''' Each box resets out-of-range or unparsable input to its default and shows a message.
    ''' TextBox1 accepts 0 to 100 with 50 as the default, TextBox3 accepts 10 to 180 with 30, and
    ''' TextBox4 accepts 0 to 2 with 1. The six expected messages follow the order of the bad
    ''' entries.
    ''' </summary>
    <Fact>
    Public Sub ValuesOutsideTheirRangeAreReset()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        s.Messages.Clear()
                        s.Type(f.TextBox1, "101")
                        Assert.Equal({"50", "50"}, {f.TextBox1.Text, CStr(f.newPPP)})
                        ' "4O" contains a letter O, so Integer.TryParse fails, and the box resets
                        ' to 50 again with a second purge message.
                        s.Type(f.TextBox1, "4O")
                        s.Type(f.TextBox3, "9")
                        Assert.Equal({"30", "30"}, {f.TextBox3.Text, CStr(f.newPLST)})
                        s.Type(f.TextBox4, "2.5")
                        Assert.Equal({"1", "1"}, {f.TextBox4.Text, CStr(f.newTF)})
                        ' "4.5" is rejected for TextBox3 as well as out-of-range values, and "O.5"
                        ' is rejected for TextBox4 like "2.5".
                        s.Type(f.TextBox3, "4.5")
                        s.Type(f.TextBox4, "O.5")
                        Assert.Equal({"30", "1"}, {f.TextBox3.Text, f.TextBox4.Text})
                        Assert.Equal({"Purge pressure percentage must be between 0 and 100.This value will now be reset to the deafult setting.",
                                      "Purge pressure percentage must be between 0 and 100.This value will now be reset to the deafult setting.",
                                      "Product length scale timeout must be between 10 and 180.This value will now be reset to the deafult setting.",
                                      "Trigger filter must be between 0 and 2.This value will now be reset to the deafult setting.",
                                      "Product length scale timeout must be between 10 and 180.This value will now be reset to the deafult setting.",
                                      "Trigger filter must be between 0 and 2.This value will now be reset to the deafult setting."}, s.Messages)
                        ' Empty text turns into the default 30 without adding a message, and
                        ' PLSTchanged is expected to be True at this point.
                        s.Type(f.TextBox3, "")
                        Assert.Equal({"30", "30"}, {f.TextBox3.Text, CStr(f.newPLST)})
                        Assert.True(f.PLSTchanged)
                    End Sub)
    End Sub

    ''' <summary>
    ''' All twelve listed boxes are checked. The expected packet fixes the order of the index
    ''' groups, so the patch must write them in exactly this sequence. Indexes 40 and 58 appear as
    ''' single pairs, and 83 to 86 carry alert type 0.
    ''' </summary>
    <Fact>
    Public Sub MaskedAlertsAreWrittenByIndex()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        For Each box In {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox5, f.CheckBox6, f.CheckBox7, f.CheckBox8, f.CheckBox9, f.CheckBox11, f.CheckBox12, f.CheckBox13, f.CheckBox14}
                            box.Checked = True
                        Next
                        Assert.Equal(Opener & Masked(24, 25, 26, 27) & Masked(70, 71, 72, 73) &
                                     "<Index>40</Index><conf_AlertType>2</conf_AlertType><Index>40</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" &
                                     Masked(42) & Masked(43) & Masked(44) & Masked(61) &
                                     "<Index>58</Index><conf_AlertType>2</conf_AlertType><Index>58</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>" &
                                     Masked(62, 63, 64, 65) & Masked(66, 67, 68, 69) &
                                     "<Index>83</Index><conf_AlertType>0</conf_AlertType><Index>84</Index><conf_AlertType>0</conf_AlertType><Index>85</Index><conf_AlertType>0</conf_AlertType><Index>86</Index><conf_AlertType>0</conf_AlertType>" &
                                     Masked(14, 15, 16, 17) & "</Packet>", s.CreatePatch())
                    End Sub)
    End Sub

    ''' <summary>
    ''' In this expected packet, 300 in TextBox2 is written as 1200, and the reset value 500 in
    ''' TextBox5 and TextBox6 is held as 2000 in newSWTS_2 and newSWTS_3. Channel 2, unchecked,
    ''' writes trigger 0 with no size element.
    ''' </summary>
    <Fact>
    Public Sub SquareWaveTriggersAreWritten()
        Session.Run(Sub(s, f)
                        s.Open(s.Backup("v9"))
                        f.CheckBox10.Checked = True
                        s.Type(f.TextBox2, "300")
                        f.CheckBox16.Checked = False
                        f.CheckBox17.Checked = True
                        s.Messages.Clear()
                        s.Type(f.TextBox5, "10001")
                        s.Type(f.TextBox6, "1O")
                        Assert.Equal({"500", "500"}, {f.TextBox5.Text, f.TextBox6.Text})
                        Assert.Equal({2000, 2000}, {f.newSWTS_2, f.newSWTS_3})
                        Assert.Equal(Enumerable.Repeat("Square wave size must be between 1 and 10000 mmThis value will now be reset to the deafult setting.", 2), s.Messages)
                        Assert.Equal(Opener & "<Channel>0</Channel><r_SquareWaveTrigger>1</r_SquareWaveTrigger><r_SquareWaveTriggerSize>1200</r_SquareWaveTriggerSize>" &
                                     "<Channel>2</Channel><r_SquareWaveTrigger>0</r_SquareWaveTrigger>" &
                                     "<Channel>3</Channel><r_SquareWaveTrigger>1</r_SquareWaveTrigger><r_SquareWaveTriggerSize>2000</r_SquareWaveTriggerSize></Packet>", s.CreatePatch())
                    End Sub)
    End Sub

    ''' <summary>
    ''' Repeats one polarity across inputs 0 to 4, so Inputs(1) gives five Input elements, each
    ''' followed by a polarity of 1.
    ''' </summary>
    Private Shared Function Inputs(polarity As Integer) As String
        Return String.Concat(Enumerable.Range(0, 5).Select(Function(i) $"<Input>{i}</Input><conf_RemoteJobSelectionPolarity>{polarity}</conf_RemoteJobSelectionPolarity>"))
    End Function

    ''' <summary>
    ''' Each index yields two elements, alert type 2 and machine stop 0, and each is preceded by its
    ''' Index element. Masked(42) therefore gives one such pair, and Masked(24, 25, 26, 27) gives
    ''' four pairs in argument order.
    ''' </summary>
    Private Shared Function Masked(ParamArray indexes As Integer()) As String
        Return String.Concat(indexes.Select(Function(i) $"<Index>{i}</Index><conf_AlertType>2</conf_AlertType><Index>{i}</Index><conf_Alert_MachineStop>0</conf_Alert_MachineStop>"))
    End Function
End Class
