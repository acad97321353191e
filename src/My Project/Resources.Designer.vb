Namespace My.Resources

    'A strongly-typed resource module, for looking up the project's images.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        'Returns the cached ResourceManager instance used by this module.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MessageBoxWizardV2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        'The terms screen that covers the form until the user agrees.
        Friend ReadOnly Property messagedisclaimer1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("messagedisclaimer1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
