Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Uma classe de recurso de tipo de alta segurança, para pesquisar cadeias de caracteres localizadas etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retorna a instância de ResourceManager armazenada em cache usada por essa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CaptureIt.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Substitui a propriedade CurrentUICulture do thread atual para todas as
        '''  pesquisas de recursos que usam essa classe de recurso de tipo de alta segurança.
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
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property caplogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("caplogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property caplogo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("caplogo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property caplogowm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("caplogowm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property capt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("capt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Icon do tipo (Ícone).
        '''</summary>
        Friend ReadOnly Property ci() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ci", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property matriz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matriz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property nocapt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nocapt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property notemp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notemp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso do tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property rick() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("rick", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Consulta um recurso e localiza um Bitmap semelhante a (Bitmap).
        '''</summary>
        Friend ReadOnly Property temp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("temp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
