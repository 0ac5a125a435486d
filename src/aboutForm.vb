''' <summary>
''' Shows the product name and the assembly version when the window loads; the OK button closes it.
''' </summary>
Public Class aboutForm

    Private Sub aboutForm_Load() Handles MyBase.Load
        nameLabel.Text = My.Application.Info.ProductName
        versionLabel.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Close_About() Handles okButton.Click
        Me.Close()
    End Sub

End Class
