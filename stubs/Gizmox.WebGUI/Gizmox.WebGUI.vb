' Stand-in for the Visual WebGUI forms framework, which is not to be had here: only the members
' that the project calls, backed by System.Windows.Forms so that its controls run and show.
Namespace Forms
    Public Class UserControl
        Inherits System.Windows.Forms.UserControl
    End Class

    Public Class Panel
        Inherits System.Windows.Forms.Panel
    End Class

    Public Class Label
        Inherits System.Windows.Forms.Label
    End Class

    Public Class PictureBox
        Inherits System.Windows.Forms.PictureBox
    End Class

    ' Opens its Url through Link.Open when the link is clicked.
    Public Class LinkLabel
        Inherits System.Windows.Forms.LinkLabel

        Public Property Url As String

        Protected Overrides Sub OnLinkClicked(e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            Global.Gizmox.WebGUI.Forms.Link.Open(Url)
        End Sub
    End Class

    Public Enum DockStyle
        Bottom = System.Windows.Forms.DockStyle.Bottom
    End Enum

    Public NotInheritable Class Cursors
        Public Shared ReadOnly Hand As System.Windows.Forms.Cursor = System.Windows.Forms.Cursors.Hand
    End Class

    Public Structure Padding
        Private ReadOnly valor As System.Windows.Forms.Padding

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            valor = New System.Windows.Forms.Padding(left, top, right, bottom)
        End Sub

        Public Shared Widening Operator CType(p As Padding) As System.Windows.Forms.Padding
            Return p.valor
        End Operator
    End Structure

    ' There is no browser here: the URL asked for is written to the console.
    Public NotInheritable Class Link
        Public Shared Sub Open(url As String)
            Console.WriteLine(url)
        End Sub
    End Class
End Namespace

Namespace Forms.Hosts
    ' The base of the ASP.NET pages that the framework hosts.
    Public Class AspPageBase
        Inherits System.Web.UI.Page
    End Class
End Namespace
