' Holds the program's shared state: untyped module-level variables for system details, settings
' text and checkbox states, a single Computer object used for file access, and one cached instance
' of each form. Each form property returns its cached instance and builds a fresh one once the old
' one is disposed, so a closed form can be shown again through the same property.
Imports System.IO.File
Imports System.Environment
Module Variables
    Public nom_utilisateur = New Object
    Public version_windows = New Object
    Public adresseip = Nothing
    Public nom_ordinateur = New Object
    Public edition_windows = New Object
    Public service_pack = New Object
    ''' <summary>
    ''' Receive the raw text of the two settings files in the options form's load step.
    ''' </summary>
    Public lecturestate2 = Nothing
    Public lecturecheck3 = Nothing
    Public iconebarre = Nothing
    Public miseajour = Nothing

    ''' <summary>
    ''' Holds checkbox 3's state while the options form decides whether to enable checkbox 2.
    ''' </summary>
    Public barrecheck = New Object
    Public checkbox_option_un = New Object
    ''' <summary>
    ''' Carry the states the options form writes back to its settings files.
    ''' </summary>
    Public checkbox_option_deux = New Object
    Public checkbox_option_trois = New Object
    Public version_net = New Object
    Public version_actuelle = New Object
    Public version_disponible = New Object
    Public connexion_internet = New Object

    'Manager
    Public _manager As New My.MyApplication
    Public _computer As New Microsoft.VisualBasic.Devices.Computer
    'Formulaires
    Private _Options As Options = New Options
    Private _Démarrage As Démarrage = New Démarrage
    Private _Fenêtre_Krypton1 As Fenêtre_Krypton1 = New Fenêtre_Krypton1
    Private _AboutDialog As AboutForm = New AboutForm

    Public Property Options As Options
        Get
            If _Options.IsDisposed Then
                _Options = New Options
            End If
            Return _Options
        End Get
        Set(ByVal value As Options)
            _Options = value
        End Set
    End Property

    Public Property Démarrage As Démarrage
        Get
            If _Démarrage.IsDisposed Then
                _Démarrage = New Démarrage
            End If
            Return _Démarrage
        End Get
        Set(ByVal value As Démarrage)
            _Démarrage = value
        End Set
    End Property

    Public Property Fenêtre_Krypton1 As Fenêtre_Krypton1
        Get
            If _Fenêtre_Krypton1.IsDisposed Then
                _Fenêtre_Krypton1 = New Fenêtre_Krypton1
            End If
            Return _Fenêtre_Krypton1
        End Get
        Set(ByVal value As Fenêtre_Krypton1)
            _Fenêtre_Krypton1 = value
        End Set
    End Property

    Public Property AboutDialog As AboutForm
        Get
            If _AboutDialog.IsDisposed Then
                _AboutDialog = New AboutForm
            End If
            Return _AboutDialog
        End Get
        Set(ByVal value As AboutForm)
            _AboutDialog = value
        End Set
    End Property
End Module
