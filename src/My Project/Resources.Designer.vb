Namespace My.Resources

    'Ressources fortement typées de Resources.resx (images de remplacement)
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Resources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Tr_Explorer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property LOUPE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LOUPE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property EDITER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EDITER"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPRIMER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SUPPRIMER"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property PROPOSER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PROPOSER"), System.Drawing.Bitmap)
            End Get
        End Property
    End Class

End Namespace
