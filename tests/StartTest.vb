''' <summary>
''' Starts the application, closes its main form once idle, and asserts that a SettingsSaving event
''' fired.
''' </summary>
Public Class StartTest

    <Xunit.Fact>
    Public Sub ClosingTheMainFormSavesMySettings()
        Dim saved As Boolean
        AddHandler WindowsApplication1.My.Settings.SettingsSaving, Sub() saved = True
        Dim app = WindowsApplication1.My.Application
        ' Idle fires after Run starts the message loop, so MainForm exists here.
        AddHandler Global.System.Windows.Forms.Application.Idle, Sub() app.ApplicationContext.MainForm.Close()
        app.Run(New String() {})
        Xunit.Assert.True(saved)
    End Sub
End Class
