' The base of the project's user controls, a UserControl of the forms framework.
Namespace GalmelioMais.Gizmox
    Public Class UserControlBase
        Inherits Global.Gizmox.WebGUI.Forms.UserControl
    End Class
End Namespace
