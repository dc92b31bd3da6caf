' Stand-in for Telerik UI for ASP.NET AJAX (commercial; no registry here serves it):
' the multi-page and its page views, with only the members the page calls.
Namespace Telerik.Web.UI

    ''' <summary>A block holding its page views; only the selected one is shown at first.</summary>
    Public Class RadMultiPage
        Inherits WebControl

        Public Property SelectedIndex As Integer

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            CssClass = "rmpView"
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            Dim multiPage As RadMultiPage = DirectCast(Parent, RadMultiPage)
            If multiPage.Controls.OfType(Of RadPageView)().ToList().IndexOf(Me) <> multiPage.SelectedIndex Then
                Style("display") = "none"
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

End Namespace
