''' <summary>The page's own class: the Screen Options popup of the Passwords grid.
''' The generated class ASP.preferences_screenoptionspasswords_aspx builds its controls.</summary>
Partial Public Class preferences_screenoptionspasswords
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Controls declared by the page's markup; WithEvents lets the Handles clauses below bind the
    ''' ShowAllPLButton and SaveButton clicks.
    ''' </summary>
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Image
    Protected WithEvents UserAccountPolicyLabel As HtmlGenericControl
    Protected WithEvents Image11 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PasswordsColumnPage As Telerik.Web.UI.RadPageView
    Protected WithEvents ShowAllPLButton As LinkButton
    Protected WithEvents LinkButton1 As LinkButton
    Protected WithEvents LoadingAnimation2 As Image
    Protected WithEvents PasswordColumnsListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents PasswordListsListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents PasswordSettingsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents CB1_ShowFilters As CheckBox
    Protected WithEvents CB1_Header As CheckBox
    Protected WithEvents ShowPHeaderFiltersAlert As Image
    Protected WithEvents PasswordsRecords As TextBox
    Protected WithEvents RecentActivityPage As Telerik.Web.UI.RadPageView
    Protected WithEvents CB2_ShowGrid As CheckBox
    Protected WithEvents CB2_Header As CheckBox
    Protected WithEvents ShowRAVisibleHeaderAlert As Image
    Protected WithEvents RecentActivityRecords As TextBox
    Protected WithEvents PagerStylePage As Telerik.Web.UI.RadPageView
    Protected WithEvents PagerStyleRadioButton As RadioButtonList
    Protected WithEvents PagerStyleAlert As Image
    Protected WithEvents Image4 As Image
    Protected WithEvents Image5 As Image
    Protected WithEvents Image1 As Image
    Protected WithEvents Image6 As Image
    Protected WithEvents Image3 As Image
    Protected WithEvents Image7 As Image
    Protected WithEvents Image8 As Image
    Protected WithEvents ChartSettingsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents CB3_ShowCharts As CheckBox
    Protected WithEvents ChartsVisibleAlert As Image
    Protected WithEvents Label3 As Label
    Protected WithEvents PieChartTheme As Telerik.Web.UI.RadComboBox
    Protected WithEvents PieChartAlert As Image
    Protected WithEvents UserName_Visible As CheckBox
    Protected WithEvents Description_Visible As CheckBox
    Protected WithEvents GenericField1_Visible As CheckBox
    Protected WithEvents GenericField2_Visible As CheckBox
    Protected WithEvents GenericField3_Visible As CheckBox
    Protected WithEvents GenericField4_Visible As CheckBox
    Protected WithEvents GenericField5_Visible As CheckBox
    Protected WithEvents GenericField6_Visible As CheckBox
    Protected WithEvents GenericField7_Visible As CheckBox
    Protected WithEvents GenericField8_Visible As CheckBox
    Protected WithEvents GenericField9_Visible As CheckBox
    Protected WithEvents GenericField10_Visible As CheckBox
    Protected WithEvents AccountType_Visible As CheckBox
    Protected WithEvents URL_Visible As CheckBox
    Protected WithEvents Password_Visible As CheckBox
    Protected WithEvents PasswordStrength_Visible As CheckBox
    Protected WithEvents ExpiryDate_Visible As CheckBox
    Protected WithEvents Notes_Visible As CheckBox
    Protected WithEvents GenericField1_Label As TextBox
    Protected WithEvents GenericField2_Label As TextBox
    Protected WithEvents GenericField3_Label As TextBox
    Protected WithEvents GenericField4_Label As TextBox
    Protected WithEvents GenericField5_Label As TextBox
    Protected WithEvents GenericField6_Label As TextBox
    Protected WithEvents GenericField7_Label As TextBox
    Protected WithEvents GenericField8_Label As TextBox
    Protected WithEvents GenericField9_Label As TextBox
    Protected WithEvents GenericField10_Label As TextBox
    Protected WithEvents GenericField1FieldType As TextBox
    Protected WithEvents GenericField2FieldType As TextBox
    Protected WithEvents GenericField3FieldType As TextBox
    Protected WithEvents GenericField4FieldType As TextBox
    Protected WithEvents GenericField5FieldType As TextBox
    Protected WithEvents GenericField6FieldType As TextBox
    Protected WithEvents GenericField7FieldType As TextBox
    Protected WithEvents GenericField8FieldType As TextBox
    Protected WithEvents GenericField9FieldType As TextBox
    Protected WithEvents GenericField10FieldType As TextBox
    Protected WithEvents PasswordAuditingFilter As TextBox
    Protected WithEvents TheValue As TextBox
    Protected WithEvents ObjectID As TextBox
    Protected WithEvents ObjectValue As TextBox
    Protected WithEvents PasswordID As TextBox
    Protected WithEvents graphStyle As TextBox
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents RegularExpressionValidator50 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator1 As RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary

    ''' <summary>
    ''' One XML file holds every table this page uses, for every user: UserScreenOptions and
    ''' UserAccountPolicies keyed by user, PasswordLists keyed by list ID, and PasswordListColumns
    ''' keyed by user and list ID. Rows.Find needs those primary keys, so the save writes the schema
    ''' along with the data.
    ''' </summary>
    Private Const DataFile As String = "~/App_Data/ScreenOptions.xml"
    ''' <summary>
    ''' Shared, so every request of this page in the process takes the same lock, and ReadData and
    ''' the save's read-and-write never overlap.
    ''' </summary>
    Private Shared ReadOnly DataFileLock As New Object()
    ''' <summary>
    ''' This request's copy, read in Page_Load and used only to fill controls; the save reads the
    ''' file again instead of writing this copy back.
    ''' </summary>
    Private screenOptions As DataSet

    ''' <summary>The signed-in user, as the host hands it on.</summary>
    Private ReadOnly Property CurrentUser As String
        Get
            ' The key for UserScreenOptions and UserAccountPolicies, and the first half of the
            ' PasswordListColumns key.
            Return Request.ServerVariables("REMOTE_USER")
        End Get
    End Property

    ''' <summary>The controls of the options a user keeps, by their column in the data file.</summary>
    Private ReadOnly Property OptionControls As Dictionary(Of String, WebControl)
        Get
            ' Built anew on each call. Each key is both a column name in the data file and the ID
            ' of the control it maps to; ShowOptions, ApplyPolicy and the save all rely on that.
            Return New Dictionary(Of String, WebControl) From {
                {"CB1_ShowFilters", CB1_ShowFilters}, {"CB1_Header", CB1_Header}, {"PasswordsRecords", PasswordsRecords},
                {"CB2_ShowGrid", CB2_ShowGrid}, {"CB2_Header", CB2_Header}, {"RecentActivityRecords", RecentActivityRecords},
                {"PagerStyleRadioButton", PagerStyleRadioButton}, {"CB3_ShowCharts", CB3_ShowCharts}, {"PieChartTheme", PieChartTheme}}
        End Get
    End Property

    ''' <summary>The red flag of each option that a user account policy can fix.</summary>
    Private ReadOnly Property PolicyFlags As Dictionary(Of String, Image)
        Get
            ' Both CB1 options share one flag, and so do both CB2 options. The two records fields
            ' have no entry, so ApplyPolicy never fixes them. Every key here is also in
            ' OptionControls, so the lookup in ApplyPolicy always finds a control.
            Return New Dictionary(Of String, Image) From {
                {"CB1_ShowFilters", ShowPHeaderFiltersAlert}, {"CB1_Header", ShowPHeaderFiltersAlert},
                {"CB2_ShowGrid", ShowRAVisibleHeaderAlert}, {"CB2_Header", ShowRAVisibleHeaderAlert},
                {"PagerStyleRadioButton", PagerStyleAlert}, {"CB3_ShowCharts", ChartsVisibleAlert}, {"PieChartTheme", PieChartAlert}}
        End Get
    End Property

    ''' <summary>
    ''' The file is read on every request, postbacks included, because ShowAllPLButton_Click needs
    ''' the PasswordLists table.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        screenOptions = ReadData()
        ' Stored values are loaded only on the first request; on postbacks the controls keep what
        ' the browser posted.
        If Not IsPostBack Then
            ShowOptions()
            ShowPasswordList()
        End If
        ' This runs after ShowOptions and on every request, before any click handler. A policy's
        ' value therefore replaces both the user's stored value and any posted one, and the
        ' control is disabled again before the save checks Enabled.
        ApplyPolicy(screenOptions.Tables("UserAccountPolicies").Rows.Find(CurrentUser))
    End Sub

    Private Sub ShowOptions()
        Dim options As DataRow = screenOptions.Tables("UserScreenOptions").Rows.Find(CurrentUser)
        ' With no row for the user, the controls keep their markup defaults; a null column leaves
        ' just that one control at its default.
        If options Is Nothing Then Return
        For Each item As KeyValuePair(Of String, WebControl) In OptionControls
            If Not options.IsNull(item.Key) Then SetValue(item.Value, options(item.Key))
        Next
    End Sub

    ''' <summary>Lists and checks the password list of the query string, and checks its visible columns.</summary>
    Private Sub ShowPasswordList()
        Dim listId As Integer
        ' A missing or non-numeric PasswordListID leaves the list box empty, and so does an ID
        ' with no row in PasswordLists.
        If Not Integer.TryParse(Request.QueryString("PasswordListID"), listId) Then Return
        Dim list As DataRow = screenOptions.Tables("PasswordLists").Rows.Find(listId)
        If list Is Nothing Then Return
        ' Only this one list is shown, ticked, so a save without Show All writes only its columns.
        PasswordListsListBox.Items.Add(New RadListBoxItem With {.Text = list("PasswordList"), .Value = listId, .Checked = True})
        Dim columns As DataRow = screenOptions.Tables("PasswordListColumns").Rows.Find({CurrentUser, listId})
        If columns Is Nothing Then Return
        ' VisibleColumns is a comma list of item values: "Title,UserName,URL,Password" ticks
        ' exactly those four items, and the match is exact and case-sensitive.
        Dim visible As String() = columns("VisibleColumns").ToString().Split(","c)
        ' Disabled items keep the tick their markup gave them, whatever the stored list says.
        For Each column As RadListBoxItem In PasswordColumnsListBox.Items.Where(Function(item) item.Enabled)
            column.Checked = visible.Contains(column.Value)
        Next
    End Sub

    ''' <summary>Each option that the user's policy fixes shows the policy's value, disabled and flagged.</summary>
    Private Sub ApplyPolicy(policy As DataRow)
        ' A user with no policy row keeps every option editable, and the policy label stays
        ' hidden.
        If policy Is Nothing Then Return
        Dim controls As Dictionary(Of String, WebControl) = OptionControls
        For Each flag As KeyValuePair(Of String, Image) In PolicyFlags
            ' Only columns the policy fills fix a setting. A policy that fills only CB1_Header
            ' leaves CB1_ShowFilters editable, although their shared flag still shows.
            If Not policy.IsNull(flag.Key) Then
                Dim control As WebControl = controls(flag.Key)
                SetValue(control, policy(flag.Key))
                control.Enabled = False
                flag.Value.Visible = True
                UserAccountPolicyLabel.Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the list box from every PasswordLists row, sorted by name, and keeps the ticks of
    ''' the lists shown before by matching IDs as text. For example, the one list ticked at load
    ''' stays ticked among the four.
    ''' </summary>
    Protected Sub ShowAllPLButton_Click(sender As Object, e As EventArgs) Handles ShowAllPLButton.Click
        Dim ticked As List(Of String) = PasswordListsListBox.Items.Where(Function(item) item.Checked).Select(Function(item) item.Value).ToList()
        PasswordListsListBox.Items.Clear()
        For Each list As DataRow In screenOptions.Tables("PasswordLists").Select("", "PasswordList")
            ' The ID is turned into text because it is compared with the ticked items' text
            ' Values.
            Dim listId As String = list("PasswordListID").ToString()
            PasswordListsListBox.Items.Add(New RadListBoxItem With {.Text = list("PasswordList"), .Value = listId, .Checked = ticked.Contains(listId)})
        Next
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' When a validator refuses a field, nothing is written and the window stays open; this
        ' also covers a post made with the browser's checks switched off.
        If Not IsValid Then Return
        SyncLock DataFileLock
            ' Read again under the lock, so that what others saved since this page loaded is kept.
            Dim data As DataSet = ReadData()
            Dim options As DataRow = data.Tables("UserScreenOptions").Rows.Find(CurrentUser)
            ' A user with no row gets a new one keyed by name. Its other columns stay null until
            ' the loop fills them, and a disabled option's column stays null.
            If options Is Nothing Then options = data.Tables("UserScreenOptions").Rows.Add(CurrentUser)
            For Each item As KeyValuePair(Of String, WebControl) In OptionControls
                ' A setting that a policy fixes is disabled, and stays as stored.
                If item.Value.Enabled Then options(item.Key) = GetValue(item.Value)
            Next
            ' One column choice, taken from the ticked items, is written to every ticked list.
            ' Ticking lists 1 and 3 gives both the same VisibleColumns, while list 2 keeps its
            ' own.
            Dim visible As String = String.Join(",", PasswordColumnsListBox.Items.Where(Function(item) item.Checked).Select(Function(item) item.Value))
            Dim columns As DataTable = data.Tables("PasswordListColumns")
            For Each list As RadListBoxItem In PasswordListsListBox.Items.Where(Function(item) item.Checked)
                ' Item Values are text, so they are turned back into the integer half of the key.
                Dim listColumns As DataRow = columns.Rows.Find({CurrentUser, CInt(list.Value)})
                If listColumns Is Nothing Then
                    columns.Rows.Add(CurrentUser, CInt(list.Value), visible)
                Else
                    listColumns("VisibleColumns") = visible
                End If
            Next
            ' The schema is written with the data so that the next ReadXml restores the primary
            ' keys Rows.Find needs.
            data.WriteXml(Server.MapPath(DataFile), XmlWriteMode.WriteSchema)
        End SyncLock
        ' Registered only after the file is written, so the browser runs the page's CloseWindow
        ' function only when the save went through.
        ClientScript.RegisterStartupScript(Me.GetType(), "CloseWindow", "CloseWindow();", True)
    End Sub

    ''' <summary>Reads the data file under the lock that Save writes it under, so that no read meets a file half written.</summary>
    Private Function ReadData() As DataSet
        Dim data As New DataSet()
        ' Save calls this while it already holds the lock; the thread holding a Monitor lock can
        ' enter it again, so this call does not block.
        SyncLock DataFileLock
            data.ReadXml(Server.MapPath(DataFile))
        End SyncLock
        Return data
    End Function

    ''' <summary>
    ''' Handles the four control types that OptionControls holds; any other type falls through to
    ''' the RadComboBox cast. A Boolean, or text such as "True", sets a check box, and every other
    ''' value goes in as text.
    ''' </summary>
    Private Shared Sub SetValue(control As WebControl, value As Object)
        If TypeOf control Is CheckBox Then
            DirectCast(control, CheckBox).Checked = CBool(value)
        ElseIf TypeOf control Is TextBox Then
            DirectCast(control, TextBox).Text = value.ToString()
        ElseIf TypeOf control Is RadioButtonList Then
            DirectCast(control, RadioButtonList).SelectedValue = value.ToString()
        Else
            DirectCast(control, RadComboBox).SelectedValue = value.ToString()
        End If
    End Sub

    ''' <summary>The control's value as stored; an empty records field is 0.</summary>
    Private Shared Function GetValue(control As WebControl) As Object
        If TypeOf control Is CheckBox Then Return DirectCast(control, CheckBox).Checked
        ' The only text boxes in OptionControls are the two records fields. An empty one stores 0,
        ' and "40" stores the number 40.
        If TypeOf control Is TextBox Then
            Dim records As String = DirectCast(control, TextBox).Text
            Return If(records = "", 0, CInt(records))
        End If
        If TypeOf control Is RadioButtonList Then Return DirectCast(control, RadioButtonList).SelectedValue
        Return DirectCast(control, RadComboBox).SelectedValue
    End Function

End Class
