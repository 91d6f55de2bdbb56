Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MyRENNOVAN.My.MySettings
            Get
                Return Global.MyRENNOVAN.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MyRENNOVAN.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property awekaslogoavantar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("awekaslogoavantar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property fehler() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fehler", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property myawekasbg3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("myawekasbg3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funktion zum automatischen Speichern von My.Settings"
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
    End Class
End Namespace
