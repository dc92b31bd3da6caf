Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class preferences_screenoptionspasswords_aspx
        Inherits Global.preferences_screenoptionspasswords

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/preferences/screenoptionspasswords.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/preferences/screenoptionspasswords.aspx"
                dependencies(1) = "~/preferences/screenoptionspasswords.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 229, 68, True})
            Return markup
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            End If
            Return Nothing
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 333, 81, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/Menu.Metro.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 416, 76, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control5() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8537.min.js""></script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 492, 168, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control6() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {pageTitle, Nothing, 660, 15, False})
            Return pageTitle
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As New Literal()
            Me.litHead = headLiteral
            headLiteral.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 677, 43, False})
            Return headLiteral
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control7))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 722, 1536, False})
            Return codeBlock
        End Function

        Private Sub __Render__control7(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/screenoptionspasswords.aspx", 759, 349, True})
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/screenoptionspasswords.aspx", 1108, 131, False})
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/screenoptionspasswords.aspx", 1239, 996, True})
            Me.WriteUTF8ResourceString(__w, 349, 996, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 2260, 4033, False})
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/screenoptionspasswords.aspx", 2316, 2505, True})
            Me.WriteUTF8ResourceString(__w, 1345, 2505, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/screenoptionspasswords.aspx", 4821, 35, False})
            __w.Write(Me.PasswordListsListBox.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/screenoptionspasswords.aspx", 4856, 1414, True})
            Me.WriteUTF8ResourceString(__w, 3850, 1414, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim stylesheetLink As HtmlLink = Me.__BuildControl__control3()
            Dim menuLink As HtmlLink
            Dim scripts As LiteralControl
            Dim pageTitle As HtmlTitle
            Dim headLiteral As Literal
            Dim resourceBlock As Telerik.Web.UI.RadCodeBlock
            Dim scriptBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(stylesheetLink)
            menuLink = Me.__BuildControl__control4()
            parser.AddParsedSubObject(menuLink)
            scripts = Me.__BuildControl__control5()
            parser.AddParsedSubObject(scripts)
            pageTitle = Me.__BuildControl__control6()
            parser.AddParsedSubObject(pageTitle)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            resourceBlock = Me.__BuildControl__control7()
            parser.AddParsedSubObject(resourceBlock)
            scriptBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(scriptBlock)
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 297, 6005, False})
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 6302, 14, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 6348, 7, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim radScriptManager As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = radScriptManager
            radScriptManager.ID = "RadScriptManager1"
            radScriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {radScriptManager, Nothing, 6355, 126, False})
            Return radScriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 6481, 6, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 6487, 168, False})
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 6655, 107, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control12() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbCrLf & "     <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 6848, 160, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImage2() As Image
            Dim titleImage As New Image()
            Me.Image2 = titleImage
            titleImage.ApplyStyleSheetSkin(Me)
            titleImage.ID = "Image2"
            titleImage.ImageUrl = "~/images/black-screen-options-16.png"
            titleImage.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {titleImage, Nothing, 7008, 110, False})
            Return titleImage
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control13() As LiteralControl
            Dim markup As New LiteralControl("&nbsp;Screen Options</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px;""></div> " & vbCrLf & vbCrLf & "        <div style=""padding-bottom: 10px;"">" & vbCrLf & "            Please review each of the tabs below, and customize the page as required." & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 7118, 230, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control14() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "                <br />" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 7412, 42, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImage11() As Image
            Dim infoImage As New Image()
            Me.Image11 = infoImage
            infoImage.ApplyStyleSheetSkin(Me)
            infoImage.ID = "Image11"
            infoImage.ImageUrl = "~/images/red-info-16.png"
            infoImage.ImageAlign = ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {infoImage, Nothing, 7454, 100, False})
            Return infoImage
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control15() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "                &nbsp;Please note your Security Administrators of Passwordstate have set various preferences for you via a User Account Policy, which cannot be changed. These disabled options will have a Red flag displayed next to them." & vbCrLf & "                <br />" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 7554, 276, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlUserAccountPolicyLabel() As HtmlGenericControl
            Dim policyDiv As New HtmlGenericControl("div")
            Me.UserAccountPolicyLabel = policyDiv
            policyDiv.ID = "UserAccountPolicyLabel"
            policyDiv.Visible = False
            Dim lineBreak As LiteralControl = Me.__BuildControl__control14()
            Dim infoImage As Image
            Dim policyText As LiteralControl
            Dim parser As IParserAccessor = policyDiv
            parser.AddParsedSubObject(lineBreak)
            infoImage = Me.__BuildControlImage11()
            parser.AddParsedSubObject(infoImage)
            policyText = Me.__BuildControl__control15()
            parser.AddParsedSubObject(policyText)
            Me.__PageInspector_SetTraceData(New Object() {policyDiv, Nothing, 7348, 488, False})
            Return policyDiv
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control16() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 7836, 28, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control18() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Password Columns"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 8056, 57, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control19() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Passwords Grid"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 8131, 55, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control20() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Recent Activity Grid"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 8204, 61, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control21() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Grid Paging Style"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 8283, 58, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control22() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Chart Settings"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 8359, 55, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim passwordColumnsTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control18()
            __ctrl.Add(passwordColumnsTab)
            Dim passwordsGridTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control19()
            __ctrl.Add(passwordsGridTab)
            Dim recentActivityTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control20()
            __ctrl.Add(recentActivityTab)
            Dim pagingStyleTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control21()
            __ctrl.Add(pagingStyleTab)
            Dim chartSettingsTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control22()
            __ctrl.Add(chartSettingsTab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.SelectedIndex = 0
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            tabStrip.Width = New Unit(808.0R, UnitType.Pixel)
            Me.__BuildControl__control17(tabStrip.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 7864, 603, False})
            Return tabStrip
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control23() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->                        " & vbCrLf & "         ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 8467, 141, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control24() As LiteralControl
            Dim markup As New LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->" & vbCrLf & vbCrLf & "               <!-- Beginning of Password Columns Tab -->" & vbCrLf & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 8749, 155, True})
            Return markup
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control25() As LiteralControl
            Dim markup As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px; float: left;"""">" & vbCrLf & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td valign=""top"" style=""height: 20px;"">Visible Columns</td>" & vbCrLf & "                                <td valign=""top"" style=""width: 20px;height: 20px;""></td>" & vbCrLf & "                                <td valign=""top"" style=""height: 20px;"">" & vbCrLf & "                                    Apply to the following Password Lists (")
            Me.__PageInspector_SetTraceData(New Object() {markup, Nothing, 9012, 509, True})
            Return markup
        End Function

    End Class
End Namespace
