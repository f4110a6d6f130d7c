''' <summary>
''' Fills the form with a property grid bound to My.Settings, so application settings can be edited
''' at run time.
''' </summary>
Public Class Form1
    Inherits Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Controls.Add(New PropertyGrid With {.Dock = DockStyle.Fill, .SelectedObject = My.Settings})
    End Sub
End Class
