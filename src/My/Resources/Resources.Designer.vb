Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("monCRMessenger.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ami() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ami", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Annonce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Annonce", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrowl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrowl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrowr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrowr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property CR_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("CR_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property CR_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("CR_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property CR_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("CR_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crac", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property DT_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("DT_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property DT_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("DT_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property DT_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("DT_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property WELNETOR_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WELNETOR_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property WELNETOR_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WELNETOR_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property WELNETOR_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WELNETOR_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property ZALMEZO_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ZALMEZO_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property ZALMEZO_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ZALMEZO_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property ZALMEZO_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ZALMEZO_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property filtre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("filtre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Invitation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Invitation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property GALROLIN_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("GALROLIN_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property GALROLIN_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("GALROLIN_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property GALROLIN_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("GALROLIN_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property MIROVIO_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("MIROVIO_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property MIROVIO_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("MIROVIO_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property MIROVIO_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("MIROVIO_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property WELTANIX_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WELTANIX_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property WELTANIX_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WELTANIX_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property WELTANIX_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WELTANIX_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property VALVORIA_Messenger() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("VALVORIA_Messenger", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property VALVORIA_Messengeroff() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("VALVORIA_Messengeroff", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icône).
        '''</summary>
        Friend ReadOnly Property VALVORIA_Messengerwhite() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("VALVORIA_Messengerwhite", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mess() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mess", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Newinscritf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Newinscritf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Newinscrith() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Newinscrith", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property offline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("offline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property online() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("online", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Partage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Partage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Partagea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Partagea", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Partaged() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Partaged", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property restreint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("restreint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tchat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tchat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Visite() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Visite", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
