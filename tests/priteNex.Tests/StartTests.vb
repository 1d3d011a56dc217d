Imports System.Reflection

Public Class StartTests
    <Fact>
    Public Sub ProgramStartShowsLoginFormWithItsResources()
        Dim shown As Form = Nothing
        ' The application object is created but never run. OnCreateMainForm is invoked by
        ' reflection to do what the framework does at start.
        Dim app As New Global.priteNex.My.MyApplication()
        UI.Run(Sub()
                   ' The program's start: the main form My.Application creates.
                   app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                   ' MainForm and ShutdownStyle are non-public on WindowsFormsApplicationBase, so
                   ' AppMember reads them by reflection.
                   shown = AppMember(app, "MainForm")
                   shown.Show()
               End Sub)
        Assert.IsType(Of LoginForm1)(shown)
        Assert.True(shown.Visible)
        ' A missing resource would leave Icon or the logo image as Nothing.
        Assert.NotNull(shown.Icon)
        Assert.NotNull(CType(shown, LoginForm1).LogoPictureBox.Image)
        ' LoginForm1 closes itself after showing the main window: the program runs on until its last window closes.
        Assert.Equal(ApplicationServices.ShutdownMode.AfterAllFormsClose, AppMember(app, "ShutdownStyle"))
        UI.Run(Sub() shown.Close())
    End Sub

    <Fact>
    Public Sub ImportOldSettingsOpensWhenNoOlderSettingsAreFound()
        Dim dlg As New dlgimportoldsettings
        UI.Run(Sub() dlg.Show())
        Assert.True(dlg.Visible)
        ' With no older settings found, the dialog still opens, with an empty list.
        Assert.Empty(dlg.ListView1.Items)
        UI.Run(Sub() dlg.Close())
    End Sub

    ''' <summary>
    ''' GetProperty is asked of the base type, where these properties are declared. An unknown name
    ''' returns Nothing, and the GetValue call then throws.
    ''' </summary>
    Private Shared Function AppMember(app As Object, name As String) As Object
        Return GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
    End Function
End Class
