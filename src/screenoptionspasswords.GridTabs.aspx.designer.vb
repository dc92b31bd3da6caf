Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebParts
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_screenoptionspasswords_aspx
    Inherits Global.preferences_screenoptionspasswords

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCB1_ShowFilters() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.CB1_ShowFilters = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CB1_ShowFilters"
        __ctrl.Text = "Filters"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14019, 67, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCB1_Header() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.CB1_Header = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CB1_Header"
        __ctrl.Text = "Header"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14086, 61, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14147, 6, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowPHeaderFiltersAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.ShowPHeaderFiltersAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowPHeaderFiltersAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14153, 208, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        Number of records per page:<br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14361, 73, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordsRecords() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordsRecords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordsRecords"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(165.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14434, 94, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Note: </strong>" & vbCrLf & "                        specifying 0 will display all records, but can slow down page rendering significantly if you have many records to display." & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14528, 281, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordSettingsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordSettingsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordSettingsPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control53()
        Dim __ctrl2, __ctrl3 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        Dim __ctrl5 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        Dim __ctrl7 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlCB1_ShowFilters()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControlCB1_Header()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control54()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlShowPHeaderFiltersAlert()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control55()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControlPasswordsRecords()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControl__control56()
        __parser.AddParsedSubObject(__ctrl8)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13596, 1235, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Passwords GridTab -->" & vbCrLf & "                        " & vbCrLf & "            <!-- Beginning of Recent Activity Grid Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14831, 153, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        For the Recent Activity Grid below, please select which attributes you would like to show or hide, and how many records you would like to display on the screen." & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15091, 306, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCB2_ShowGrid() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.CB2_ShowGrid = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CB2_ShowGrid"
        __ctrl.Text = "Visible"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15397, 64, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15461, 1, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCB2_Header() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.CB2_Header = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CB2_Header"
        __ctrl.Text = "Header"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15462, 61, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15523, 6, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowRAVisibleHeaderAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.ShowRAVisibleHeaderAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowRAVisibleHeaderAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15529, 209, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        Number of records per page:<br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15738, 73, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRecentActivityRecords() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RecentActivityRecords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentActivityRecords"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(165.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15811, 99, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & "        <br /><br />" & vbCrLf & "                        <strong>Note: </strong>" & vbCrLf & "                        specifying 0 will display all records, but can slow down page rendering significantly if you have many records to display." & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15910, 269, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRecentActivityPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.RecentActivityPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentActivityPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control58()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlCB2_ShowGrid()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control59()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlCB2_Header()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control60()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlShowRAVisibleHeaderAlert()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control61()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlRecentActivityRecords()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control62()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14984, 1217, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Recent Activity Grid Tab -->" & vbCrLf & "                        " & vbCrLf & "            <!-- Beginning of Grid Paging Style Tab -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16201, 153, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""padding: 10px; float: left;"""">" & vbCrLf & "                    Please select which Paging style you would like to use for the Passwords and Recent Activity Grids - The pagers will appear in the footer of the grid." & vbCrLf & "                    <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "    <div style=""float: left;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16457, 328, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "NextPrev"
        __ctrl.Text = "Next Previous Buttons"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "Slider"
        __ctrl.Text = "Slider"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "Numeric Pages"
        __ctrl.Text = ""
        __ctrl.Text = "Numeric Pages"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control66()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control67()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control68()
        __ctrl.Add(__ctrl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStyleRadioButton() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PagerStyleRadioButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PagerStyleRadioButton"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control65(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16785, 456, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17241, 32, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPagerStyleAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.PagerStyleAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PagerStyleAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; margin-top: 5px; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17273, 256, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                        <table cellspacing=""0"" cellpadding=""0"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top; padding-bottom: 5px;""><strong>Next Previous Buttons</strong></td>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17529, 341, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image4"
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17870, 93, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td style=""vertical-align: top;""><strong>Slider</strong></td>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17963, 167, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18130, 93, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td style=""vertical-align: top;""><strong>Numeric</strong></td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18223, 237, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        __ctrl.ImageUrl = "~/images/nav_nextprev.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Middle
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18460, 97, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18557, 72, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage6() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image6"
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(20.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(1.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18629, 93, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18722, 72, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image3"
        __ctrl.ImageUrl = "~/images/nav_slider.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Bottom
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18794, 121, False})
        Return __ctrl
    End Function
End Class
End Namespace
