Imports System.IO.Compression
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Prism as a user does on this machine: its settings point at folders of the test's own,
''' and a timer on the program's thread answers each message box and file dialog that opens.
''' </summary>
Friend Class Session
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "prism-tests", Guid.NewGuid().ToString("N"))
    Public ReadOnly Temp As String = Path.Combine(Folder, "Temp")
    Public ReadOnly UsageLog As String = Path.Combine(Folder, "Share", "Usage.txt")
    Public ReadOnly PatchLog As String = Path.Combine(Folder, "Share", "Patches.txt")
    ''' <summary>The text of each message box, in the order they opened.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>What the file dialog is answered with.</summary>
    Public FileToOpen As String
    ''' <summary>Answers a modal form that is neither a message box nor a file dialog.</summary>
    Public OnDialog As Action(Of Form)
    Public Form As Prism.Form1

    Private ReadOnly timer As New System.Windows.Forms.Timer With {.Interval = 100}
    Private ReadOnly answered As New HashSet(Of Form)

    ''' <summary>
    ''' Starts the program through its generated Main on a thread of its own, with a new session,
    ''' and hands its main form, once shown and enabled, to the user's steps. The form is closed
    ''' after them, which ends the program.
    ''' </summary>
    Public Shared Sub Run(steps As Action(Of Session, Prism.Form1), Optional logs As Boolean = True)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Using s As New Session(logs)
                                        s.RunProgram(steps)
                                    End Using
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The program did not end.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub RunProgram(steps As Action(Of Session, Prism.Form1))
        Dim caught As Exception = Nothing
        Dim look As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler look.Tick, Sub()
                                  Form = Application.OpenForms.OfType(Of Prism.Form1)().FirstOrDefault(Function(f) Not f.InvokeRequired)
                                  If Form Is Nothing OrElse Not Form.Visible OrElse Not Form.Enabled Then Return
                                  look.Dispose()
                                  Try
                                      steps(Me, Form)
                                  Catch ex As Exception
                                      caught = ex
                                  Finally
                                      If Not Form.IsDisposed Then Form.Close()
                                  End Try
                              End Sub
        look.Start()
        Global.Prism.My.MyApplication.Main(New String() {})
        If caught IsNot Nothing Then ExceptionDispatchInfo.Capture(caught).Throw()
    End Sub

    Private Sub New(logs As Boolean)
        Directory.CreateDirectory(Path.Combine(Temp, "Extracted"))
        Directory.CreateDirectory(Path.GetDirectoryName(UsageLog))
        If logs Then
            File.WriteAllText(UsageLog, "")
            File.WriteAllText(PatchLog, "")
        End If
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlueDatGenerator.exe"), Path.Combine(Temp, "BlueDatGenerator.exe"))
        Global.Prism.My.MySettings.Default("TempFolder") = Temp
        Global.Prism.My.MySettings.Default("UsageLogFile") = UsageLog
        Global.Prism.My.MySettings.Default("PatchLogFile") = PatchLog
        ' BlueDatGenerator starts only when the current folder is the one it runs in.
        Environment.CurrentDirectory = Temp
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    ''' <summary>
    ''' Makes a backup from the sample files of the given version, beside the test's folders;
    ''' config, when given, rewrites ConfigFile.xml, and Nothing from it leaves the file out.
    ''' </summary>
    Public Function Backup(version As String, Optional config As Func(Of String, String) = Nothing) As String
        Dim data = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim nor = Path.Combine(Folder, "Unit.nor")
        Using archive = ZipFile.Open(nor, ZipArchiveMode.Create)
            For Each f In Directory.GetFiles(data).Concat(Directory.GetFiles(Path.Combine(data, version)))
                Dim text = File.ReadAllText(f)
                If config IsNot Nothing AndAlso Path.GetFileName(f) = "ConfigFile.xml" Then text = config(text)
                If text Is Nothing Then Continue For
                Using writer As New StreamWriter(archive.CreateEntry(Path.GetFileName(f)).Open())
                    writer.Write(text)
                End Using
            Next
        End Using
        Return nor
    End Function

    ''' <summary>
    ''' Puts a shell script with the given lines in place of BlueDatGenerator.exe; $real in them
    ''' runs the stand-in itself.
    ''' </summary>
    Public Sub Generator(ParamArray lines As String())
        Dim script = Path.Combine(Temp, "BlueDatGenerator.exe")
        Dim real = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlueDatGenerator.exe")
        File.WriteAllText(script, String.Join(vbLf, {"#!/bin/sh", "real=""mono " & real & """"}.Concat(lines)) & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
    End Sub

    ''' <summary>
    ''' File > Open .NOR file with the given file chosen in the dialog.
    ''' </summary>
    Public Sub Open(file As String)
        FileToOpen = file
        Form.OpenToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Types text into a box and leaves it, as a user does.
    ''' </summary>
    Public Sub Type(box As TextBox, text As String)
        Form.TabControl1.SelectedTab = CType(box.Parent, TabPage)
        box.Focus()
        box.Text = text
        Form.TabControl1.Focus()
    End Sub

    ''' <summary>
    ''' File > Create .PAT file; returns the patch inside the .PAT that lands beside the backup
    ''' once the patch log has a new line. Earlier patches there are deleted first: a patch is
    ''' named by the minute, so two of one session may land under two names.
    ''' </summary>
    Public Function CreatePatch() As String
        Dim logged = File.ReadAllLines(PatchLog).Length
        For Each earlier In Directory.GetFiles(Folder, "Spectra30_1_*.PAT")
            File.Delete(earlier)
        Next
        Form.SaveToolStripMenuItem.PerformClick()
        WaitFor(Function() File.ReadAllLines(PatchLog).Length > logged)
        Dim pat = Directory.GetFiles(Folder, "Spectra30_1_*.PAT").Single()
        Using archive = ZipFile.OpenRead(pat), reader As New StreamReader(archive.GetEntry("Patch.xml").Open())
            Return reader.ReadToEnd().Trim()
        End Using
    End Function

    ''' <summary>
    ''' Keeps the form's thread answering until the condition holds.
    ''' </summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(30)
        Do Until condition()
            If DateTime.Now > deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(50)
        Loop
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not answered.Add(f) Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                f.BeginInvoke(Sub() f.DialogResult = DialogResult.OK)
            ElseIf f.GetType().DeclaringType Is GetType(CommonDialog) Then
                Controls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileToOpen
                Controls(f).OfType(Of Button)().First(Function(b) b.Text.Contains("Open")).PerformClick()
            Else
                OnDialog(f)
            End If
        Next
    End Sub

    Private Shared Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub
End Class
