Imports System.Drawing
Imports System.Windows.Forms
Imports NUnit.Framework

<TestFixture>
Public Class SettingsTests

    <Test>
    Public Sub NewUsersSettingsHoldTheirDeclaredDefaults()
        Dim settings As New My.MySettings
        Assert.AreEqual(CheckState.Checked, settings.Zoom)
        Assert.AreEqual(False, settings.Update)
        Assert.AreEqual(800, settings.Window_Width)
        Assert.AreEqual(FormWindowState.Normal, settings.Window_State)
        Assert.AreEqual(Color.Red, settings.Color)
        Assert.IsTrue(settings.Font.Bold)
        Assert.AreEqual(9.75F, settings.Font.SizeInPoints)
        Assert.AreEqual("F10", settings.Hotkey)
        Assert.AreEqual(New Date(1900, 1, 1), settings.Update_Last)
        Assert.AreEqual(20, settings.UndoSteps)
        Assert.IsNull(settings.PageSettings)
    End Sub

    <Test>
    Public Sub SettingsChangedWhileTheProgramRunsAreSavedWhenItCloses()
        Dim changeAndClose As EventHandler = Nothing
        changeAndClose = Sub()
                             RemoveHandler Application.Idle, changeAndClose
                             My.Settings.Hotkey = "F9"
                             Application.OpenForms(0).Close()
                         End Sub
        AddHandler Application.Idle, changeAndClose
        My.Application.Run(New String() {})
        Assert.AreEqual("F9", New My.MySettings().Hotkey)
    End Sub
End Class
