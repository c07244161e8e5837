''' <summary>
''' Saves the edited resource text as the ResourceFile setting on OK, then closes and shows addonX.
''' </summary>
Public Class formCheck
    Private Sub formCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bOK_Click(sender As Object, e As EventArgs) Handles bOK.Click
        My.Settings.ResourceFile = bResource.Text
        My.Settings.Save()
        Me.Close()
        addonX.Show()
    End Sub
End Class
