Namespace My

    '''<summary>
    '''  The stored choices of the Inventory window. Every setting is user-scoped, so Save writes
    '''  it to the user's own config file and Reload reads it back.
    '''</summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsP1() As Integer
            Get
                Return CType(Me("ModsP1"),Integer)
            End Get
            Set
                Me("ModsP1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsP2() As Integer
            Get
                Return CType(Me("ModsP2"),Integer)
            End Get
            Set
                Me("ModsP2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsP3() As Integer
            Get
                Return CType(Me("ModsP3"),Integer)
            End Get
            Set
                Me("ModsP3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsP4() As Integer
            Get
                Return CType(Me("ModsP4"),Integer)
            End Get
            Set
                Me("ModsP4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsP5() As Integer
            Get
                Return CType(Me("ModsP5"),Integer)
            End Get
            Set
                Me("ModsP5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY1() As Integer
            Get
                Return CType(Me("ModsY1"),Integer)
            End Get
            Set
                Me("ModsY1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY2() As Integer
            Get
                Return CType(Me("ModsY2"),Integer)
            End Get
            Set
                Me("ModsY2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY3() As Integer
            Get
                Return CType(Me("ModsY3"),Integer)
            End Get
            Set
                Me("ModsY3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY4() As Integer
            Get
                Return CType(Me("ModsY4"),Integer)
            End Get
            Set
                Me("ModsY4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY5() As Integer
            Get
                Return CType(Me("ModsY5"),Integer)
            End Get
            Set
                Me("ModsY5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY6() As Integer
            Get
                Return CType(Me("ModsY6"),Integer)
            End Get
            Set
                Me("ModsY6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsY7() As Integer
            Get
                Return CType(Me("ModsY7"),Integer)
            End Get
            Set
                Me("ModsY7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR1() As Integer
            Get
                Return CType(Me("ModsR1"),Integer)
            End Get
            Set
                Me("ModsR1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR2() As Integer
            Get
                Return CType(Me("ModsR2"),Integer)
            End Get
            Set
                Me("ModsR2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR3() As Integer
            Get
                Return CType(Me("ModsR3"),Integer)
            End Get
            Set
                Me("ModsR3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR4() As Integer
            Get
                Return CType(Me("ModsR4"),Integer)
            End Get
            Set
                Me("ModsR4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR5() As Integer
            Get
                Return CType(Me("ModsR5"),Integer)
            End Get
            Set
                Me("ModsR5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR6() As Integer
            Get
                Return CType(Me("ModsR6"),Integer)
            End Get
            Set
                Me("ModsR6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR7() As Integer
            Get
                Return CType(Me("ModsR7"),Integer)
            End Get
            Set
                Me("ModsR7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR8() As Integer
            Get
                Return CType(Me("ModsR8"),Integer)
            End Get
            Set
                Me("ModsR8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR9() As Integer
            Get
                Return CType(Me("ModsR9"),Integer)
            End Get
            Set
                Me("ModsR9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsR10() As Integer
            Get
                Return CType(Me("ModsR10"),Integer)
            End Get
            Set
                Me("ModsR10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB1() As Integer
            Get
                Return CType(Me("ModsB1"),Integer)
            End Get
            Set
                Me("ModsB1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB2() As Integer
            Get
                Return CType(Me("ModsB2"),Integer)
            End Get
            Set
                Me("ModsB2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB3() As Integer
            Get
                Return CType(Me("ModsB3"),Integer)
            End Get
            Set
                Me("ModsB3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB4() As Integer
            Get
                Return CType(Me("ModsB4"),Integer)
            End Get
            Set
                Me("ModsB4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB5() As Integer
            Get
                Return CType(Me("ModsB5"),Integer)
            End Get
            Set
                Me("ModsB5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB6() As Integer
            Get
                Return CType(Me("ModsB6"),Integer)
            End Get
            Set
                Me("ModsB6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB7() As Integer
            Get
                Return CType(Me("ModsB7"),Integer)
            End Get
            Set
                Me("ModsB7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB8() As Integer
            Get
                Return CType(Me("ModsB8"),Integer)
            End Get
            Set
                Me("ModsB8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ModsB9() As Integer
            Get
                Return CType(Me("ModsB9"),Integer)
            End Get
            Set
                Me("ModsB9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss1() As Integer
            Get
                Return CType(Me("WeapAss1"),Integer)
            End Get
            Set
                Me("WeapAss1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss2() As Integer
            Get
                Return CType(Me("WeapAss2"),Integer)
            End Get
            Set
                Me("WeapAss2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss3() As Integer
            Get
                Return CType(Me("WeapAss3"),Integer)
            End Get
            Set
                Me("WeapAss3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss4() As Integer
            Get
                Return CType(Me("WeapAss4"),Integer)
            End Get
            Set
                Me("WeapAss4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss5() As Integer
            Get
                Return CType(Me("WeapAss5"),Integer)
            End Get
            Set
                Me("WeapAss5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss6() As Integer
            Get
                Return CType(Me("WeapAss6"),Integer)
            End Get
            Set
                Me("WeapAss6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss7() As Integer
            Get
                Return CType(Me("WeapAss7"),Integer)
            End Get
            Set
                Me("WeapAss7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss8() As Integer
            Get
                Return CType(Me("WeapAss8"),Integer)
            End Get
            Set
                Me("WeapAss8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss9() As Integer
            Get
                Return CType(Me("WeapAss9"),Integer)
            End Get
            Set
                Me("WeapAss9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss10() As Integer
            Get
                Return CType(Me("WeapAss10"),Integer)
            End Get
            Set
                Me("WeapAss10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapAss11() As Integer
            Get
                Return CType(Me("WeapAss11"),Integer)
            End Get
            Set
                Me("WeapAss11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG1() As Integer
            Get
                Return CType(Me("WeapLMG1"),Integer)
            End Get
            Set
                Me("WeapLMG1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG2() As Integer
            Get
                Return CType(Me("WeapLMG2"),Integer)
            End Get
            Set
                Me("WeapLMG2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG3() As Integer
            Get
                Return CType(Me("WeapLMG3"),Integer)
            End Get
            Set
                Me("WeapLMG3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG4() As Integer
            Get
                Return CType(Me("WeapLMG4"),Integer)
            End Get
            Set
                Me("WeapLMG4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG5() As Integer
            Get
                Return CType(Me("WeapLMG5"),Integer)
            End Get
            Set
                Me("WeapLMG5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG6() As Integer
            Get
                Return CType(Me("WeapLMG6"),Integer)
            End Get
            Set
                Me("WeapLMG6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLMG7() As Integer
            Get
                Return CType(Me("WeapLMG7"),Integer)
            End Get
            Set
                Me("WeapLMG7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapRifle1() As Integer
            Get
                Return CType(Me("WeapRifle1"),Integer)
            End Get
            Set
                Me("WeapRifle1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapRifle2() As Integer
            Get
                Return CType(Me("WeapRifle2"),Integer)
            End Get
            Set
                Me("WeapRifle2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapRifle3() As Integer
            Get
                Return CType(Me("WeapRifle3"),Integer)
            End Get
            Set
                Me("WeapRifle3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapRifle4() As Integer
            Get
                Return CType(Me("WeapRifle4"),Integer)
            End Get
            Set
                Me("WeapRifle4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapRifle5() As Integer
            Get
                Return CType(Me("WeapRifle5"),Integer)
            End Get
            Set
                Me("WeapRifle5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapRifle6() As Integer
            Get
                Return CType(Me("WeapRifle6"),Integer)
            End Get
            Set
                Me("WeapRifle6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapShot1() As Integer
            Get
                Return CType(Me("WeapShot1"),Integer)
            End Get
            Set
                Me("WeapShot1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapShot2() As Integer
            Get
                Return CType(Me("WeapShot2"),Integer)
            End Get
            Set
                Me("WeapShot2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapShot3() As Integer
            Get
                Return CType(Me("WeapShot3"),Integer)
            End Get
            Set
                Me("WeapShot3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapShot4() As Integer
            Get
                Return CType(Me("WeapShot4"),Integer)
            End Get
            Set
                Me("WeapShot4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapShot5() As Integer
            Get
                Return CType(Me("WeapShot5"),Integer)
            End Get
            Set
                Me("WeapShot5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG1() As Integer
            Get
                Return CType(Me("WeapSMG1"),Integer)
            End Get
            Set
                Me("WeapSMG1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG2() As Integer
            Get
                Return CType(Me("WeapSMG2"),Integer)
            End Get
            Set
                Me("WeapSMG2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG3() As Integer
            Get
                Return CType(Me("WeapSMG3"),Integer)
            End Get
            Set
                Me("WeapSMG3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG4() As Integer
            Get
                Return CType(Me("WeapSMG4"),Integer)
            End Get
            Set
                Me("WeapSMG4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG5() As Integer
            Get
                Return CType(Me("WeapSMG5"),Integer)
            End Get
            Set
                Me("WeapSMG5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG6() As Integer
            Get
                Return CType(Me("WeapSMG6"),Integer)
            End Get
            Set
                Me("WeapSMG6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG7() As Integer
            Get
                Return CType(Me("WeapSMG7"),Integer)
            End Get
            Set
                Me("WeapSMG7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG8() As Integer
            Get
                Return CType(Me("WeapSMG8"),Integer)
            End Get
            Set
                Me("WeapSMG8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG9() As Integer
            Get
                Return CType(Me("WeapSMG9"),Integer)
            End Get
            Set
                Me("WeapSMG9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSMG10() As Integer
            Get
                Return CType(Me("WeapSMG10"),Integer)
            End Get
            Set
                Me("WeapSMG10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSniper1() As Integer
            Get
                Return CType(Me("WeapSniper1"),Integer)
            End Get
            Set
                Me("WeapSniper1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSniper2() As Integer
            Get
                Return CType(Me("WeapSniper2"),Integer)
            End Get
            Set
                Me("WeapSniper2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSniper3() As Integer
            Get
                Return CType(Me("WeapSniper3"),Integer)
            End Get
            Set
                Me("WeapSniper3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSniper4() As Integer
            Get
                Return CType(Me("WeapSniper4"),Integer)
            End Get
            Set
                Me("WeapSniper4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapSniper5() As Integer
            Get
                Return CType(Me("WeapSniper5"),Integer)
            End Get
            Set
                Me("WeapSniper5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim1() As Integer
            Get
                Return CType(Me("WeapLegPrim1"),Integer)
            End Get
            Set
                Me("WeapLegPrim1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim2() As Integer
            Get
                Return CType(Me("WeapLegPrim2"),Integer)
            End Get
            Set
                Me("WeapLegPrim2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim3() As Integer
            Get
                Return CType(Me("WeapLegPrim3"),Integer)
            End Get
            Set
                Me("WeapLegPrim3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim4() As Integer
            Get
                Return CType(Me("WeapLegPrim4"),Integer)
            End Get
            Set
                Me("WeapLegPrim4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim5() As Integer
            Get
                Return CType(Me("WeapLegPrim5"),Integer)
            End Get
            Set
                Me("WeapLegPrim5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim6() As Integer
            Get
                Return CType(Me("WeapLegPrim6"),Integer)
            End Get
            Set
                Me("WeapLegPrim6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim7() As Integer
            Get
                Return CType(Me("WeapLegPrim7"),Integer)
            End Get
            Set
                Me("WeapLegPrim7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim8() As Integer
            Get
                Return CType(Me("WeapLegPrim8"),Integer)
            End Get
            Set
                Me("WeapLegPrim8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegPrim9() As Integer
            Get
                Return CType(Me("WeapLegPrim9"),Integer)
            End Get
            Set
                Me("WeapLegPrim9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegSec1() As Integer
            Get
                Return CType(Me("WeapLegSec1"),Integer)
            End Get
            Set
                Me("WeapLegSec1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegSec2() As Integer
            Get
                Return CType(Me("WeapLegSec2"),Integer)
            End Get
            Set
                Me("WeapLegSec2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegSec3() As Integer
            Get
                Return CType(Me("WeapLegSec3"),Integer)
            End Get
            Set
                Me("WeapLegSec3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegSec4() As Integer
            Get
                Return CType(Me("WeapLegSec4"),Integer)
            End Get
            Set
                Me("WeapLegSec4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapLegSec5() As Integer
            Get
                Return CType(Me("WeapLegSec5"),Integer)
            End Get
            Set
                Me("WeapLegSec5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapEx1() As Integer
            Get
                Return CType(Me("WeapEx1"),Integer)
            End Get
            Set
                Me("WeapEx1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WeapEx2() As Integer
            Get
                Return CType(Me("WeapEx2"),Integer)
            End Get
            Set
                Me("WeapEx2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec1() As Integer
            Get
                Return CType(Me("Sec1"),Integer)
            End Get
            Set
                Me("Sec1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec2() As Integer
            Get
                Return CType(Me("Sec2"),Integer)
            End Get
            Set
                Me("Sec2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec3() As Integer
            Get
                Return CType(Me("Sec3"),Integer)
            End Get
            Set
                Me("Sec3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec4() As Integer
            Get
                Return CType(Me("Sec4"),Integer)
            End Get
            Set
                Me("Sec4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec5() As Integer
            Get
                Return CType(Me("Sec5"),Integer)
            End Get
            Set
                Me("Sec5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec6() As Integer
            Get
                Return CType(Me("Sec6"),Integer)
            End Get
            Set
                Me("Sec6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec7() As Integer
            Get
                Return CType(Me("Sec7"),Integer)
            End Get
            Set
                Me("Sec7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec8() As Integer
            Get
                Return CType(Me("Sec8"),Integer)
            End Get
            Set
                Me("Sec8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec9() As Integer
            Get
                Return CType(Me("Sec9"),Integer)
            End Get
            Set
                Me("Sec9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec10() As Integer
            Get
                Return CType(Me("Sec10"),Integer)
            End Get
            Set
                Me("Sec10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec11() As Integer
            Get
                Return CType(Me("Sec11"),Integer)
            End Get
            Set
                Me("Sec11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec12() As Integer
            Get
                Return CType(Me("Sec12"),Integer)
            End Get
            Set
                Me("Sec12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Sec13() As Integer
            Get
                Return CType(Me("Sec13"),Integer)
            End Get
            Set
                Me("Sec13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade1() As Integer
            Get
                Return CType(Me("Nade1"),Integer)
            End Get
            Set
                Me("Nade1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade2() As Integer
            Get
                Return CType(Me("Nade2"),Integer)
            End Get
            Set
                Me("Nade2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade3() As Integer
            Get
                Return CType(Me("Nade3"),Integer)
            End Get
            Set
                Me("Nade3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade4() As Integer
            Get
                Return CType(Me("Nade4"),Integer)
            End Get
            Set
                Me("Nade4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade5() As Integer
            Get
                Return CType(Me("Nade5"),Integer)
            End Get
            Set
                Me("Nade5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade6() As Integer
            Get
                Return CType(Me("Nade6"),Integer)
            End Get
            Set
                Me("Nade6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Nade7() As Integer
            Get
                Return CType(Me("Nade7"),Integer)
            End Get
            Set
                Me("Nade7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen1() As Integer
            Get
                Return CType(Me("CharGreen1"),Integer)
            End Get
            Set
                Me("CharGreen1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen2() As Integer
            Get
                Return CType(Me("CharGreen2"),Integer)
            End Get
            Set
                Me("CharGreen2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen3() As Integer
            Get
                Return CType(Me("CharGreen3"),Integer)
            End Get
            Set
                Me("CharGreen3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen4() As Integer
            Get
                Return CType(Me("CharGreen4"),Integer)
            End Get
            Set
                Me("CharGreen4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen5() As Integer
            Get
                Return CType(Me("CharGreen5"),Integer)
            End Get
            Set
                Me("CharGreen5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen6() As Integer
            Get
                Return CType(Me("CharGreen6"),Integer)
            End Get
            Set
                Me("CharGreen6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen7() As Integer
            Get
                Return CType(Me("CharGreen7"),Integer)
            End Get
            Set
                Me("CharGreen7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharGreen8() As Integer
            Get
                Return CType(Me("CharGreen8"),Integer)
            End Get
            Set
                Me("CharGreen8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharBlue1() As Integer
            Get
                Return CType(Me("CharBlue1"),Integer)
            End Get
            Set
                Me("CharBlue1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharBlue2() As Integer
            Get
                Return CType(Me("CharBlue2"),Integer)
            End Get
            Set
                Me("CharBlue2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharBlue3() As Integer
            Get
                Return CType(Me("CharBlue3"),Integer)
            End Get
            Set
                Me("CharBlue3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharBlue4() As Integer
            Get
                Return CType(Me("CharBlue4"),Integer)
            End Get
            Set
                Me("CharBlue4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharBlue5() As Integer
            Get
                Return CType(Me("CharBlue5"),Integer)
            End Get
            Set
                Me("CharBlue5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CharBlue6() As Integer
            Get
                Return CType(Me("CharBlue6"),Integer)
            End Get
            Set
                Me("CharBlue6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ModsPNo() As Integer
            Get
                Return CType(Me("ModsPNo"),Integer)
            End Get
            Set
                Me("ModsPNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ModsYNo() As Integer
            Get
                Return CType(Me("ModsYNo"),Integer)
            End Get
            Set
                Me("ModsYNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ModsRNo() As Integer
            Get
                Return CType(Me("ModsRNo"),Integer)
            End Get
            Set
                Me("ModsRNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ModsBNo() As Integer
            Get
                Return CType(Me("ModsBNo"),Integer)
            End Get
            Set
                Me("ModsBNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapAssNo() As Integer
            Get
                Return CType(Me("WeapAssNo"),Integer)
            End Get
            Set
                Me("WeapAssNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapLMGNo() As Integer
            Get
                Return CType(Me("WeapLMGNo"),Integer)
            End Get
            Set
                Me("WeapLMGNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapRifleNo() As Integer
            Get
                Return CType(Me("WeapRifleNo"),Integer)
            End Get
            Set
                Me("WeapRifleNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapShotNo() As Integer
            Get
                Return CType(Me("WeapShotNo"),Integer)
            End Get
            Set
                Me("WeapShotNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapSMGNo() As Integer
            Get
                Return CType(Me("WeapSMGNo"),Integer)
            End Get
            Set
                Me("WeapSMGNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapSniperNo() As Integer
            Get
                Return CType(Me("WeapSniperNo"),Integer)
            End Get
            Set
                Me("WeapSniperNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapLegNo() As Integer
            Get
                Return CType(Me("WeapLegNo"),Integer)
            End Get
            Set
                Me("WeapLegNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WeapExNo() As Integer
            Get
                Return CType(Me("WeapExNo"),Integer)
            End Get
            Set
                Me("WeapExNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SecNo() As Integer
            Get
                Return CType(Me("SecNo"),Integer)
            End Get
            Set
                Me("SecNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NadeNo() As Integer
            Get
                Return CType(Me("NadeNo"),Integer)
            End Get
            Set
                Me("NadeNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CharGreenNo() As Integer
            Get
                Return CType(Me("CharGreenNo"),Integer)
            End Get
            Set
                Me("CharGreenNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CharBlueNo() As Integer
            Get
                Return CType(Me("CharBlueNo"),Integer)
            End Get
            Set
                Me("CharBlueNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property EmptyMods() As Integer
            Get
                Return CType(Me("EmptyMods"),Integer)
            End Get
            Set
                Me("EmptyMods") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Challenges() As Integer
            Get
                Return CType(Me("Challenges"),Integer)
            End Get
            Set
                Me("Challenges") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HardMode() As Integer
            Get
                Return CType(Me("HardMode"),Integer)
            End Get
            Set
                Me("HardMode") = value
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
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
