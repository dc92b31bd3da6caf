Option Strict On
Option Explicit On

Namespace ASP
    Partial Public Class preferences_screenoptionspasswords_aspx
        Inherits Global.preferences_screenoptionspasswords

        '''<summary>
        '''__BuildControl__control75 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18915, 72, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlImage7 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            Me.Image7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Image7"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18987, 93, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control76 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control76() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19080, 72, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlImage8 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            Me.Image8 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Image8"
            ctrl.ImageUrl = "~/images/nav_numeric.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom
            ctrl.Attributes("style") = "padding-top: 3px;"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19152, 122, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control77 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control77() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19274, 140, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlPagerStylePage control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPagerStylePage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView
            ctrl = New Global.Telerik.Web.UI.RadPageView
            Me.PagerStylePage = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PagerStylePage"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            Dim __ctrl As Global.System.Web.UI.Control
            __ctrl = Me.__BuildControl__control64
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlPagerStyleRadioButton
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control69
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlPagerStyleAlert
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control70
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage4
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control71
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage5
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control72
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage1
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control73
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage6
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control74
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage3
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control75
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage7
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control76
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlImage8
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control77
            __parser.AddParsedSubObject(__ctrl)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16354, 3082, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control78 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control78() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Grid Paging Style Tab -->" & vbCrLf & vbCrLf & "            <!-- Beginning of Chart Settings Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19436, 123, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control79 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control79() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px; float: left;"""">" & vbCrLf & "                        You can choose to show or hide the Pie Charts, as well as select a color theme for them." & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19665, 248, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlCB3_ShowCharts control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlCB3_ShowCharts() As Global.System.Web.UI.WebControls.CheckBox
            Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
            ctrl = New Global.System.Web.UI.WebControls.CheckBox
            Me.CB3_ShowCharts = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CB3_ShowCharts"
            ctrl.Text = "Visible"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19913, 66, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control80 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control80() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19979, 6, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlChartsVisibleAlert control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChartsVisibleAlert() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            Me.ChartsVisibleAlert = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ChartsVisibleAlert"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            ctrl.Visible = False
            ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19985, 203, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control81 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control81() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                        <br />" & vbCrLf & "                        <strong>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20188, 78, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlLabel3 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label
            ctrl = New Global.System.Web.UI.WebControls.Label
            Me.Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Label3"
            ctrl.Text = "Choose Color Theme :"
            ctrl.Attributes("style") = "float: left; margin-top: 3px;"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20266, 116, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control82 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control82() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl("</strong>  " & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20382, 37, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control84 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control84() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Default"
            ctrl.Value = "default"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20720, 58, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control85 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Blue Opal"
            ctrl.Value = "blueopal"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20812, 61, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control86 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Bootstrap"
            ctrl.Value = "bootstrap"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20907, 62, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control87 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Silver"
            ctrl.Value = "silver"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21003, 56, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control88 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control88() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Uniform"
            ctrl.Value = "uniform"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21093, 58, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control89 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Metro"
            ctrl.Value = "metro"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21185, 54, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control90 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Black"
            ctrl.Value = "black"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21273, 54, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control91 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Metro Black"
            ctrl.Value = "metroblack"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21361, 65, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control92 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "High Contrast"
            ctrl.Value = "highcontrast"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21460, 69, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control93 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control93() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Moonlight"
            ctrl.Value = "moonlight"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21563, 62, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control94 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control94() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Flat"
            ctrl.Value = "flat"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21659, 52, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control83 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control83(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl1 = Me.__BuildControl__control84
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control85
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control86
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control87
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control88
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control89
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control90
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control91
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control92
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control93
            __ctrl.Add(__ctrl1)
            __ctrl1 = Me.__BuildControl__control94
            __ctrl.Add(__ctrl1)
        End Sub

        '''<summary>
        '''__BuildControlPieChartTheme control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPieChartTheme() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox
            ctrl = New Global.Telerik.Web.UI.RadComboBox
            Me.PieChartTheme = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PieChartTheme"
            ctrl.Skin = "Metro"
            ctrl.AutoPostBack = False
            ctrl.CausesValidation = False
            ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
            ctrl.AllowCustomText = False
            ctrl.MarkFirstMatch = False
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 5px;")
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection
            __ctrl = ctrl.Items
            Me.__BuildControl__control83(__ctrl)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20419, 1378, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control95 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        &nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21797, 32, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlPieChartAlert control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPieChartAlert() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image
            ctrl = New Global.System.Web.UI.WebControls.Image
            Me.PieChartAlert = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PieChartAlert"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            ctrl.Visible = False
            ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            ctrl.Attributes("style") = "float: left; margin-top: 5px; margin-left: 5px;"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21829, 254, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control96 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22083, 46, True})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControlChartSettingsPage control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChartSettingsPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As Global.Telerik.Web.UI.RadPageView
            ctrl = New Global.Telerik.Web.UI.RadPageView
            Me.ChartSettingsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ChartSettingsPage"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            Dim __ctrl As Global.System.Web.UI.Control
            __ctrl = Me.__BuildControl__control79
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlCB3_ShowCharts
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control80
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlChartsVisibleAlert
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control81
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlLabel3
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control82
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlPieChartTheme
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control95
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControlPieChartAlert
            __parser.AddParsedSubObject(__ctrl)
            __ctrl = Me.__BuildControl__control96
            __parser.AddParsedSubObject(__ctrl)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19559, 2592, False})
            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control97 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl
            Dim ctrl As Global.System.Web.UI.LiteralControl
            ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Chart Settings Tab -->" & vbCrLf & "                        " & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22151, 86, True})
            Return ctrl
        End Function

    End Class
End Namespace
