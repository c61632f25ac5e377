''' <summary>
''' Dialog shown from the About this App menu, with the program's title and version.
''' </summary>
Public NotInheritable Class ASTAbout

    ''' <summary>
    ''' The version is read from the assembly, so it follows each build.
    ''' </summary>
    Private Sub ASTAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    ''' <summary>
    ''' Closing ends the dialog, so ShowDialog in Form1 returns.
    ''' </summary>
    Private Sub btnAboutOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAboutOK.Click
        Me.Close()
    End Sub
End Class
