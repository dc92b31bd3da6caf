' Stand-in for Telerik UI for ASP.NET AJAX (commercial; no registry here serves it):
' the list box, with only the members the page calls.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Class RadListBoxItem
        Inherits Control

        Public Property Text As String
        Public Property Value As String
        Public Property Enabled As Boolean = True
        Public Property Checked As Boolean
    End Class

    Public Class RadListBoxItemCollection
        Inherits List(Of RadListBoxItem)
    End Class

    ''' <summary>Renders each item, with a checkbox when CheckBoxes is set. On postback the ticks the
    ''' browser posted set each enabled item's Checked; the items themselves are kept in view state.</summary>
    Public Class RadListBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New RadListBoxItemCollection()
        Public Property CheckBoxes As Boolean
        Public Property Skin As String
        Public Property CausesValidation As Boolean
        ''' <summary>
        ''' CausesValidation and AutoPostBack are kept but unused here, so a tick never posts the
        ''' page; Telerik's RadListBox posts back on a selection change when AutoPostBack is set.
        ''' </summary>
        Public Property AutoPostBack As Boolean

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If CheckBoxes Then Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            Style("overflow") = "auto"
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For index As Integer = 0 To Items.Count - 1
                Dim item As RadListBoxItem = Items(index)
                writer.Write("<div class=""rlbItem""><label>")
                If CheckBoxes Then
                    writer.Write("<input type=""checkbox"" name=""{0}"" value=""{1}""{2}{3} /> ", UniqueID, index,
                                 If(item.Checked, " checked=""checked""", ""), If(item.Enabled, "", " disabled=""disabled"""))
                End If
                writer.Write(HttpUtility.HtmlEncode(item.Text))
                writer.Write("</label></div>")
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim ticked As String() = If(postCollection.GetValues(postDataKey), New String() {})
            For index As Integer = 0 To Items.Count - 1
                If Items(index).Enabled Then Items(index).Checked = ticked.Contains(index.ToString())
            Next
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Dim saved As Object() = Items.Select(Function(item) New Object() {item.Text, item.Value, item.Enabled, item.Checked}).ToArray()
            Return New Pair(MyBase.SaveViewState(), saved)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state As Pair = DirectCast(savedState, Pair)
            MyBase.LoadViewState(state.First)
            Items.Clear()
            For Each saved As Object() In DirectCast(state.Second, Object())
                Items.Add(New RadListBoxItem With {.Text = saved(0), .Value = saved(1), .Enabled = saved(2), .Checked = saved(3)})
            Next
        End Sub
    End Class

End Namespace
