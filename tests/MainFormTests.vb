''' <summary>
''' Builds the main form through the same non-public hook that application startup uses, then checks
''' that its grid shows the shared settings.
''' </summary>
Public Class MainFormTests
    <Fact>
    Public Sub StartedMainFormShowsTheSettingsInItsGrid()
        Dim app As ApplicationServices.WindowsFormsApplicationBase = My.Application
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form = CType(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), MainForm)
        form.Show()
        Try
            Assert.Same(My.Settings, form.PropertyGrid1.SelectedObject)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the form open.
            form.Close()
        End Try
    End Sub
End Class
