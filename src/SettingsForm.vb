''' <summary>
''' On load, shows the My.Settings object in SettingsGrid as its selected object.
''' </summary>
Public Class SettingsForm

    Private Sub SettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SettingsGrid.SelectedObject = My.Settings
    End Sub
End Class
