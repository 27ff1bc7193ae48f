' Stand-ins for the DevExpress skin members that the document editor (RichEditRibbonForm) calls: the
' stand-in forms have no skins, so each does nothing.

Namespace App.Ui

    ''' <summary>Skin registration before the form is built (SkinManager.EnableFormSkins). The stand-in forms
    ''' have no skins, so there is nothing to register.</summary>
    Friend NotInheritable Class FormSkinsEnabler
        Public Shared Sub Run()
        End Sub
    End Class

    ''' <summary>Registration of the extra skins for the skins gallery (BonusSkins.Register). The stand-in has
    ''' no skins, so there is nothing to register.</summary>
    Friend NotInheritable Class BonusSkinsRegistrar
        Public Shared Sub Run()
        End Sub
    End Class

    ''' <summary>Filling of the skins gallery item with the skins (SkinHelper.InitSkinGallery(item, useCustomSkins)).
    ''' The stand-in forms have no skins, so there is nothing to fill.</summary>
    Friend NotInheritable Class SkinGalleryInitializer
        Public Shared Sub Run(ByVal target As Object, ByVal value As Boolean)
        End Sub
    End Class

End Namespace
