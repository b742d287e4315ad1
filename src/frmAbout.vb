''' <summary>
''' Shows an about dialog whose four link labels each open a fixed web address through
''' Process.Start, while the close button dismisses the form; the handlers share no state.
''' </summary>
Public Class frmAbout
    Private Sub linkPelmeTor_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkPelmeTor.LinkClicked
        Process.Start("https://www.author-site.example/")
    End Sub

    Private Sub linkFB_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkFB.LinkClicked
        Process.Start("https://fb.com/sample.author")
    End Sub

    Private Sub linkTwitter_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkTwitter.LinkClicked
        Process.Start("https://twitter.com/SampleAuthorOfficial")
    End Sub

    Private Sub linkIG_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkIG.LinkClicked
        Process.Start("https://instagram.com/sample_author")
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closing a form shown without a dialog disposes it, so the next frmAbout.Show builds a
        ' fresh default instance.
        Me.Close()
    End Sub
End Class
