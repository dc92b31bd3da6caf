Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_screenoptionspasswords_aspx
    Inherits Global.preferences_screenoptionspasswords

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26541, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlgraphStyle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.graphStyle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "graphStyle"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26551, 81, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26632, 99, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26797, 4, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        Dim child As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control144()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(child)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26731, 87, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26818, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26980, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "CloseWindow();"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 31px;")
        Dim child As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control146()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(child)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26828, 175, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27003, 20, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator50() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator50 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator50"
        ctrl.ControlToValidate = "PasswordsRecords"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the number of records to display in the Passwords grid."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27023, 310, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27333, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "RecentActivityRecords"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the number of records to display in the Recent Activity grid."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27339, 320, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27659, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As Global.System.Web.UI.WebControls.ValidationSummary
        ctrl = New Global.System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27665, 120, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27785, 8, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control9())
        parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(Me.__BuildControl__control10())
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(Me.__BuildControl__control11())
        parser.AddParsedSubObject(Me.__BuildControlMainPanel())
        parser.AddParsedSubObject(Me.__BuildControl__control99())
        parser.AddParsedSubObject(Me.__BuildControlUserName_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control100())
        parser.AddParsedSubObject(Me.__BuildControlDescription_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control101())
        parser.AddParsedSubObject(Me.__BuildControlGenericField1_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control102())
        parser.AddParsedSubObject(Me.__BuildControlGenericField2_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control103())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control104())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control105())
        parser.AddParsedSubObject(Me.__BuildControlGenericField5_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control106())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control107())
        parser.AddParsedSubObject(Me.__BuildControlGenericField7_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control108())
        parser.AddParsedSubObject(Me.__BuildControlGenericField8_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control109())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control110())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control111())
        parser.AddParsedSubObject(Me.__BuildControlAccountType_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control112())
        parser.AddParsedSubObject(Me.__BuildControlURL_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control113())
        parser.AddParsedSubObject(Me.__BuildControlPassword_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control114())
        parser.AddParsedSubObject(Me.__BuildControlPasswordStrength_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control115())
        parser.AddParsedSubObject(Me.__BuildControlExpiryDate_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control116())
        parser.AddParsedSubObject(Me.__BuildControlNotes_Visible())
        parser.AddParsedSubObject(Me.__BuildControl__control117())
        parser.AddParsedSubObject(Me.__BuildControlGenericField1_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control118())
        parser.AddParsedSubObject(Me.__BuildControlGenericField2_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control119())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control120())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control121())
        parser.AddParsedSubObject(Me.__BuildControlGenericField5_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control122())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control123())
        parser.AddParsedSubObject(Me.__BuildControlGenericField7_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control124())
        parser.AddParsedSubObject(Me.__BuildControlGenericField8_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control125())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control126())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10_Label())
        parser.AddParsedSubObject(Me.__BuildControl__control127())
        parser.AddParsedSubObject(Me.__BuildControlGenericField1FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control128())
        parser.AddParsedSubObject(Me.__BuildControlGenericField2FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control129())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control130())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control131())
        parser.AddParsedSubObject(Me.__BuildControlGenericField5FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control132())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control133())
        parser.AddParsedSubObject(Me.__BuildControlGenericField7FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control134())
        parser.AddParsedSubObject(Me.__BuildControlGenericField8FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control135())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control136())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10FieldType())
        parser.AddParsedSubObject(Me.__BuildControl__control137())
        parser.AddParsedSubObject(Me.__BuildControlPasswordAuditingFilter())
        parser.AddParsedSubObject(Me.__BuildControl__control138())
        parser.AddParsedSubObject(Me.__BuildControlTheValue())
        parser.AddParsedSubObject(Me.__BuildControl__control139())
        parser.AddParsedSubObject(Me.__BuildControlObjectID())
        parser.AddParsedSubObject(Me.__BuildControl__control140())
        parser.AddParsedSubObject(Me.__BuildControlObjectValue())
        parser.AddParsedSubObject(Me.__BuildControl__control141())
        parser.AddParsedSubObject(Me.__BuildControlPasswordID())
        parser.AddParsedSubObject(Me.__BuildControl__control142())
        parser.AddParsedSubObject(Me.__BuildControlgraphStyle())
        parser.AddParsedSubObject(Me.__BuildControl__control143())
        parser.AddParsedSubObject(Me.__BuildControlSaveButton())
        parser.AddParsedSubObject(Me.__BuildControl__control145())
        parser.AddParsedSubObject(Me.__BuildControlCancelButton())
        parser.AddParsedSubObject(Me.__BuildControl__control147())
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator50())
        parser.AddParsedSubObject(Me.__BuildControl__control148())
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator1())
        parser.AddParsedSubObject(Me.__BuildControl__control149())
        parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
        parser.AddParsedSubObject(Me.__BuildControl__control150())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6316, 21484, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27800, 18, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As preferences_screenoptionspasswords_aspx)
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control2())
        parser.AddParsedSubObject(Me.__BuildControlHead1())
        parser.AddParsedSubObject(Me.__BuildControl__control8())
        parser.AddParsedSubObject(Me.__BuildControlform1())
        parser.AddParsedSubObject(Me.__BuildControl__control151())
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(preferences_screenoptionspasswords_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(preferences_screenoptionspasswords_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1194398388
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
