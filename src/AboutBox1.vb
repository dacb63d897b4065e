''' <summary>
''' The About window, opened from Help in Form1. It shows the program's name and version, and OK
''' closes it.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'shows the version of the program
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Close()
    End Sub

End Class
