''' <summary>
''' Checks that three settings survive Save and Reload, and that starting the application shows them
''' in text boxes and keeps an edit made before its form closes.
''' </summary>
Public Class AppTests
    <Fact>
    Sub SettingsAreSavedAndReloaded()
        My.Settings.idiom = "eng"
        My.Settings.ruta = "/datos"
        My.Settings.modo = "ver"
        My.Settings.Save()
        My.Settings.idiom = "fra"
        ' Reload drops the unsaved fra, so idiom reads back eng.
        My.Settings.Reload()
        Assert.Equal({"eng", "/datos", "ver"}, {My.Settings.idiom, My.Settings.ruta, My.Settings.modo})
    End Sub

    <Fact>
    Sub StartShowsSettingsAndSavesEditOnExit()
        My.Settings.idiom = "esp"
        My.Settings.ruta = "C:/"
        My.Settings.modo = "rep"
        My.Settings.Save()
        Dim shown As String() = Nothing
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub()
                     ' Unhooking first keeps the handler from running on later idle events.
                     RemoveHandler Application.Idle, onIdle
                     Dim form As Form = Application.OpenForms(0)
                     Dim boxes = form.Controls.OfType(Of TextBox)().ToArray()
                     shown = boxes.Select(Function(b) b.Text).ToArray()
                     ' Index 1 is the ruta box, as the esp, C:/, rep order asserted below shows.
                     boxes(1).Text = "/home/datos"
                     form.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        My.MyApplication.Main(New String() {})
        Assert.Equal({"esp", "C:/", "rep"}, shown)
        My.Settings.Reload()
        Assert.Equal({"esp", "/home/datos", "rep"}, {My.Settings.idiom, My.Settings.ruta, My.Settings.modo})
    End Sub
End Class
