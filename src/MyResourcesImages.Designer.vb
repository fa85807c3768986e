'''<summary>
'''    Enumerator for files included in MyResources
'''</summary>
Friend Enum MyResourcesImages
  <Global.System.ComponentModel.DescriptionAttribute("white.jpg")>
  white
  <Global.System.ComponentModel.DescriptionAttribute("logo_pq_splash_.png")>
  LogoGalmelioSplash
  <Global.System.ComponentModel.DescriptionAttribute("logo_galmelio.png")>
  logoGalmelio
End Enum
