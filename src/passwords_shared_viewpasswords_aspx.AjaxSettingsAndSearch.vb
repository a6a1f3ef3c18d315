Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Each builder in this class carries DebuggerNonUserCode, so the debugger steps over it. This
    ''' one returns a fresh AjaxUpdatedControl aimed at RadGrid1. A new object is built on every
    ''' call because each AjaxSetting needs its own entry, even when several settings name the same
    ''' target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new updated-control entry for PasswordListTitle. It is one of the five targets
    ''' refreshed when ListAdminActionsComboBox2 starts an AJAX request through the setting from
    ''' __BuildControl__control74.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordListTitle"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new entry for GridHeaderInformation. No UpdatePanelRenderMode is set, so the
    ''' control keeps the library's default wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GridHeaderInformation"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new entry for APIInformation, the last of the five targets in the
    ''' ListAdminActionsComboBox2 setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "APIInformation"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the UpdatedControls collection it is handed, in order: the entry from
    ''' __BuildControl__control76, then RadGrid1, PasswordListTitle, GridHeaderInformation and
    ''' APIInformation. It adds to the existing collection rather than returning a new one, so it
    ''' must be given the UpdatedControls of the setting being built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated76 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control76()
        __ctrl.Add(updated76)
        Dim updated77 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control77()
        __ctrl.Add(updated77)
        Dim updated78 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control78()
        __ctrl.Add(updated78)
        Dim updated79 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control79()
        __ctrl.Add(updated79)
        Dim updated80 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control80()
        __ctrl.Add(updated80)
    End Sub

    ''' <summary>
    ''' Builds the AJAX setting whose initiator is ListAdminActionsComboBox2. The ID is a plain
    ''' string that RadAjaxManager resolves against the page's controls, so renaming that control in
    ''' markup without changing this string breaks the link. The helper call fills the setting's own
    ''' UpdatedControls before the setting is returned and added to the manager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ListAdminActionsComboBox2"
        __BuildControl__control75(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new RadGrid1 entry for the GridActionsComboBox setting. It is separate from the
    ''' RadGrid1 entries built for the other settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new entry for PasswordsRecords, the second target of GridActionsComboBox.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordsRecords"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the two GridActionsComboBox targets in order: RadGrid1, then PasswordsRecords.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated83 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control83()
        __ctrl.Add(updated83)
        Dim updated84 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control84()
        __ctrl.Add(updated84)
    End Sub

    ''' <summary>
    ''' Builds the setting for GridActionsComboBox. A change there that posts back asynchronously
    ''' refreshes RadGrid1 and PasswordsRecords.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GridActionsComboBox"
        __BuildControl__control82(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new RadGrid1 entry for the GridActionsComboBox2 setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new PasswordsRecords entry for GridActionsComboBox2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordsRecords"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds RadGrid1 and then PasswordsRecords. The targets and their order are the same as in
    ''' __BuildControl__control82, but the entry objects are distinct.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated87 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control87()
        __ctrl.Add(updated87)
        Dim updated88 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control88()
        __ctrl.Add(updated88)
    End Sub

    ''' <summary>
    ''' Builds the GridActionsComboBox2 setting. It has the same two targets as GridActionsComboBox,
    ''' so both combo boxes refresh the same grid and records area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GridActionsComboBox2"
        __BuildControl__control86(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new entry for RecentActivityPanel, the first target of GridActionsComboBox3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RecentActivityPanel"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new entry for RecentActivityRecords.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RecentActivityRecords"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds RecentActivityPanel and then RecentActivityRecords. This list includes neither RadGrid1
    ''' nor PasswordsRecords.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated91 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control91()
        __ctrl.Add(updated91)
        Dim updated92 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control92()
        __ctrl.Add(updated92)
    End Sub

    ''' <summary>
    ''' Builds the GridActionsComboBox3 setting. Unlike the other two grid-action combo boxes, it
    ''' refreshes only the recent-activity controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GridActionsComboBox3"
        __BuildControl__control90(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new entry for MainPanel, the only target of the setting whose initiator ID is
    ''' "multiple".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single MainPanel entry to the collection it is handed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated95 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control95()
        __ctrl.Add(updated95)
    End Sub

    ''' <summary>
    ''' Builds the setting with AjaxControlID "multiple". The manager matches that ID like any
    ''' other, so a request from a control with that ID refreshes MainPanel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "multiple"
        __BuildControl__control94(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a SearchButton entry with Inline render mode, which wraps the refreshed control in
    ''' an inline element instead of a block one. This keeps the absolutely positioned button from
    ''' being pushed onto its own line. SearchButton is listed as a target of its own setting, so
    ''' the button itself is re-rendered after a search.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SearchButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns an EraseButton entry with Inline render mode, built for the SearchButton setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EraseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a RadGrid1 entry with Inline render mode for the SearchButton setting. The RadGrid1
    ''' entries in the grid-action settings leave the mode unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds SearchButton, EraseButton and RadGrid1 in that order. A search therefore re-renders
    ''' both buttons next to the results grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control97(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated98 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control98()
        __ctrl.Add(updated98)
        Dim updated99 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control99()
        __ctrl.Add(updated99)
        Dim updated100 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control100()
        __ctrl.Add(updated100)
    End Sub

    ''' <summary>
    ''' Builds the setting for SearchButton. Because SearchButton is an ImageButton, a click posts
    ''' back, and through this setting that postback updates the three controls listed above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SearchButton"
        __BuildControl__control97(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns an RadComboBox1 entry with Inline render mode for the EraseButton setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadComboBox1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns an EraseButton entry with Inline render mode. It lets the erase button refresh
    ''' itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EraseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a RadGrid1 entry with Inline render mode for the EraseButton setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds RadComboBox1, EraseButton and RadGrid1 in that order. Erasing therefore refreshes the
    ''' text box together with the grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control102(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated103 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control103()
        __ctrl.Add(updated103)
        Dim updated104 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control104()
        __ctrl.Add(updated104)
        Dim updated105 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control105()
        __ctrl.Add(updated105)
    End Sub

    ''' <summary>
    ''' Builds the EraseButton setting. It replaces SearchButton with RadComboBox1 among the
    ''' targets, so the search text box is re-rendered on erase.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "EraseButton"
        __BuildControl__control102(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns an RadComboBox1 entry with Inline render mode, so the text box can refresh itself
    ''' after its own AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadComboBox1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns an EraseButton entry with Inline render mode for the RadComboBox1 setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EraseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a RadGrid1 entry with Inline render mode for the RadComboBox1 setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds RadComboBox1, EraseButton and RadGrid1 in order. These are the same targets as the
    ''' EraseButton setting, built as separate objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated108 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control108()
        __ctrl.Add(updated108)
        Dim updated109 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control109()
        __ctrl.Add(updated109)
        Dim updated110 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control110()
        __ctrl.Add(updated110)
    End Sub

    ''' <summary>
    ''' Builds the setting for RadComboBox1. Since that control has AutoPostBack on, each committed
    ''' value change becomes an AJAX request that refreshes the box, EraseButton and RadGrid1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadComboBox1"
        __BuildControl__control107(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a ShowAllPLButton entry with Inline render mode, so the button refreshes itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ShowAllPLButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a PasswordListsListBox entry with Inline render mode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordListsListBox"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds ShowAllPLButton and then PasswordListsListBox.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control112(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated113 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control113()
        __ctrl.Add(updated113)
        Dim updated114 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control114()
        __ctrl.Add(updated114)
    End Sub

    ''' <summary>
    ''' Builds the ShowAllPLButton setting, which updates the button and PasswordListsListBox.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ShowAllPLButton"
        __BuildControl__control112(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a FavoritePasswordList entry with Inline render mode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "FavoritePasswordList"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds only the FavoritePasswordList entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated117 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control117()
        __ctrl.Add(updated117)
    End Sub

    ''' <summary>
    ''' Builds the setting in which FavoritePasswordList is both initiator and sole target, so only
    ''' that control re-renders on its own requests.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "FavoritePasswordList"
        __BuildControl__control116(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a RadGrid2 entry with Inline render mode. RadGrid2 is a different grid from
    ''' RadGrid1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds only the RadGrid2 entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control119(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated120 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control120()
        __ctrl.Add(updated120)
    End Sub

    ''' <summary>
    ''' Builds the RefreshAuditingButton setting. Its only target is RadGrid2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RefreshAuditingButton"
        __BuildControl__control119(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the manager's AjaxSettings with 26 settings, each built and added right away. The
    ''' settings from __BuildControl__control74 onward are those built above. Several settings can
    ''' name the same target, and each carries its own entry, so removing one setting does not
    ''' affect the others.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting16 As Telerik.Web.UI.AjaxSetting = __BuildControl__control16()
        __ctrl.Add(setting16)
        Dim setting23 As Telerik.Web.UI.AjaxSetting = __BuildControl__control23()
        __ctrl.Add(setting23)
        Dim setting27 As Telerik.Web.UI.AjaxSetting = __BuildControl__control27()
        __ctrl.Add(setting27)
        Dim setting30 As Telerik.Web.UI.AjaxSetting = __BuildControl__control30()
        __ctrl.Add(setting30)
        Dim setting34 As Telerik.Web.UI.AjaxSetting = __BuildControl__control34()
        __ctrl.Add(setting34)
        Dim setting38 As Telerik.Web.UI.AjaxSetting = __BuildControl__control38()
        __ctrl.Add(setting38)
        Dim setting41 As Telerik.Web.UI.AjaxSetting = __BuildControl__control41()
        __ctrl.Add(setting41)
        Dim setting45 As Telerik.Web.UI.AjaxSetting = __BuildControl__control45()
        __ctrl.Add(setting45)
        Dim setting49 As Telerik.Web.UI.AjaxSetting = __BuildControl__control49()
        __ctrl.Add(setting49)
        Dim setting52 As Telerik.Web.UI.AjaxSetting = __BuildControl__control52()
        __ctrl.Add(setting52)
        Dim setting55 As Telerik.Web.UI.AjaxSetting = __BuildControl__control55()
        __ctrl.Add(setting55)
        Dim setting58 As Telerik.Web.UI.AjaxSetting = __BuildControl__control58()
        __ctrl.Add(setting58)
        Dim setting61 As Telerik.Web.UI.AjaxSetting = __BuildControl__control61()
        __ctrl.Add(setting61)
        Dim setting64 As Telerik.Web.UI.AjaxSetting = __BuildControl__control64()
        __ctrl.Add(setting64)
        Dim setting67 As Telerik.Web.UI.AjaxSetting = __BuildControl__control67()
        __ctrl.Add(setting67)
        Dim setting74 As Telerik.Web.UI.AjaxSetting = __BuildControl__control74()
        __ctrl.Add(setting74)
        Dim setting81 As Telerik.Web.UI.AjaxSetting = __BuildControl__control81()
        __ctrl.Add(setting81)
        Dim setting85 As Telerik.Web.UI.AjaxSetting = __BuildControl__control85()
        __ctrl.Add(setting85)
        Dim setting89 As Telerik.Web.UI.AjaxSetting = __BuildControl__control89()
        __ctrl.Add(setting89)
        Dim setting93 As Telerik.Web.UI.AjaxSetting = __BuildControl__control93()
        __ctrl.Add(setting93)
        Dim setting96 As Telerik.Web.UI.AjaxSetting = __BuildControl__control96()
        __ctrl.Add(setting96)
        Dim setting101 As Telerik.Web.UI.AjaxSetting = __BuildControl__control101()
        __ctrl.Add(setting101)
        Dim setting106 As Telerik.Web.UI.AjaxSetting = __BuildControl__control106()
        __ctrl.Add(setting106)
        Dim setting111 As Telerik.Web.UI.AjaxSetting = __BuildControl__control111()
        __ctrl.Add(setting111)
        Dim setting115 As Telerik.Web.UI.AjaxSetting = __BuildControl__control115()
        __ctrl.Add(setting115)
        Dim setting118 As Telerik.Web.UI.AjaxSetting = __BuildControl__control118()
        __ctrl.Add(setting118)
    End Sub

    ''' <summary>
    ''' Builds RadAjaxManager1 and assigns the page field before configuring it. The stylesheet skin
    ''' is applied first, so any value assigned after it overrides what the theme supplies.
    ''' ClientEvents and AjaxSettings are filled in place on the manager's own collections.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        ' AsyncPostBackTimeout is passed through the attribute accessor as the string "3600", not
        ' assigned through a typed property.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control14(__ctrl.ClientEvents)
        __BuildControl__control15(__ctrl.AjaxSettings)
        ' New Object(4) allocates five slots, indexes 0 to 4. The array holds the control,
        ' Nothing, two fixed integers and a flag, which is False here as for every server control
        ' in this class.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 32238
        traceData(3) = 9710
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a whitespace literal: a line break followed by indentation. Its trace flag is True,
    ''' as for every literal control in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 41948
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns another line-break-and-indent literal, traced the same way as
    ''' __BuildControl__control121.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42064
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits raw HTML that opens the innerPageContainer and paddingContainer divs, a table, a row,
    ''' a 99%-wide cell and an inner div. None of these is closed here, so later literal text must
    ''' supply the closing tags in reverse order for the markup to nest correctly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "            <table border=""0"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""width: 99%; vertical-align: top;"">" & vbCrLf & "                        <div>" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42174
        traceData(3) = 333
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The field and ID say combo box, but the code builds a RadTextBox. The field is assigned
    ''' before configuration, and the stylesheet skin is applied before the explicit Skin, size and
    ''' event settings, so those assignments take precedence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As Telerik.Web.UI.RadTextBox
        Dim __ctrl As Telerik.Web.UI.RadTextBox = New Telerik.Web.UI.RadTextBox()
        RadComboBox1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadComboBox1"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(360.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Filter is set as a raw attribute string, not as a typed property of the text box.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Filter", "Contains")
        __ctrl.Skin = "Metro"
        ' AutoPostBack makes a committed value change post back. The RadComboBox1 setting turns
        ' that postback into an AJAX request. OnValueChanged names the client function
        ' showHideLoadingAnimation, called as the value changes.
        __ctrl.AutoPostBack = True
        __ctrl.ClientEvents.OnValueChanged = "showHideLoadingAnimation"
        ' The 0S suffix makes the value a Short, the type TabIndex takes.
        __ctrl.TabIndex = 0S
        __ctrl.Height = New System.Web.UI.WebControls.Unit(24.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42507
        traceData(3) = 219
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a literal of a line break plus deeper indentation. It sits between the text box and
    ''' the loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42726
        traceData(3) = 26
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the LoadingAnimation image. The ~ in ImageUrl resolves against the application root.
    ''' The style attribute starts it hidden with display: none and places it at left 362px, just
    ''' past the 360px-wide text box, so it shows next to the box when made visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLoadingAnimation() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        LoadingAnimation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LoadingAnimation"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/loading.gif"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; top: 25px; left: 362px; display: none;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42752
        traceData(3) = 184
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the same indentation literal as __BuildControl__control124, separating the loading
    ''' image from the search button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42936
        traceData(3) = 26
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds SearchButton as an ImageButton, so a click posts back and is handled through the
    ''' SearchButton AJAX setting. Its absolute style uses the same left offset as LoadingAnimation
    ''' with a one-pixel higher top, so the two share a spot beside the text box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        SearchButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButton"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-search-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; top: 24px; left: 362px;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __ctrl
        traceData(1) = Nothing
        traceData(2) = 42962
        traceData(3) = 179
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return __ctrl
    End Function

End Class
End Namespace
