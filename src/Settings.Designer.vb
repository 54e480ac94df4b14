Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "Mein Ereignis zum automatischen Speichern von My.Settings"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property Zoom() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Zoom"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Zoom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Update() As Boolean
            Get
                Return CType(Me("Update"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Update") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("800")> _
        Public Property Window_Width() As Integer
            Get
                Return CType(Me("Window_Width"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Window_Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("600")> _
        Public Property Window_Height() As Integer
            Get
                Return CType(Me("Window_Height"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Window_Height") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Normal")> _
        Public Property Window_State() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("Window_State"), Global.System.Windows.Forms.FormWindowState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.FormWindowState)
                Me("Window_State") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property Print_Fit() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Print_Fit"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Print_Fit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property Print_Headline() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Print_Headline"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Print_Headline") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Red")> _
        Public Property Color() As Global.System.Drawing.Color
            Get
                Return CType(Me("Color"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Color") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Tahoma, 9.75pt, style=Bold")> _
        Public Property Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Font"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("F10")> _
        Public Property Hotkey() As String
            Get
                Return CType(Me("Hotkey"), String)
            End Get
            Set(ByVal value As String)
                Me("Hotkey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")> _
        Public Property Hotkey_ALT() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Hotkey_ALT"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Hotkey_ALT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")> _
        Public Property Hotkey_STRG() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Hotkey_STRG"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Hotkey_STRG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")> _
        Public Property Hotkey_Shift() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Hotkey_Shift"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Hotkey_Shift") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")> _
        Public Property Hotkey_WIN() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Hotkey_WIN"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Hotkey_WIN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property linesize() As Integer
            Get
                Return CType(Me("linesize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("linesize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PageSettings() As Global.System.Drawing.Printing.PageSettings
            Get
                Return CType(Me("PageSettings"), Global.System.Drawing.Printing.PageSettings)
            End Get
            Set(ByVal value As Global.System.Drawing.Printing.PageSettings)
                Me("PageSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PrinterSettings() As Global.System.Drawing.Printing.PrinterSettings
            Get
                Return CType(Me("PrinterSettings"), Global.System.Drawing.Printing.PrinterSettings)
            End Get
            Set(ByVal value As Global.System.Drawing.Printing.PrinterSettings)
                Me("PrinterSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Clipprinter() As String
            Get
                Return CType(Me("Clipprinter"), String)
            End Get
            Set(ByVal value As String)
                Me("Clipprinter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AutoSavePath() As String
            Get
                Return CType(Me("AutoSavePath"), String)
            End Get
            Set(ByVal value As String)
                Me("AutoSavePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property AutoSaveNumber() As Integer
            Get
                Return CType(Me("AutoSaveNumber"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AutoSaveNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Filename")> _
        Public Property AutoSaveName() As String
            Get
                Return CType(Me("AutoSaveName"), String)
            End Get
            Set(ByVal value As String)
                Me("AutoSaveName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("PNG")> _
        Public Property AutoSaveFormat() As String
            Get
                Return CType(Me("AutoSaveFormat"), String)
            End Get
            Set(ByVal value As String)
                Me("AutoSaveFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property Update_Days() As Integer
            Get
                Return CType(Me("Update_Days"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Update_Days") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1900-01-01")> _
        Public Property Update_Last() As Date
            Get
                Return CType(Me("Update_Last"), Date)
            End Get
            Set(ByVal value As Date)
                Me("Update_Last") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UpdateProxy() As String
            Get
                Return CType(Me("UpdateProxy"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdateProxy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UpdateUser() As String
            Get
                Return CType(Me("UpdateUser"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdateUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UpdatePwd() As String
            Get
                Return CType(Me("UpdatePwd"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdatePwd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://update.example/clipprinter.txt")> _
        Public Property UpdateURL() As String
            Get
                Return CType(Me("UpdateURL"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdateURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property UndoSteps() As Integer
            Get
                Return CType(Me("UndoSteps"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("UndoSteps") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("en")> _
        Public Property Language() As String
            Get
                Return CType(Me("Language"), String)
            End Get
            Set(ByVal value As String)
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")> _
        Public Property PasteText() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("PasteText"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("PasteText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property ColorPicker() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("ColorPicker"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("ColorPicker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property WelcomeDialogShown() As Boolean
            Get
                Return CType(Me("WelcomeDialogShown"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("WelcomeDialogShown") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
