Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Erősen típusos erőforrásosztály honosított karakterláncok és egyebek kereséséhez.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Visszaadja az ebben az osztályban használt gyorsítótárazott ResourceManager példányt.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Salamis.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Felülbírálja az aktuális szál CurrentUICulture tulajdonságát minden olyan
        '''  erőforrás-keresésnél, amely ezt az erősen típusos erőforrásosztályt használja.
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
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo1a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo1a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo2a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo2a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo3a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo3a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property hajo4a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hajo4a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property lo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Megkeres egy System.Drawing.Bitmap típusú honosított erőforrást.
        '''</summary>
        Friend ReadOnly Property tuz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tuz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
