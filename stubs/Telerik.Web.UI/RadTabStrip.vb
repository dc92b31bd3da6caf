' Stand-in for Telerik UI for ASP.NET AJAX (commercial; no registry here serves it):
' the tab strip, with only the members the page calls.
Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    ''' <summary>One link per tab; a click shows the matching page view of the multi-page named by
    ''' MultiPageID and hides the others, in the browser, without a postback.</summary>
    Public Class RadTabStrip
        Inherits WebControl

        Private Const SelectScript As String =
            "function radTabStripSelect(link, multiPageId, index) {" & vbLf &
            "  var links = link.parentNode.parentNode.getElementsByTagName('a');" & vbLf &
            "  for (var i = 0; i < links.length; i++) links[i].className = i == index ? 'rtsLink rtsSelected' : 'rtsLink';" & vbLf &
            "  var views = document.querySelectorAll('#' + multiPageId + ' > .rmpView');" & vbLf &
            "  for (var j = 0; j < views.length; j++) views[j].style.display = j == index ? '' : 'none';" & vbLf &
            "  return false;" & vbLf &
            "}"

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property SelectedIndex As Integer
        Public Property MultiPageID As String
        Public Property Orientation As TabStripOrientation
        Public Property Skin As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select", SelectScript, True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim multiPageClientId As String = NamingContainer.FindControl(MultiPageID).ClientID
            writer.Write("<ul class=""rtsUL"">")
            For index As Integer = 0 To Tabs.Count - 1
                writer.Write("<li class=""rtsLI""><a href=""#"" class=""{0}"" onclick=""return radTabStripSelect(this, '{1}', {2});"">{3}</a></li>",
                             If(index = SelectedIndex, "rtsLink rtsSelected", "rtsLink"), multiPageClientId, index,
                             HttpUtility.HtmlEncode(Tabs(index).Text))
            Next
            writer.Write("</ul>")
        End Sub
    End Class

End Namespace
