Imports System.Drawing
Imports System.Windows.Forms
Imports NUnit.Framework

'The tests share the fresh store of one run (README): those that read defaults come before those that save.
<TestFixture>
Public Class SettingsTests

    <Test, Order(1)>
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
        ' PageSettings declares no default, so it loads as Nothing, which the SettingsSaving
        ' handler skips when reassigning values.
        Assert.IsNull(settings.PageSettings)
    End Sub

    <Test, Order(2)>
    Public Sub ChangedSettingsAreSavedAndReadBackTheOthersKeepTheirDefaults()
        Dim settings As New My.MySettings
        settings.Color = Color.Blue
        settings.Font = New Font(FontFamily.GenericSansSerif, 12.0F)
        settings.Update_Last = New Date(2026, 12, 15)
        settings.Window_State = FormWindowState.Maximized
        settings.linesize = 5
        ' Save raises SettingsSaving, whose handler reassigns every non-Nothing value, so settings
        ' still on their defaults, such as Hotkey, are written too.
        settings.Save()

        ' A new instance loads from the store, not from the first instance's memory, so these
        ' asserts check what Save wrote.
        Dim saved As New My.MySettings
        Assert.AreEqual(Color.Blue, saved.Color)
        Assert.AreEqual(12.0F, saved.Font.SizeInPoints)
        Assert.IsFalse(saved.Font.Bold)
        Assert.AreEqual(New Date(2026, 12, 15), saved.Update_Last)
        Assert.AreEqual(FormWindowState.Maximized, saved.Window_State)
        Assert.AreEqual(5, saved.linesize)
        ' Hotkey was never assigned, so F10 here shows that an untouched setting kept its default
        ' through the save.
        Assert.AreEqual("F10", saved.Hotkey)
    End Sub

    <Test, Order(3)>
    Public Sub SettingsChangedWhileTheProgramRunsAreSavedWhenItCloses()
        ' Declared as Nothing first so the lambda can name itself and unhook after its first call,
        ' because Idle is raised again each time the message loop goes idle.
        Dim changeAndClose As EventHandler = Nothing
        changeAndClose = Sub()
                             RemoveHandler Application.Idle, changeAndClose
                             My.Settings.Hotkey = "F9"
                             ' Closing the only open form ends Run.
                             Application.OpenForms(0).Close()
                         End Sub
        AddHandler Application.Idle, changeAndClose
        My.Application.Run(New String() {})
        ' A fresh instance reads the store, so F9 appears only if closing the program saved the
        ' change.
        Assert.AreEqual("F9", New My.MySettings().Hotkey)
    End Sub
End Class
