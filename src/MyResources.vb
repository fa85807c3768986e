' Loads the images embedded in the project, each under the file name that its enum member's
' Description gives.
Friend Module MyResources
    Friend Function GetImage(imagem As MyResourcesImages) As Image
        Dim campo = GetType(MyResourcesImages).GetField(imagem.ToString())
        Dim descricao As ComponentModel.DescriptionAttribute = Attribute.GetCustomAttribute(campo, GetType(ComponentModel.DescriptionAttribute))
        Return Image.FromStream(Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(descricao.Description))
    End Function
End Module
