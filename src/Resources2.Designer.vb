'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources2

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Bukkit_Configurator.Resources2", GetType(Resources2).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to 0.0.2.0.
    '''</summary>
    Friend ReadOnly Property CurrentVersion() As String
        Get
            Return ResourceManager.GetString("CurrentVersion", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to the text shown at the first launch.
    '''</summary>
    Friend ReadOnly Property Information() As String
        Get
            Return ResourceManager.GetString("Information", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string similar to Example Author.
    '''</summary>
    Friend ReadOnly Property Manufacturer() As String
        Get
            Return ResourceManager.GetString("Manufacturer", resourceCulture)
        End Get
    End Property

End Module
