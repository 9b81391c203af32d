''' <summary>
''' Checks that saved settings come back after a reload. Also checks that the running application
''' shows the settings in its form's grid and saves edits made there when it shuts down.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedSettingsComeBackOnReload()
        Dim font As New Global.System.Drawing.Font("Arial", 12.0!)
        Global.My.Settings.Hora = "07"
        Global.My.Settings.Formadeletra = font
        Global.My.Settings.Save()
        Global.My.Settings.Hora = "08"
        Global.My.Settings.Formadeletra = Nothing
        ' Reload drops the in-memory changes just made and rereads the values saved above.
        Global.My.Settings.Reload()
        Assert.Equal("07", Global.My.Settings.Hora)
        ' Passes only if the reloaded font equals the original by value, since Font compares its
        ' properties.
        Assert.Equal(font, Global.My.Settings.Formadeletra)
    End Sub

    <Fact>
    Public Sub MainFormShowsSettingsAndSavesThemOnExit()
        Dim value = Guid.NewGuid().ToString()
        Dim failure As Exception = Nothing
        ' As in a new process, the save on exit hooks the Shutdown of the application that runs.
        GetType(Global.My.MySettings).GetField("addedHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, False)
        Dim thread As New Threading.Thread(
            Sub()
                Dim idle As EventHandler = Nothing
                ' The handler removes itself, so it runs once after the message loop starts.
                idle = Sub()
                           RemoveHandler Application.Idle, idle
                           Try
                               Dim form = Application.OpenForms(0)
                               Dim grid = DirectCast(form.Controls(0), PropertyGrid)
                               Assert.Same(Global.My.Settings, grid.SelectedObject)
                               Global.My.Settings.Minuto = value
                               form.Close()
                           Catch ex As Exception
                               ' Assertions fail on this worker thread, so the exception is kept
                               ' and rethrown on the test thread.
                               failure = ex
                               Application.Exit()
                           End Try
                       End Sub
                AddHandler Application.Idle, idle
                ' Run blocks until the form closes or Exit is called.
                Global.My.MyProject.Application.Run(New String() {})
            End Sub)
        ' Windows Forms needs an STA thread.
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        ' The timeout keeps a stuck message loop from hanging the test.
        Assert.True(thread.Join(60000))
        If failure IsNot Nothing Then Throw failure
        ' This clears the value in memory, so only the save on exit can make the reload return it.
        Global.My.Settings.Minuto = ""
        Global.My.Settings.Reload()
        Assert.Equal(value, Global.My.Settings.Minuto)
    End Sub
End Class
