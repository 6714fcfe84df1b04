''' <summary>
''' On load, fills the about text box with the program name, the runtime assembly version, an author
''' credit and a web address, one per line.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        aboutText.Text = "MW-WalkGen" & Environment.NewLine & _
            "Version " & My.Application.Info.Version.ToString & Environment.NewLine & _
            "by Alex Example" & Environment.NewLine & _
            "http://www.author.example/mw-tools/"
    End Sub
End Class
