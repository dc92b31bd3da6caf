' Stand-in for Telerik UI for ASP.NET AJAX (commercial; no registry here serves it):
' the script and AJAX controls, the code block, the grid type and the skin registrar,
' with only the members the page calls. No partial updates: postbacks are whole.
Namespace Telerik.Web.UI

    ''' <summary>A block around its content.</summary>
    Public Class RadAjaxPanel
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    ''' <summary>Renders nothing of its own.</summary>
    Public Class RadAjaxManager
        Inherits WebControl

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    ''' <summary>The page names only its type.</summary>
    Public Class RadGrid
        Inherits WebControl
    End Class

End Namespace

Namespace Telerik.Web

    Public NotInheritable Class SkinRegistrar

        ''' <summary>The page's web-resource URL for that type and name.</summary>
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, name As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, name)
        End Function
    End Class

End Namespace
