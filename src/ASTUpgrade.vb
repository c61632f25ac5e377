''' <summary>
''' Dialog shown from the Upgrade Info menu, with links for upgrades and updates.
''' </summary>
Public NotInheritable Class ASTUpgrade

    ''' <summary>
    ''' Closing ends the dialog, so ShowDialog in Form1 returns. Disposing it here instead leaves
    ''' Form1 disabled under Mono.
    ''' </summary>
    Private Sub btnUpgradeOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpgradeOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The address here is separate from the label text; keep the two in step.
    ''' </summary>
    Private Sub lnklblEmail_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblEmail.LinkClicked

        ' Call the Process.Start method to open the default
        ' browser with a URL:
        System.Diagnostics.Process.Start("https://spectra30-license.vendor.example")

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Call the Process.Start method to open the default
        ' browser with a URL:
        System.Diagnostics.Process.Start("http://emanuals.vendor.example/adhesives/software/Spectra.html")

    End Sub
End Class
