Option Strict On
Option Explicit On

Namespace My
    
    '''<summary>
    '''  ressource fortement typée.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Resources
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CrebatPro.My.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée du type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property editorgrillehorizontal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editorgrillehorizontal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée du type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property editorgrillehorizontal2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editorgrillehorizontal2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée du type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property editorgrilleope2n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editorgrilleope2n", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée du type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property editorgrilleopen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editorgrilleopen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée du type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property editorgrillevertical() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editorgrillevertical", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée du type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property editorgrillevertical2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editorgrillevertical2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
