Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property isFirstRun() As Boolean
            Get
                Return CType(Me("isFirstRun"),Boolean)
            End Get
            Set
                Me("isFirstRun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property isGoogleSearch() As Boolean
            Get
                Return CType(Me("isGoogleSearch"),Boolean)
            End Get
            Set
                Me("isGoogleSearch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Theme() As Integer
            Get
                Return CType(Me("Theme"),Integer)
            End Get
            Set
                Me("Theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("User")>  _
        Public Property Name() As String
            Get
                Return CType(Me("Name"),String)
            End Get
            Set
                Me("Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BuildString() As Boolean
            Get
                Return CType(Me("BuildString"),Boolean)
            End Get
            Set
                Me("BuildString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property is64bit() As Integer
            Get
                Return CType(Me("is64bit"),Integer)
            End Get
            Set
                Me("is64bit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property TrackBarValue() As Integer
            Get
                Return CType(Me("TrackBarValue"),Integer)
            End Get
            Set
                Me("TrackBarValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property isRandomSpeech() As Boolean
            Get
                Return CType(Me("isRandomSpeech"),Boolean)
            End Get
            Set
                Me("isRandomSpeech") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NONE")>  _
        Public Property AvPath() As String
            Get
                Return CType(Me("AvPath"),String)
            End Get
            Set
                Me("AvPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property isFirstAudio() As Boolean
            Get
                Return CType(Me("isFirstAudio"),Boolean)
            End Get
            Set
                Me("isFirstAudio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property isFirstMSH() As Boolean
            Get
                Return CType(Me("isFirstMSH"),Boolean)
            End Get
            Set
                Me("isFirstMSH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ForcedAudio() As Boolean
            Get
                Return CType(Me("ForcedAudio"),Boolean)
            End Get
            Set
                Me("ForcedAudio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ForcedMSH() As Boolean
            Get
                Return CType(Me("ForcedMSH"),Boolean)
            End Get
            Set
                Me("ForcedMSH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MinimizeOnClose() As Boolean
            Get
                Return CType(Me("MinimizeOnClose"),Boolean)
            End Get
            Set
                Me("MinimizeOnClose") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ForcedNotify() As Boolean
            Get
                Return CType(Me("ForcedNotify"),Boolean)
            End Get
            Set
                Me("ForcedNotify") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property isFirstNotify() As Boolean
            Get
                Return CType(Me("isFirstNotify"),Boolean)
            End Get
            Set
                Me("isFirstNotify") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ForegroundTMAFELabel() As Global.System.Drawing.Color
            Get
                Return CType(Me("ForegroundTMAFELabel"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ForegroundTMAFELabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("224, 202, 227")>  _
        Public Property BackgroundTMAFELabel() As Global.System.Drawing.Color
            Get
                Return CType(Me("BackgroundTMAFELabel"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BackgroundTMAFELabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TMAFELabelEnabled() As Boolean
            Get
                Return CType(Me("TMAFELabelEnabled"),Boolean)
            End Get
            Set
                Me("TMAFELabelEnabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CornerLabelEnabled() As Boolean
            Get
                Return CType(Me("CornerLabelEnabled"),Boolean)
            End Get
            Set
                Me("CornerLabelEnabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomSpeechTimer() As Integer
            Get
                Return CType(Me("CustomSpeechTimer"),Integer)
            End Get
            Set
                Me("CustomSpeechTimer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("blob.acs")>  _
        Public Property ACSFile() As String
            Get
                Return CType(Me("ACSFile"),String)
            End Get
            Set
                Me("ACSFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property SizeTrackbarValue() As Integer
            Get
                Return CType(Me("SizeTrackbarValue"),Integer)
            End Get
            Set
                Me("SizeTrackbarValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property FontSizeTrackbarValue() As Integer
            Get
                Return CType(Me("FontSizeTrackbarValue"),Integer)
            End Get
            Set
                Me("FontSizeTrackbarValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("255, 221, 255")>  _
        Public Property forecolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("forecolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("forecolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Purple")>  _
        Public Property backcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("backcolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("backcolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Purple")>  _
        Public Property bordercolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("bordercolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("bordercolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MegabytesEaten() As Double
            Get
                Return CType(Me("MegabytesEaten"),Double)
            End Get
            Set
                Me("MegabytesEaten") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FilesEaten() As Integer
            Get
                Return CType(Me("FilesEaten"),Integer)
            End Get
            Set
                Me("FilesEaten") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Welcome to sticky note featu"& _ 
            "re! Its just a sticky note. Yep, just a sticky note. Nothing else. Happy? Good. N"& _ 
            "ow write in it. The Blob will remember and may even randomly remind you of you wh"& _ 
            "at have in it.")>  _
        Public Property BlobNote1() As String
            Get
                Return CType(Me("BlobNote1"),String)
            End Get
            Set
                Me("BlobNote1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 10pt")>  _
        Public Property CustomFontStyle() As Global.System.Drawing.Font
            Get
                Return CType(Me("CustomFontStyle"),Global.System.Drawing.Font)
            End Get
            Set
                Me("CustomFontStyle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 10pt")>  _
        Public Property DefaultFontStyle1() As Global.System.Drawing.Font
            Get
                Return CType(Me("DefaultFontStyle1"),Global.System.Drawing.Font)
            End Get
            Set
                Me("DefaultFontStyle1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 13pt")>  _
        Public Property DefaultFontStyle2() As Global.System.Drawing.Font
            Get
                Return CType(Me("DefaultFontStyle2"),Global.System.Drawing.Font)
            End Get
            Set
                Me("DefaultFontStyle2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 16pt")>  _
        Public Property DefaultFontStyle3() As Global.System.Drawing.Font
            Get
                Return CType(Me("DefaultFontStyle3"),Global.System.Drawing.Font)
            End Get
            Set
                Me("DefaultFontStyle3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MS Sans Serif")>  _
        Public Property FontName() As String
            Get
                Return CType(Me("FontName"),String)
            End Get
            Set
                Me("FontName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property FontSize() As Single
            Get
                Return CType(Me("FontSize"),Single)
            End Get
            Set
                Me("FontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HighScoreFind() As String
            Get
                Return CType(Me("HighScoreFind"),String)
            End Get
            Set
                Me("HighScoreFind") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.BlobBuddy.My.MySettings
            Get
                Return Global.BlobBuddy.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
