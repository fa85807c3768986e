' Stand-in for the Telerik ASP.NET AJAX controls, which are not to be had here: only the two
' controls that the message pages hold.

' Stands in for the script manager; it renders nothing.
Public Class RadScriptManager
    Inherits System.Web.UI.Control
End Class

' Stands in for the rich-text editor: renders its Content as the HTML of an editable area.
Public Class RadEditor
    Inherits System.Web.UI.WebControls.WebControl

    Public Property Content As String

    Protected Overrides Sub Render(writer As System.Web.UI.HtmlTextWriter)
        writer.Write("<div id=""" & ClientID & """ contenteditable=""true"">" & Content & "</div>")
    End Sub
End Class
