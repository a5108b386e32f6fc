' Gives lazy access to one ResourceManager for this assembly's embedded resources and keeps a
' culture value that callers can set. The manager is built on the first read of ResourceManager
' and reused on later reads. Culture only stores and returns whatever it is given.
Namespace App.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0")>
    Friend Module ResourceHelper

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        '''   Return the cached ResourceManager instance used by this class.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager As Global.System.Resources.ResourceManager
            Get
                ' A manager is created only when none is cached yet; every later read returns the
                ' cached one.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name and this assembly decide which embedded resource set is
                    ' searched; constructing the manager does not check that the set exists.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SYMERO3872iSTN3872ruction_System", GetType(ResourceHelper).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        '''   Overrides the current thread's CurrentUICulture property for all
        '''   resource lookups using this strongly typed resource class.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' Nothing is accepted and leaves the culture unset.
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace
