Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings 自动保存功能"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Strategy/")>  _
        Public ReadOnly Property AddStrategy_Path() As String
            Get
                Return CType(Me("AddStrategy_Path"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3333")>  _
        Public ReadOnly Property Apply_Port() As Integer
            Get
                Return CType(Me("Apply_Port"),Integer)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property ScanTime_Value() As Integer
            Get
                Return CType(Me("ScanTime_Value"),Integer)
            End Get
            Set
                Me("ScanTime_Value") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Setup_DLL_Switch() As Boolean
            Get
                Return CType(Me("Setup_DLL_Switch"),Boolean)
            End Get
            Set
                Me("Setup_DLL_Switch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Setup_OptionCopyTrading_Switch() As Boolean
            Get
                Return CType(Me("Setup_OptionCopyTrading_Switch"),Boolean)
            End Get
            Set
                Me("Setup_OptionCopyTrading_Switch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("訊號")>  _
        Public Property Chart1_Condition() As String
            Get
                Return CType(Me("Chart1_Condition"),String)
            End Get
            Set
                Me("Chart1_Condition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("上架")>  _
        Public Property Chart2_Condition() As String
            Get
                Return CType(Me("Chart2_Condition"),String)
            End Get
            Set
                Me("Chart2_Condition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("自訂1,自訂2,自訂3,自訂4,自訂5,自訂6,自訂7,自訂8,自訂9,自訂10")>  _
        Public Property List_FieldName() As String
            Get
                Return CType(Me("List_FieldName"),String)
            End Get
            Set
                Me("List_FieldName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True")>  _
        Public Property List_FieldHide() As String
            Get
                Return CType(Me("List_FieldHide"),String)
            End Get
            Set
                Me("List_FieldHide") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True,True,True,True,True,True,True,True,True,True,True,True,True,True")>  _
        Public Property Group_FieldHide() As String
            Get
                Return CType(Me("Group_FieldHide"),String)
            End Get
            Set
                Me("Group_FieldHide") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True,True,True,True")>  _
        Public Property Monitor_FieldHide() As String
            Get
                Return CType(Me("Monitor_FieldHide"),String)
            End Get
            Set
                Me("Monitor_FieldHide") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShortCut_OpenTime() As Boolean
            Get
                Return CType(Me("ShortCut_OpenTime"),Boolean)
            End Get
            Set
                Me("ShortCut_OpenTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShortCut_CloseTime() As Boolean
            Get
                Return CType(Me("ShortCut_CloseTime"),Boolean)
            End Get
            Set
                Me("ShortCut_CloseTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShortCut_TradTimeNotice() As Boolean
            Get
                Return CType(Me("ShortCut_TradTimeNotice"),Boolean)
            End Get
            Set
                Me("ShortCut_TradTimeNotice") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SignalControl_Switch_Abnormal() As Boolean
            Get
                Return CType(Me("SignalControl_Switch_Abnormal"),Boolean)
            End Get
            Set
                Me("SignalControl_Switch_Abnormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property SignalControl_Value_Abnormal() As Integer
            Get
                Return CType(Me("SignalControl_Value_Abnormal"),Integer)
            End Get
            Set
                Me("SignalControl_Value_Abnormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SignalControl_Switch_Continuous() As Boolean
            Get
                Return CType(Me("SignalControl_Switch_Continuous"),Boolean)
            End Get
            Set
                Me("SignalControl_Switch_Continuous") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property SignalControl_Value_Continuous() As Integer
            Get
                Return CType(Me("SignalControl_Value_Continuous"),Integer)
            End Get
            Set
                Me("SignalControl_Value_Continuous") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Software_Ver() As String
            Get
                Return CType(Me("Software_Ver"),String)
            End Get
            Set
                Me("Software_Ver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8650/licence")>  _
        Public Property Licence_Url() As String
            Get
                Return CType(Me("Licence_Url"),String)
            End Get
            Set
                Me("Licence_Url") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8650")>  _
        Public Property Telegram_ApiUrl() As String
            Get
                Return CType(Me("Telegram_ApiUrl"),String)
            End Get
            Set
                Me("Telegram_ApiUrl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1:support")>  _
        Public Property Telegram_Token() As String
            Get
                Return CType(Me("Telegram_Token"),String)
            End Get
            Set
                Me("Telegram_Token") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Telegram_ChatId() As String
            Get
                Return CType(Me("Telegram_ChatId"),String)
            End Get
            Set
                Me("Telegram_ChatId") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8650/api/notify")>  _
        Public Property LineNotify_Url() As String
            Get
                Return CType(Me("LineNotify_Url"),String)
            End Get
            Set
                Me("LineNotify_Url") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8650/files/")>  _
        Public Property Update_Url() As String
            Get
                Return CType(Me("Update_Url"),String)
            End Get
            Set
                Me("Update_Url") = value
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
        Friend ReadOnly Property Settings() As Global.OblaVik.My.MySettings
            Get
                Return Global.OblaVik.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
