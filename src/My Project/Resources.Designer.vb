Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DAS51.Resources", GetType(Resources).Assembly)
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
        '''  Looks up a localized string similar to Typ des angeschlossenen Messgeräts wählen..
        '''</summary>
        Friend ReadOnly Property TTChooseDevice() As String
            Get
                Return ResourceManager.GetString("TTChooseDevice", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Übertragungsgeschwindigkeit (Baudrate) der Schnittstelle wählen..
        '''</summary>
        Friend ReadOnly Property TTChooseSpeed() As String
            Get
                Return ResourceManager.GetString("TTChooseSpeed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Schnittstelle (COM-Port) wählen, an der das Messgerät angeschlossen ist..
        '''</summary>
        Friend ReadOnly Property TTChoosePort() As String
            Get
                Return ResourceManager.GetString("TTChoosePort", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ordner für den Import und Export von CSV-Dateien wählen..
        '''</summary>
        Friend ReadOnly Property TTChooseOfflineFolder() As String
            Get
                Return ResourceManager.GetString("TTChooseOfflineFolder", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Öffnet den Gerätemanager, um die Schnittstellen zu prüfen..
        '''</summary>
        Friend ReadOnly Property TTStartDevicemanager() As String
            Get
                Return ResourceManager.GetString("TTStartDevicemanager", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Das Messgerät über Bluetooth verbinden..
        '''</summary>
        Friend ReadOnly Property TTUseBluetooth() As String
            Get
                Return ResourceManager.GetString("TTUseBluetooth", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Vorschau des Firmenlogos..
        '''</summary>
        Friend ReadOnly Property TTImage() As String
            Get
                Return ResourceManager.GetString("TTImage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Bilddatei für das Firmenlogo auswählen..
        '''</summary>
        Friend ReadOnly Property TTChooseImage() As String
            Get
                Return ResourceManager.GetString("TTChooseImage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Pfad der Bilddatei des Firmenlogos..
        '''</summary>
        Friend ReadOnly Property TTImagepath() As String
            Get
                Return ResourceManager.GetString("TTImagepath", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Füllt die Felder mit Beispielwerten..
        '''</summary>
        Friend ReadOnly Property TTResetInput() As String
            Get
                Return ResourceManager.GetString("TTResetInput", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to .
        '''</summary>
        Friend ReadOnly Property EmptyText() As String
            Get
                Return ResourceManager.GetString("EmptyText", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
