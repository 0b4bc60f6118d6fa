' The settings window: My.Settings for editing, saved when it closes.
Public Class Settings

    Private Sub Settings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SettingsGrid.SelectedObject = My.Settings
    End Sub

    ' The saved settings are in force from the next start.
    Private Sub Settings_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        My.Settings.madeSettings = True
        My.Settings.Save()
        ' Under Mono a dialog keeps the window that owned it and builds its next window on it,
        ' even after that owner closed.
        Owner = Nothing
    End Sub

End Class
