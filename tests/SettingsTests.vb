''' <summary>
''' Checks that settings survive persistence by writing fresh GUID strings, saving them either with
''' Save or through the application's protected OnShutdown (invoked via reflection), then
''' overwriting with "changed" and calling Reload. A passing test shows the value came back from
''' stored settings, not from memory.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedValuesComeBackOnReload()
        Dim contacts = Guid.NewGuid().ToString()
        Dim last = Guid.NewGuid().ToString()
        My.Settings.contacts = contacts
        My.Settings.onehundredfive = last
        My.Settings.Save()

        My.Settings.contacts = "changed"
        My.Settings.onehundredfive = "changed"
        My.Settings.Reload()

        Assert.Equal(contacts, My.Settings.contacts)
        Assert.Equal(last, My.Settings.onehundredfive)
    End Sub

    <Fact>
    Public Sub ShutdownSavesValues()
        Dim value = Guid.NewGuid().ToString()
        My.Settings.one = value

        GetType(WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)

        My.Settings.one = "changed"
        My.Settings.Reload()
        Assert.Equal(value, My.Settings.one)
    End Sub
End Class
