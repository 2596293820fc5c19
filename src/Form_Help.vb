''' <summary>
''' Shows the application's title and version when loaded, closes when OK is clicked, and re-enables
''' Form_Main once closed, so the main window can be used again.
''' </summary>
Public Class Form_Help

    Private Sub Form_Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_Title.Text = My.Application.Info.Title
        Label_Version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Closing raises FormClosed, which re-enables Form_Main.
        Me.Close()
    End Sub

    Private Sub Form_Help_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form_Main disabled itself when it opened this window
        Form_Main.Enabled = True
    End Sub

End Class
