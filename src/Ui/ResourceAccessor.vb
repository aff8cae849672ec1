<Global.Microsoft.VisualBasic.HideModuleName()> _
Friend Module ResourceAccessor

    ''' <summary>
    ''' Nothing until the first read of ResourceManagerInstance.
    ''' </summary>
    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManagerInstance() As Global.System.Resources.ResourceManager
        Get
            ' Built on first access and cached, so every later call returns the same manager.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name is read from the embedded string table, and resources are looked
                ' up in this module's assembly.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(EmbeddedResources.GetString(291), GetType(ResourceAccessor).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
    '''ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property
End Module
