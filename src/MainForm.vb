''' <summary>
''' On load, binds the property grid directly to the live My.Settings instance.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SettingsGrid.SelectedObject = My.Settings
    End Sub
End Class
