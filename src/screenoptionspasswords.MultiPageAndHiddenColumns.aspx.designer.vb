Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class preferences_screenoptionspasswords_aspx
    Inherits Global.preferences_screenoptionspasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        multiPage.Width = New Unit(806.0R, UnitType.Pixel)
        multiPage.Height = New Unit(300.0R, UnitType.Pixel)
        multiPage.CssClass = "multiPage"
        CType(multiPage, IAttributeAccessor).SetAttribute("style", "float: left;")
        Dim parser As IParserAccessor = multiPage
        parser.AddParsedSubObject(Me.__BuildControl__control24())
        parser.AddParsedSubObject(Me.__BuildControlPasswordsColumnPage())
        parser.AddParsedSubObject(Me.__BuildControl__control52())
        parser.AddParsedSubObject(Me.__BuildControlPasswordSettingsPage())
        parser.AddParsedSubObject(Me.__BuildControl__control57())
        parser.AddParsedSubObject(Me.__BuildControlRecentActivityPage())
        parser.AddParsedSubObject(Me.__BuildControl__control63())
        parser.AddParsedSubObject(Me.__BuildControlPagerStylePage())
        parser.AddParsedSubObject(Me.__BuildControl__control78())
        parser.AddParsedSubObject(Me.__BuildControlChartSettingsPage())
        parser.AddParsedSubObject(Me.__BuildControl__control97())
        Me.__PageInspector_SetTraceData(New Object() {multiPage, Nothing, 8608, 13652, False})
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As LiteralControl
        Dim literal As New LiteralControl("                                        " & vbCrLf & vbCrLf & "    </div>" & vbCrLf & "    </div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22260, 72, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(Me.__BuildControl__control12())
        parser.AddParsedSubObject(Me.__BuildControlImage2())
        parser.AddParsedSubObject(Me.__BuildControl__control13())
        parser.AddParsedSubObject(Me.__BuildControlUserAccountPolicyLabel())
        parser.AddParsedSubObject(Me.__BuildControl__control16())
        parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(Me.__BuildControl__control23())
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(Me.__BuildControl__control98())
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 6762, 15593, False})
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22355, 67, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.UserName_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UserName_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22422, 69, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22491, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.Description_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Description_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22501, 72, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22573, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField1_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22583, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22657, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField2_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22667, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22741, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField3_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22751, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22825, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField4_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22835, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22909, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField5_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 22919, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22993, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField6_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23003, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23077, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField7_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23087, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23161, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField8_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23171, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23245, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField9_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23255, 74, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23329, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.GenericField10_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField10_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23339, 75, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23414, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.AccountType_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AccountType_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23424, 72, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23496, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.URL_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "URL_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23506, 64, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23570, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.Password_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Password_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23580, 69, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23649, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.PasswordStrength_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordStrength_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23659, 77, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23736, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.ExpiryDate_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ExpiryDate_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23746, 71, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23817, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Visible() As CheckBox
        Dim box As New CheckBox()
        Me.Notes_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Notes_Visible"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 23827, 66, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23893, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Label() As TextBox
        Dim field As New TextBox()
        Me.GenericField1_Label = field
        field.ApplyStyleSheetSkin(Me)
        field.ID = "GenericField1_Label"
        field.Visible = False
        field.Text = "GenericField1"
        Me.__PageInspector_SetTraceData(New Object() {field, Nothing, 23903, 104, False})
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24007, 10, True})
        Return literal
    End Function

End Class
End Namespace
