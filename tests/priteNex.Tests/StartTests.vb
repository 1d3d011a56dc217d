Imports System.Threading

Public Class StartTests
    <Fact>
    Public Sub ProgramStartShowsLoginFormWithItsResources()
        Dim shown As LoginForm1 = Nothing
        Dim icon As Drawing.Icon = Nothing, logo As Drawing.Image = Nothing
        Dim t As New Thread(Sub()
                                Dim app As New Global.priteNex.My.MyApplication()
                                AddHandler app.Startup, Sub()
                                                            UI.Attend()
                                                            Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
                                                            AddHandler tm.Tick, Sub()
                                                                                    Dim f = Application.OpenForms.OfType(Of LoginForm1).FirstOrDefault()
                                                                                    If f IsNot Nothing AndAlso f.Visible Then
                                                                                        shown = f : icon = f.Icon : logo = f.LogoPictureBox.Image
                                                                                        f.Close()
                                                                                    End If
                                                                                End Sub
                                                            tm.Start()
                                                        End Sub
                                app.Run(New String() {})
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Assert.True(t.Join(60000), "the program did not end after its login window closed")
        Assert.NotNull(shown)
        Assert.NotNull(icon)
        Assert.NotNull(logo)
    End Sub
End Class
