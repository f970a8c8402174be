Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Класс ресурса со строгой типизацией для поиска локализованных строк и т.д.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Возвращает кэшированный экземпляр ResourceManager, использованный этим классом.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GalleRen.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Переопределяет свойство CurrentUICulture текущего потока для всех
        '''  обращений к ресурсу с помощью этого класса ресурса со строгой типизацией.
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
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property copycc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copycc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Delete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exit2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icovvv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icovvv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inbox_into() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inbox_into", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property infoBubble() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("infoBubble", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Internet_Connections_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Internet Connections 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MC__WebService() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MC++WebService", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mc__winapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mc++winapp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property poiskbookr2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poiskbookr2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property proxy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("proxy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property REFBAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("REFBAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property saveHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("saveHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property search1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property spin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stduv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stduv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Stop_Complete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stop Complete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property trpage_hot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trpage_hot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property waiting() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("waiting", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Web1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Web1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property windj_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("windj_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wmdm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wmdm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
