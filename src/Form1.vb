''' <summary>
''' Loads My.Settings into a property grid so settings are editable on screen.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings
    End Sub
End Class
