''' <summary>
''' Module-wide shared state for the program: an application object, a Computer object for file
''' access, one instance of each of five forms, and a set of untyped Object fields. Each form
''' property hands out its stored instance and swaps in a new one once the old one is disposed.
''' Other code reads and writes these fields directly; webstartimgs, for example, stores the text of
''' links.conf in webstart and navigates to it.
''' </summary>
Module Variables

    Public _manager As New My.MyApplication
    ''' <summary>
    ''' Used for file system access, such as the UTF-8 read of textures\links.conf in webstartimgs.
    ''' </summary>
    Public _computer As New Microsoft.VisualBasic.Devices.Computer

    ''' <summary>
    ''' Each form is created when the module's fields are first initialized, before its property is
    ''' ever read.
    ''' </summary>
    Private _createnewobject As New createnewobject
    Public Property createnewobject() As createnewobject
        Get
            ' Once the form has been disposed (for example after a modeless form is closed), a new
            ' instance replaces it. The caller then gets a usable form rather than the disposed
            ' one.
            If _createnewobject.IsDisposed Then _createnewobject = New createnewobject
            Return _createnewobject
        End Get
        Set(ByVal value As createnewobject)
            ' The value is stored without checks; a disposed value is replaced on the next read.
            _createnewobject = value
        End Set
    End Property

    Private _Fenêtre1 As New Fenêtre1
    Public Property Fenêtre1() As Fenêtre1
        Get
            If _Fenêtre1.IsDisposed Then _Fenêtre1 = New Fenêtre1
            Return _Fenêtre1
        End Get
        Set(ByVal value As Fenêtre1)
            _Fenêtre1 = value
        End Set
    End Property

    Private _informations As New informations
    Public Property informations() As informations
        Get
            If _informations.IsDisposed Then _informations = New informations
            Return _informations
        End Get
        Set(ByVal value As informations)
            _informations = value
        End Set
    End Property

    Private _Fenêtre_MDI1 As New Fenêtre_MDI1
    Public Property Fenêtre_MDI1() As Fenêtre_MDI1
        Get
            If _Fenêtre_MDI1.IsDisposed Then _Fenêtre_MDI1 = New Fenêtre_MDI1
            Return _Fenêtre_MDI1
        End Get
        Set(ByVal value As Fenêtre_MDI1)
            _Fenêtre_MDI1 = value
        End Set
    End Property

    Private _webstartimgs As New webstartimgs
    Public Property webstartimgs() As webstartimgs
        Get
            If _webstartimgs.IsDisposed Then _webstartimgs = New webstartimgs
            Return _webstartimgs
        End Get
        Set(ByVal value As webstartimgs)
            _webstartimgs = value
        End Set
    End Property

    ''' <summary>
    ''' Each field starts as a plain Object instance, not Nothing, until code assigns it a real
    ''' value.
    ''' </summary>
    Public strength As New Object
    Public debrisshape As New Object
    Public explodable As New Object
    Public spawndelay As New Object
    Public defaultstatic As New Object
    Public spawnqty As New Object
    Public spawnmax As New Object
    Public collision As New Object
    Public scale As New Object
    Public castshadow As New Object
    Public config_style_object As New Object
    Public FXconfiguration As New Object
    Public scale_calcul As New Object
    Public collisionconfiguration As New Object
    Public collisionnfinish As New Object
    Public images_DDS_memory As New Object
    Public name As New Object
    Public lua_aidestroy As New Object
    Public lua_aiinit As New Object
    Public lua_aimain As New Object
    Public Temp_Form As New Object
    Public webstart As New Object
    Public demande_close_restart As New Object
    Public demande_new_creation_objet As New Object
    Public demande_ressources_web As New Object
    Public materialindex As New Object
    Public nameobject As New Object
    Public myport_troisD As New Object
    Public forme_objet As New Object
    Public determin_forme_objet As New Object

End Module
