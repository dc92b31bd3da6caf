Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_screenoptionspasswords_aspx
    Inherits Global.preferences_screenoptionspasswords

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Show All")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9658, 8, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAllPLButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.ShowAllPLButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowAllPLButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "showLoadingAnimation2();"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control26()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9521, 162, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(") " & vbCrLf & "                                    (")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9683, 41, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Select All")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9863, 10, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton1() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "selectAllItems(); return false;"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control28()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9724, 166, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(")" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9890, 39, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLoadingAnimation2() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.LoadingAnimation2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LoadingAnimation2"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/loading.gif"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: relative; float: right; margin-top: 2px; padding-right: 7px; display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9929, 212, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td valign=""top"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10141, 197, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        __ctrl.Enabled = False
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10591, 84, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Name"
        __ctrl.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10721, 60, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10827, 65, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Account Type"
        __ctrl.Value = "AccountType"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10938, 66, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11050, 49, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password"
        __ctrl.Value = "Password"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11145, 59, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Strength"
        __ctrl.Value = "PasswordStrength"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11250, 76, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Expiry Date"
        __ctrl.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11372, 64, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 1"
        __ctrl.Value = "GenericField1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11482, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 2"
        __ctrl.Value = "GenericField2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11599, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 3"
        __ctrl.Value = "GenericField3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11716, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 4"
        __ctrl.Value = "GenericField4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11833, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 5"
        __ctrl.Value = "GenericField5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11950, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 6"
        __ctrl.Value = "GenericField6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12067, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 7"
        __ctrl.Value = "GenericField7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12184, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 8"
        __ctrl.Value = "GenericField8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12301, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 9"
        __ctrl.Value = "GenericField9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12418, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 10"
        __ctrl.Value = "GenericField10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12535, 73, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As Global.Telerik.Web.UI.RadListBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control32()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control33()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control34()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control35()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control36()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control39()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control41()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control46()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control47()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control48()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadListBoxItem = Me.__BuildControl__control49()
        __ctrl.Add(__ctrl18)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordColumnsListBox() As Global.Telerik.Web.UI.RadListBox
        Dim __ctrl As Global.Telerik.Web.UI.RadListBox
        __ctrl = New Global.Telerik.Web.UI.RadListBox()
        Me.PasswordColumnsListBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordColumnsListBox"
        __ctrl.CheckBoxes = True
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(260.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control31(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10338, 2379, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td valign=""top"" style=""width: 20px;""></td>" & vbCrLf & "                                <td valign=""top"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12717, 205, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListsListBox() As Global.Telerik.Web.UI.RadListBox
        Dim __ctrl As Global.Telerik.Web.UI.RadListBox
        __ctrl = New Global.Telerik.Web.UI.RadListBox()
        Me.PasswordListsListBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListsListBox"
        __ctrl.CheckBoxes = True
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(500.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(260.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12922, 348, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13270, 154, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsColumnPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordsColumnPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordsColumnPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control25()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlShowAllPLButton()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control27()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control29()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlLoadingAnimation2()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control30()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadListBox = Me.__BuildControlPasswordColumnsListBox()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control50()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadListBox = Me.__BuildControlPasswordListsListBox()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control51()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8904, 4542, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Password Columns Tab -->" & vbCrLf & "                        " & vbCrLf & "            <!-- Beginning of Passwords Grid Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13446, 150, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px; float: left;"""">" & vbCrLf & "                        For the Passwords Grid below, please select which attributes you would like to show or hide, and how many records you would like to display on the screen." & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13705, 314, True})
        Return __ctrl
    End Function
End Class
End Namespace
