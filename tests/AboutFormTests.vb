Imports Timepiece

Public Class AboutFormTests

    <Fact>
    Public Sub About_shows_the_built_version_and_OK_closes_it()
        Dim about As New aboutForm
        about.Show()
        ' Contains is used rather than Equal because the label puts "Version " before the number.
        Assert.Contains(GetType(aboutForm).Assembly.GetName().Version.ToString, about.versionLabel.Text)
        Click(about.okButton)
        ' Closing a modeless, shown form disposes it, so IsDisposed proves that OK closed the
        ' window.
        Assert.True(about.IsDisposed)
    End Sub

End Class
