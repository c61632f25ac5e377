Imports System.Reflection

''' <summary>
''' Start-up, the menus and the Help dialogs.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' With no file opened, start-up must raise exactly one message box (Session's timer records
    ''' its text), and the tab control and Save item must be disabled.
    ''' </summary>
    <Fact>
    Public Sub Start()
        Session.Run(Sub(s, f)
                        Assert.Equal({"Please open a valid *.nor file to start using this program." & vbCrLf & "Go to 'File > Open .NOR file' to select a file."}, s.Messages)
                        Assert.Equal("Prism for Spectra™ 30", f.Text)
                        Assert.False(f.TabControl1.Enabled)
                        Assert.False(f.SaveToolStripMenuItem.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Session.Run(Sub(s, f)
                        ' Exit disposes the main form within the steps, so Session.RunProgram
                        ' finds it disposed and does not call Close on it.
                        f.ExitToolStripMenuItem.PerformClick()
                        Assert.True(f.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Session.Run(Sub(s, f)
                        Dim about As ASTAbout = Nothing
                        ' Session's timer calls OnDialog while the About dialog is modal, so the
                        ' checks and the OK click happen during the menu click below, which
                        ' assigns about before it is read.
                        s.OnDialog = Sub(d)
                                         about = CType(d, ASTAbout)
                                         ' The expected text is built from the program assembly's
                                         ' own version, so the assertion holds whatever that
                                         ' number is.
                                         Assert.Equal("Version " & GetType(Prism.Form1).Assembly.GetName().Version.ToString(), about.lblVersion.Text)
                                         about.btnAboutOK.PerformClick()
                                     End Sub
                        f.AboutThisAppToolStripMenuItem.PerformClick()
                        Assert.Equal("Spectra™ 30 Prism", about.lblTitle.Text)
                        Assert.False(about.Visible)
                        ' WaitFor pumps messages until the modal dialog has given control back to
                        ' the main form, so the steps end with the form usable.
                        s.WaitFor(Function() f.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub UpgradeInfoShowsItsLinks()
        Session.Run(Sub(s, f)
                        Dim upgrade As ASTUpgrade = Nothing
                        s.OnDialog = Sub(d)
                                         upgrade = CType(d, ASTUpgrade)
                                         upgrade.btnUpgradeOK.PerformClick()
                                     End Sub
                        f.UpgradeInfoToolStripMenuItem.PerformClick()
                        Assert.Equal("https://spectra30-license.vendor.example", upgrade.lnklblEmail.Text)
                        Assert.Equal("http://emanuals.vendor.example/adhesives/software/Spectra.html", upgrade.LinkLabel1.Text)
                        Assert.False(upgrade.Visible)
                        s.WaitFor(Function() f.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub StartIsLoggedOnlyToAnExistingUsageLog()
        Session.Run(Sub(s, f)
                        ' Session's constructor leaves the usage log empty, so after start-up it
                        ' must hold one line; Single throws on zero or several.
                        Dim line = File.ReadAllLines(s.UsageLog).Single()
                        Dim prefix = "Program loaded by " & Environment.UserName & " on "
                        Assert.StartsWith(prefix, line)
                        ' Everything after the prefix must parse as a time within the last minute
                        ' before this check.
                        Assert.InRange(CDate(line.Substring(prefix.Length)), DateTime.Now.AddMinutes(-1), DateTime.Now)
                    End Sub)
        ' With logs:=False the constructor writes no usage log, so start-up must not create the
        ' file.
        Session.Run(Sub(s, f) Assert.False(File.Exists(s.UsageLog)), logs:=False)
    End Sub

    <Fact>
    Public Sub InstallerCreatesTheTempFolders()
        Session.Run(Sub(s, f)
                        ' This folder does not exist yet, so the first click must create both it
                        ' and its Extracted subfolder.
                        Dim temp = Path.Combine(s.Folder, "New", "Temp")
                        Global.Prism.My.MySettings.Default("TempFolder") = temp
                        ' OnClick is protected on Control, so reflection raises the Installer's
                        ' click directly, without a visible button to press.
                        Dim click = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                        click.Invoke(f.Installer, {EventArgs.Empty})
                        Assert.True(Directory.Exists(Path.Combine(temp, "Extracted")))
                        ' The second click must leave this file in place, so a repeated install
                        ' keeps the contents of an existing Extracted folder.
                        File.WriteAllText(Path.Combine(temp, "Extracted", "kept.txt"), "")
                        click.Invoke(f.Installer, {EventArgs.Empty})
                        Assert.True(File.Exists(Path.Combine(temp, "Extracted", "kept.txt")))
                    End Sub)
    End Sub
End Class
