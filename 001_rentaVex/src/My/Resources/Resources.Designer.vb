Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("rentaVex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property MessageAskDeviceSerial() As String
            Get
                Return ResourceManager.GetString("MessageAskDeviceSerial", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageIPList() As String
            Get
                Return ResourceManager.GetString("MessageIPList", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageIPListStartDeviceSearch() As String
            Get
                Return ResourceManager.GetString("MessageIPListStartDeviceSearch", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageNoActiveAdapter() As String
            Get
                Return ResourceManager.GetString("MessageNoActiveAdapter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceError1() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceError1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceError2() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceError2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceError3() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceError3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceError4() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceError4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceNotFound() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceNotFound", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOK1() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOK1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOK2() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOK2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOK3() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOK3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOKSerialFault1() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOKSerialFault1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOKSerialFault2() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOKSerialFault2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOKSerialFault3() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOKSerialFault3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSearchDeviceOKSerialFault4() As String
            Get
                Return ResourceManager.GetString("MessageSearchDeviceOKSerialFault4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSelectAdapter1() As String
            Get
                Return ResourceManager.GetString("MessageSelectAdapter1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageSelectAdapter2() As String
            Get
                Return ResourceManager.GetString("MessageSelectAdapter2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageTitleDefault() As String
            Get
                Return ResourceManager.GetString("MessageTitleDefault", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageTitleSelectAdapter() As String
            Get
                Return ResourceManager.GetString("MessageTitleSelectAdapter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property StringAdapterInfo() As String
            Get
                Return ResourceManager.GetString("StringAdapterInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property StringLocalIP() As String
            Get
                Return ResourceManager.GetString("StringLocalIP", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
