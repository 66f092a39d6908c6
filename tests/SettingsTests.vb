Imports Xunit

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
End Class
