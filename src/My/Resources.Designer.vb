Option Strict On
Option Explicit On


Namespace My.Resources
    
    '這個類別是由 StronglyTypedResourceBuilder 類別透過 ResGen 或 Visual Studio 這類工具自動產生。
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        '''<summary>
        '''  傳回這個類別使用的快取的 ResourceManager 執行個體。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("三國志11登錄武將編輯器.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property Empty() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Empty")
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property San11BMPL() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("San11BMPL")
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property San11BMPS() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("San11BMPS")
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property San11Super() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("San11Super")
                Return CType(obj,Byte())
            End Get
        End Property
    End Module
End Namespace
