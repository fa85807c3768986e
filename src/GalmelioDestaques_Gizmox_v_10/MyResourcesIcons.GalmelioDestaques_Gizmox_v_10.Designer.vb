Namespace GalmelioDestaques_Gizmox_v_10
  '''<summary>
  '''    Enumerator for files included in MyResources
  '''</summary>
  Friend Enum MyResourcesIcons
    <Global.System.ComponentModel.DescriptionAttribute("edit.png")> _
    edit
    <Global.System.ComponentModel.DescriptionAttribute("trash.png")> _
    delete
  End Enum
End Namespace
