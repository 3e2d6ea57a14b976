''' <summary>
''' Shows the application's major and minor version numbers when the about window loads, and closes
''' the window when OK is pressed.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblVersion.Text = "版本:V" + My.Application.Info.Version.Major.ToString + "." + _
        My.Application.Info.Version.Minor.ToString
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub
End Class
