Namespace GalmelioDestaques_Gizmox_v_10
  '''<summary>
  '''    Enumerator for files included in MyResources
  '''</summary>
  Friend Enum MyResourcesImages
    <Global.System.ComponentModel.DescriptionAttribute("logo_escola.png")> _
    LogoEscola
    <Global.System.ComponentModel.DescriptionAttribute("logo_pq_splash.png")> _
    LogoGalmelioSplash
    <Global.System.ComponentModel.DescriptionAttribute("logo_galmelio.png")> _
    logoGalmelio
  End Enum
End Namespace
