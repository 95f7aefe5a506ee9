Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Langue() As String
            Get
                Return CType(Me("Langue"),String)
            End Get
            Set
                Me("Langue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn11_Teamnames() As String
            Get
                Return CType(Me("AutoLoadUn11_Teamnames"),String)
            End Get
            Set
                Me("AutoLoadUn11_Teamnames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MaxLine() As String
            Get
                Return CType(Me("MaxLine"),String)
            End Get
            Set
                Me("MaxLine") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn1() As String
            Get
                Return CType(Me("PathUn1"),String)
            End Get
            Set
                Me("PathUn1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndexPlayer() As String
            Get
                Return CType(Me("IndexPlayer"),String)
            End Get
            Set
                Me("IndexPlayer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlayerName() As String
            Get
                Return CType(Me("PlayerName"),String)
            End Get
            Set
                Me("PlayerName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ListIndex() As String
            Get
                Return CType(Me("ListIndex"),String)
            End Get
            Set
                Me("ListIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FilenameDecompress() As String
            Get
                Return CType(Me("FilenameDecompress"),String)
            End Get
            Set
                Me("FilenameDecompress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FilenameCompress() As String
            Get
                Return CType(Me("FilenameCompress"),String)
            End Get
            Set
                Me("FilenameCompress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathKitserver() As String
            Get
                Return CType(Me("PathKitserver"),String)
            End Get
            Set
                Me("PathKitserver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveKitserverPath() As Boolean
            Get
                Return CType(Me("SaveKitserverPath"),Boolean)
            End Get
            Set
                Me("SaveKitserverPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveUnnamed04_Players() As Boolean
            Get
                Return CType(Me("SaveUnnamed04_Players"),Boolean)
            End Get
            Set
                Me("SaveUnnamed04_Players") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathOF1() As String
            Get
                Return CType(Me("PathOF1"),String)
            End Get
            Set
                Me("PathOF1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn04_Players() As String
            Get
                Return CType(Me("PathUn04_Players"),String)
            End Get
            Set
                Me("PathUn04_Players") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn10_Formations() As String
            Get
                Return CType(Me("PathUn10_Formations"),String)
            End Get
            Set
                Me("PathUn10_Formations") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveUnnamed10_Formations() As Boolean
            Get
                Return CType(Me("SaveUnnamed10_Formations"),Boolean)
            End Get
            Set
                Me("SaveUnnamed10_Formations") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn11_TeamNames() As String
            Get
                Return CType(Me("PathUn11_TeamNames"),String)
            End Get
            Set
                Me("PathUn11_TeamNames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveUnnamed11_Teamnames() As Boolean
            Get
                Return CType(Me("SaveUnnamed11_Teamnames"),Boolean)
            End Get
            Set
                Me("SaveUnnamed11_Teamnames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveUnnamed1() As Boolean
            Get
                Return CType(Me("SaveUnnamed1"),Boolean)
            End Get
            Set
                Me("SaveUnnamed1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property Profil1() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Profil1"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Profil1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowProfileManager() As Boolean
            Get
                Return CType(Me("ShowProfileManager"),Boolean)
            End Get
            Set
                Me("ShowProfileManager") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathKitsUni() As String
            Get
                Return CType(Me("PathKitsUni"),String)
            End Get
            Set
                Me("PathKitsUni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectedProfile() As String
            Get
                Return CType(Me("SelectedProfile"),String)
            End Get
            Set
                Me("SelectedProfile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadGDBUni() As String
            Get
                Return CType(Me("AutoLoadGDBUni"),String)
            End Get
            Set
                Me("AutoLoadGDBUni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathPES2010() As String
            Get
                Return CType(Me("PathPES2010"),String)
            End Get
            Set
                Me("PathPES2010") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CountProfiles() As Integer
            Get
                Return CType(Me("CountProfiles"),Integer)
            End Get
            Set
                Me("CountProfiles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property Profil2() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Profil2"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Profil2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property Profil3() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Profil3"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Profil3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property Profil4() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Profil4"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Profil4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property Profil5() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Profil5"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Profil5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string>False</string>" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "  <string />" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property Profil0() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Profil0"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Profil0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathOF1Tmp() As String
            Get
                Return CType(Me("PathOF1Tmp"),String)
            End Get
            Set
                Me("PathOF1Tmp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathMapFaces() As String
            Get
                Return CType(Me("PathMapFaces"),String)
            End Get
            Set
                Me("PathMapFaces") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathMapBoots() As String
            Get
                Return CType(Me("PathMapBoots"),String)
            End Get
            Set
                Me("PathMapBoots") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathMapBalls() As String
            Get
                Return CType(Me("PathMapBalls"),String)
            End Get
            Set
                Me("PathMapBalls") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathMapStadiums() As String
            Get
                Return CType(Me("PathMapStadiums"),String)
            End Get
            Set
                Me("PathMapStadiums") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathMapUni() As String
            Get
                Return CType(Me("PathMapUni"),String)
            End Get
            Set
                Me("PathMapUni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadGDBFaces() As String
            Get
                Return CType(Me("AutoLoadGDBFaces"),String)
            End Get
            Set
                Me("AutoLoadGDBFaces") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadGDBBoots() As String
            Get
                Return CType(Me("AutoLoadGDBBoots"),String)
            End Get
            Set
                Me("AutoLoadGDBBoots") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadGDBBalls() As String
            Get
                Return CType(Me("AutoLoadGDBBalls"),String)
            End Get
            Set
                Me("AutoLoadGDBBalls") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadGDBStadiums() As String
            Get
                Return CType(Me("AutoLoadGDBStadiums"),String)
            End Get
            Set
                Me("AutoLoadGDBStadiums") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IDLanguage() As String
            Get
                Return CType(Me("IDLanguage"),String)
            End Get
            Set
                Me("IDLanguage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadOF1() As String
            Get
                Return CType(Me("AutoLoadOF1"),String)
            End Get
            Set
                Me("AutoLoadOF1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Version_EXE_PES2010() As String
            Get
                Return CType(Me("Version_EXE_PES2010"),String)
            End Get
            Set
                Me("Version_EXE_PES2010") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(";")>  _
        Public Property csvSeparator() As String
            Get
                Return CType(Me("csvSeparator"),String)
            End Get
            Set
                Me("csvSeparator") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property EncodingExport() As Integer
            Get
                Return CType(Me("EncodingExport"),Integer)
            End Get
            Set
                Me("EncodingExport") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property EncodingImport() As Integer
            Get
                Return CType(Me("EncodingImport"),Integer)
            End Get
            Set
                Me("EncodingImport") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Replaced() As String
            Get
                Return CType(Me("Replaced"),String)
            End Get
            Set
                Me("Replaced") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchName() As Boolean
            Get
                Return CType(Me("SearchName"),Boolean)
            End Get
            Set
                Me("SearchName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchNationality() As Boolean
            Get
                Return CType(Me("SearchNationality"),Boolean)
            End Get
            Set
                Me("SearchNationality") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchAge() As Boolean
            Get
                Return CType(Me("SearchAge"),Boolean)
            End Get
            Set
                Me("SearchAge") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchHeight() As Boolean
            Get
                Return CType(Me("SearchHeight"),Boolean)
            End Get
            Set
                Me("SearchHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchWeight() As Boolean
            Get
                Return CType(Me("SearchWeight"),Boolean)
            End Get
            Set
                Me("SearchWeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchPosition() As Boolean
            Get
                Return CType(Me("SearchPosition"),Boolean)
            End Get
            Set
                Me("SearchPosition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Path_cv0f() As String
            Get
                Return CType(Me("Path_cv0f"),String)
            End Get
            Set
                Me("Path_cv0f") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Path_Banners_2306_dt07() As String
            Get
                Return CType(Me("Path_Banners_2306_dt07"),String)
            End Get
            Set
                Me("Path_Banners_2306_dt07") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn99() As String
            Get
                Return CType(Me("PathUn99"),String)
            End Get
            Set
                Me("PathUn99") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LoadCSV() As String
            Get
                Return CType(Me("LoadCSV"),String)
            End Get
            Set
                Me("LoadCSV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn07_LockedPlayers() As String
            Get
                Return CType(Me("PathUn07_LockedPlayers"),String)
            End Get
            Set
                Me("PathUn07_LockedPlayers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Output_Directory() As String
            Get
                Return CType(Me("Output_Directory"),String)
            End Get
            Set
                Me("Output_Directory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DB_Version() As String
            Get
                Return CType(Me("DB_Version"),String)
            End Get
            Set
                Me("DB_Version") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DB_Load() As Boolean
            Get
                Return CType(Me("DB_Load"),Boolean)
            End Get
            Set
                Me("DB_Load") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Path_Kitserver_img() As String
            Get
                Return CType(Me("Path_Kitserver_img"),String)
            End Get
            Set
                Me("Path_Kitserver_img") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("English")>  _
        Public Property Language_OF() As String
            Get
                Return CType(Me("Language_OF"),String)
            End Get
            Set
                Me("Language_OF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Version_OF() As String
            Get
                Return CType(Me("Version_OF"),String)
            End Get
            Set
                Me("Version_OF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("English")>  _
        Public Property Language_DB() As String
            Get
                Return CType(Me("Language_DB"),String)
            End Get
            Set
                Me("Language_DB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Version_OF2() As String
            Get
                Return CType(Me("Version_OF2"),String)
            End Get
            Set
                Me("Version_OF2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn01_Balls() As String
            Get
                Return CType(Me("PathUn01_Balls"),String)
            End Get
            Set
                Me("PathUn01_Balls") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn06_NBPlayers() As String
            Get
                Return CType(Me("PathUn06_NBPlayers"),String)
            End Get
            Set
                Me("PathUn06_NBPlayers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn09_Boots() As String
            Get
                Return CType(Me("PathUn09_Boots"),String)
            End Get
            Set
                Me("PathUn09_Boots") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathUn12_Leagues() As String
            Get
                Return CType(Me("PathUn12_Leagues"),String)
            End Get
            Set
                Me("PathUn12_Leagues") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("English")>  _
        Public Property Language_OF2() As String
            Get
                Return CType(Me("Language_OF2"),String)
            End Get
            Set
                Me("Language_OF2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn06_NBPlayers() As Boolean
            Get
                Return CType(Me("AutoLoadUn06_NBPlayers"),Boolean)
            End Get
            Set
                Me("AutoLoadUn06_NBPlayers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn04_Players() As Boolean
            Get
                Return CType(Me("AutoLoadUn04_Players"),Boolean)
            End Get
            Set
                Me("AutoLoadUn04_Players") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn10_Formations() As Boolean
            Get
                Return CType(Me("AutoLoadUn10_Formations"),Boolean)
            End Get
            Set
                Me("AutoLoadUn10_Formations") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn07_LockedPlayers() As Boolean
            Get
                Return CType(Me("AutoLoadUn07_LockedPlayers"),Boolean)
            End Get
            Set
                Me("AutoLoadUn07_LockedPlayers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn09_Boots() As Boolean
            Get
                Return CType(Me("AutoLoadUn09_Boots"),Boolean)
            End Get
            Set
                Me("AutoLoadUn09_Boots") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn12_Leagues() As Boolean
            Get
                Return CType(Me("AutoLoadUn12_Leagues"),Boolean)
            End Get
            Set
                Me("AutoLoadUn12_Leagues") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoadUn01_Balls() As Boolean
            Get
                Return CType(Me("AutoLoadUn01_Balls"),Boolean)
            End Get
            Set
                Me("AutoLoadUn01_Balls") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathPES2010_EXE() As String
            Get
                Return CType(Me("PathPES2010_EXE"),String)
            End Get
            Set
                Me("PathPES2010_EXE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Auto_update() As Boolean
            Get
                Return CType(Me("Auto_update"),Boolean)
            End Get
            Set
                Me("Auto_update") = value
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
        Friend ReadOnly Property Settings() As Global.PROEVOEditeur2010.My.MySettings
            Get
                Return Global.PROEVOEditeur2010.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
