Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '*<summary>
        '*  Restituisce l'istanza ResourceManager nella cache utilizzata da questa classe.
        '*</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BoardPro05.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '*<summary>
        '*  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '*  risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '*</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property COM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("COM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property COM1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("COM1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property Connect() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Connect", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property DISK04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DISK04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property LOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property LOGO1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property mondo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mondo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property msgbox02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("msgbox02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property msgbox04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("msgbox04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property OPENFOLD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OPENFOLD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property read() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("read", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property TROLLS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TROLLS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property w95mbx02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w95mbx02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '*<summary>
        '*  Simili a Bitmap.
        '*</summary>
        Friend ReadOnly Property write() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("write", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
