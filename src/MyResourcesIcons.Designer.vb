'''<summary>
'''    Enumerator for files included in MyResources
'''</summary>
Friend Enum MyResourcesIcons
  <Global.System.ComponentModel.DescriptionAttribute("bt_ativar.png")>
  ativar
  <Global.System.ComponentModel.DescriptionAttribute("bt_previsualizar.png")>
  previsualizar
  <Global.System.ComponentModel.DescriptionAttribute("bt_add_image.png.png")>
  AdicionarImagem
  <Global.System.ComponentModel.DescriptionAttribute("edit.png")>
  edit
  <Global.System.ComponentModel.DescriptionAttribute("trash.png")>
  delete
  <Global.System.ComponentModel.DescriptionAttribute("save-icon-red.png")>
  saveRed
  <Global.System.ComponentModel.DescriptionAttribute("save-icon.png")>
  save
  <Global.System.ComponentModel.DescriptionAttribute("bt_add_image.png")>
  AddImg
End Enum
