Namespace My.Resources

    'Ressources fortement typées de Resource_Points.resx (images de remplacement)
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Resource_Points

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Tr_Explorer.Resource_Points", GetType(Resource_Points).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property CIBLE_QUETE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CIBLE_QUETE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property QUETE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QUETE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property ALIEN_BOSS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ALIEN_BOSS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property ALIEN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ALIEN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property BETE_BOSS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BETE_BOSS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property BETE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BETE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property LOGO() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LOGO"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property CANON() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CANON"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property BATAILLE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BATAILLE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property INSTANCE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("INSTANCE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property SURPLUS_MILITAIRE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SURPLUS_MILITAIRE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property INGENIERIE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("INGENIERIE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property HOPITAL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HOPITAL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property CANTINE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CANTINE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property INSTRUCTEUR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("INSTRUCTEUR"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property VEHICULE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VEHICULE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property CONTROL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CONTROL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property SITE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SITE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property VENDEUR_GENERAL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VENDEUR_GENERAL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property VENDEUR_MEDICAL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VENDEUR_MEDICAL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property VENDEUR_ARMURE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VENDEUR_ARMURE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property VENDEUR_ARME() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VENDEUR_ARME"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property BALISE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BALISE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property EMBARQUEMENT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EMBARQUEMENT"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property TELEPORTEUR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TELEPORTEUR"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property PORTAIL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PORTAIL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property AUTRES() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AUTRES"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property INFO_ZONE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("INFO_ZONE"), System.Drawing.Bitmap)
            End Get
        End Property
    End Class

End Namespace
