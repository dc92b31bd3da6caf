' Stand-in for Telerik UI for ASP.NET AJAX (commercial; no registry here serves it):
' the combo box, with only the members the page calls.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        Contains
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String
        Public Property Value As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class

    ''' <summary>A drop-down of its items; the posted choice sets SelectedValue.</summary>
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property Skin As String
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean
        ''' <summary>
        ''' Unlike in Telerik's combo box, these three properties do nothing here: this box allows
        ''' no typing or filtering.
        ''' </summary>
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean

        Public Property SelectedValue As String
            Get
                Return If(CStr(ViewState("SelectedValue")), "")
            End Get
            Set(value As String)
                ViewState("SelectedValue") = value
            End Set
        End Property

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item As RadComboBoxItem In Items
                writer.Write("<option value=""{0}""{1}>{2}</option>", HttpUtility.HtmlAttributeEncode(item.Value),
                             If(item.Value = SelectedValue, " selected=""selected""", ""), HttpUtility.HtmlEncode(item.Text))
            Next
        End Sub

        ''' <summary>
        ''' The posted value is stored unchecked and False is returned, so no change event ever
        ''' follows; Telerik's RadComboBox raises SelectedIndexChanged.
        ''' </summary>
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedValue = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
