''' <summary>
''' Sets a setting to a unique value, runs the application until a half-second timer exits it, then
''' reloads settings to check the value persisted.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub SettingChangedWhileRunningIsSavedAtExit()
        Dim fresh = Guid.NewGuid().ToString()
        My.Settings.companyName = fresh
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 500, .Enabled = True}
        AddHandler timer.Tick, Sub() System.Windows.Forms.Application.Exit()
        My.Application.Run(New String() {})
        My.Settings.Reload()
        Assert.Equal(fresh, My.Settings.companyName)
    End Sub
End Class
