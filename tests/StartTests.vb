''' <summary>
''' Tests the application class at startup and shutdown: a nested subclass exposes main-form
''' creation, and a second test calls the non-public shutdown handler to check that settings
''' persist.
''' </summary>
Public Class StartTests

    Private Class Startup
        Inherits My.MyApplication

        Public Function CreateMainForm() As System.Windows.Forms.Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainFormShowsTitleIconAndSettings()
        Dim form As MainForm = DirectCast(New Startup().CreateMainForm(), MainForm)
        Assert.Equal("_7ExplorerFrameChanger", form.Text)
        Assert.Equal(New System.Drawing.Size(16, 16), form.Icon.Size)
        Assert.Same(My.Settings, form.SettingsGrid.SelectedObject)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedOnShutdownAndReadBack()
        Dim value As String = System.Guid.NewGuid().ToString()
        My.Settings.Edit = value
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)
        ' Reload discards in-memory values and rereads the stored ones, so the assertion passes
        ' only if the shutdown call saved the new Edit value.
        My.Settings.Reload()
        Assert.Equal(value, My.Settings.Edit)
        Assert.Equal("", My.Settings.EBackup)
    End Sub
End Class
