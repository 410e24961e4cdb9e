Public Class AppTests
    <Fact>
    Sub SettingsAreSavedAndReloaded()
        My.Settings.idiom = "eng"
        My.Settings.ruta = "/datos"
        My.Settings.modo = "ver"
        My.Settings.Save()
        My.Settings.idiom = "fra"
        My.Settings.Reload()
        Assert.Equal({"eng", "/datos", "ver"}, {My.Settings.idiom, My.Settings.ruta, My.Settings.modo})
    End Sub
End Class
