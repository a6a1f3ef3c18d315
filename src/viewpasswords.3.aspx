<%@ Page Language="VB" MasterPageFile="~/MasterPages/HomePage.master" AutoEventWireup="false" CodeFile="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" title="Viewing Passwords" %>

<%@ Register Src="~/UserControls/grid_v2.ascx" TagName="PasswordGrid" TagPrefix="UC" %>
<%@ Register Src="~/UserControls/RecordLevelExpiry.ascx" TagName="RecordLevelExpiry" TagPrefix="UC" %>

<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>

<asp:Content ID="Content3" runat="server" ContentPlaceHolderID="PageHeading">
    
    <table border="0" cellpadding="0" cellspacing="0" width="100%">
        <tr>
            <td nowrap align="left">
                <img align="absmiddle" src="<%= ImagePath %>icon_grid_disabled.gif" /> 
                <asp:Literal ID="litImagesText" runat="server" Text="<%# SharedFunctions.getGlobalResourceValue("TitleSharedPasswords") %>" EnableViewState="false"></asp:Literal>
            </td>
            <td width="100px">&nbsp;</td>
            <td width="400px">
                <div id="divSearchPasswords" textmode="singleline" runat="server" style="margin-bottom: 3px; margin-top: 3px; text-align: center" defaultbutton="btnSearchPasswords">
                    <telerik:RadTextBox ID="txtSearchPasswords" runat="server" Width="250"></telerik:RadTextBox> 
                    <telerik:RadButton ID="btnSearchPasswords" runat="server" Text="Search Passwords" CausesValidation="false" OnClick="SearchPasswords_Click" ButtonType="SkinnedButton"><Icon PrimaryIconCssClass="telerikSearchIcon" /></telerik:RadButton>
                </div>

            </td>
            <td nowrap align="right">
                <div id="divViewPasswordsMenu" runat="server">
                    &nbsp;
                </div>
            </td>
        </tr>
    </table>

        
    <div style="text-align: left">
        <asp:Literal runat="server" ID="litCustomMessage"></asp:Literal>
    </div>
            
</asp:Content>


<asp:Content ID="Content4" runat="server" ContentPlaceHolderID="ContentPanelTabs">

    <asp:HiddenField ID="hdnSelectedTab" runat="server" />

    <telerik:RadTabStrip ID="tabStrip" runat="server" MultiPageID="radPageView" SelectedIndex="0" ShowBaseLine="true" Align="Justified">
        <Tabs>
            <telerik:RadTab runat="server" Text="<%#SharedFunctions.getGlobalResourceValue("tab_Passwords")%>"></telerik:RadTab>
            <telerik:RadTab runat="server" Text="<%#SharedFunctions.getGlobalResourceValue("tab_AuditHistory")%>"></telerik:RadTab>
            <telerik:RadTab runat="server" Text="<%#SharedFunctions.getGlobalResourceValue("tab_Permissions")%>"></telerik:RadTab>
            <telerik:RadTab runat="server" Text="<%#SharedFunctions.getGlobalResourceValue("tab_Notes")%>"></telerik:RadTab>
        </Tabs>
    </telerik:RadTabStrip>
            
    <telerik:RadMultiPage ID="radPageView" runat="server" SelectedIndex="0" CssClass="PageView">

        <telerik:RadPageView ID="radPageViewPasswords" runat="server" CssClass="PageView">
    
            <ComponentArt:CallBack ID="cbUpdatePasswords" runat="server" Width="100%">
               <Content>

                    <div style="padding-top: 16px;">

                        <asp:Panel ID="pnlNoPasswords" runat="server" Visible="false">
                            <table border="0" cellpadding="8" cellspacing="0" width="100%">
                                <tr>
                                    <td>
                                        <div class="infoMessage">
                                            <img alt="<%#SharedFunctions.getGlobalResourceValue("alt_MessageInformation")%>" src="<%= Page.ResolveClientUrl("~/admin/images/ico_msg_alert_16x16_v2.gif") %>" align="absmiddle" style="padding: 2px"/> <asp:Literal ID="litNoPasswords" runat="server" Text="<%# SharedFunctions.getGlobalResourceValue("NoPasswordsViewableOrExist") %>" EnableViewState="false"></asp:Literal>
                                        </div>
                                    </td>
                                </tr>
                            </table>
                        </asp:Panel>

                        <asp:Label ID="lblTooManyPasswords" ForeColor="red" runat="server" Visible="false"></asp:Label>

                        <telerik:RadScriptBlock runat="server">

                            <script language="javascript">

                                // need to handle when the Popups are resizable
                                function fnAdjustControls() {
                                    fnResizeGrid(50, "<%=grdResults.ClientID %>");
                                }
                                $(document).ready(function() {
                                    fnResizeGrid(50, "<%=grdResults.ClientID %>");
                                })

                                
                                

                                $jQuery = jQuery.noConflict();

                                function SaveAllViewStates() {
                                    SaveViewState();
                                    return;
                                }

                                // This function really handles all the gridview logic when ever the column order/formatting changes
                                function SaveViewState() {

                                    // save the page number first, so we don't loose it
                                    var obj = $find('<%=grdResults.ClientID %>').get_masterTableView().get_currentPageIndex();
                                    document.getElementById('<%=hdnCurrentPageIndex.ClientID %>').value = obj;

                                    // save all the search data first
                                    var passwordListID = "<%=hdnPasswordListID.ClientID%>";
                                    var name = document.getElementById("<%=txtSearchPasswords.ClientID %>").value;

                                    $.ajax({
                                        type: "POST",
                                        async: false,
                                        url: "<%=PasswordStateWebServiceURL %>SaveSearchClientScreenOptions",
                                        dataType: "text",
                                        data: jQuery.param({ PasswordListID: passwordListID, SearchPasswordsSearchString: name }) + "&",
                                        contentType: "application/x-www-form-urlencoded; charset=utf-8",
                                        success: function(msg) { }
                                    })

                                    // This first line checks to see if the columns have even changed
                                    var columnOrder = $find('<%=grdResults.ClientID %>').get_masterTableView().getColumnOrderString();

                                    var columnHash = $find('<%=grdResults.ClientID %>').get_masterTableView().getColumnVisibleHashString();
                                    var hash = '<%=hdnColumns.ClientID %>';

                                    if (jQuery('#' + hash).val() != columnOrder
                                    || jQuery('#' + '<%=hdnColumnsData.ClientID %>').val() != columnHash
                                    ) {
                                        // do most of our processing in code-behind file - to handle column order changes, etc
                                        __doPostBack('<%=grdResults.ClientID %>', 'ColumnOrderChangeProcessing')
                                        grdResults.EnableAjax = false
                                    }
                                }
                            </script>
                        </telerik:RadScriptBlock>

                        <telerik:RadCodeBlock runat="server">
                            <asp:HiddenField runat="server" ID="hdnRowIndex" />
                            <asp:HiddenField runat="server" ID="hdnGridHTML" />
                            <asp:HiddenField runat="server" ID="hdnPasswordListID" />
                            <asp:HiddenField runat="server" ID="hdnColumns" />
                            <asp:HiddenField runat="server" ID="hdnColumnsData" />
                            <asp:HiddenField runat="server" ID="hdnSortExpression" />
                            <asp:HiddenField runat="server" ID="hdnSortOrder" />
                            <asp:HiddenField runat="server" ID="hdnCurrentPageIndex" />
                            <asp:HiddenField runat="server" ID="hdnRowCount" />
                            <asp:HiddenField runat="server" ID="hdnExportColumnSelection" />

                            <telerik:RadScriptBlock runat="server">
                                <script language="javascript">

                                    function rowSelected(sender, eventArgs) {
                                        jQuery('#<%=hdnGridHTML.ClientID %>').val(escape(jQuery('#<%=grdResults.ClientID%>').html()));
                                        jQuery('#<%=hdnRowIndex.ClientID %>').val(eventArgs.getDataKeyValue("PasswordID"));
                                        openViewPasswordListWindow('', eventArgs.getDataKeyValue("PasswordID"))
                                    }

                                    function openViewPasswordListWindow(gooURL, passwordID) {

                                        var csvList = $('#<%=hdnGooList.ClientID%>').val();

                                        if ("<%=SharedFunctions.getOpenInSameBrowserWindowForMobileDevices()%>" == "True")
                                            goo = window.open(gooURL + "&List=" + escape(csvList), "GoToPage");
                                        else
                                            goo = window.open("","GoToPage","directories=no,hotkeys=no,location=no,menubar=no,personalbar=no,status=no,titlebar=no,toolbar=no,scrollbars=yes,resizable=yes,left=0,top=0");

                                        if (!goo.opener)
                                            goo.opener = self;
                                   }

                                    function pageBasedAjaxCallComplete() {
                                        fnResizeGrid(50, "<%=grdResults.ClientID %>");

                                        var div = document.getElementById('<%=hdnColumnAdjustment.ClientID %>').value.split(";");
                                        SetGridSize(div[0], div[1]);
                                        HideMessage();

                                    }
                                </script>
                            </telerik:RadScriptBlock>
            
                            <div style="text-align: left">
                                <asp:HiddenField runat="server" ID="hdnGooList" />
                                <asp:HiddenField runat="server" ID="hdnColumnAdjustment" />
                                <UC:PasswordGrid ID="grdResults" IsPasswordViewGrid="true" runat="server"></UC:PasswordGrid>
                            </div>

                        </telerik:RadCodeBlock>

                        <asp:SqlDataSource 
                            runat="server" 
                            ConflictDetection="CompareAllValues" 
                            ID="SqlDataSourcePasswordGrid" 
                            OldValuesParameterFormatString="original_{0}" 
                            SelectCommand="GetPasswordDetailsForPasswordGrid" 
                            SelectCommandType="StoredProcedure" 
                            ProviderName="System.Data.SqlClient"
                            EnableViewState="false">
                            <SelectParameters>
                                <asp:Parameter Type="Int32" Direction="Input" Name="UserID" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="PasswordListID" />
								<asp:Parameter Type="Int32" Direction="Input" Name="DefaultActionType" />
								<asp:Parameter Type="String" Direction="Input" Name="SearchText" />

								<asp:Parameter Type="Boolean" Direction="Input" Name="IsExistingRecords" />
								<asp:Parameter Type="Int32" Direction="Input" Name="DaysSinceAccountUpdated" />

                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID1" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID2" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID3" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID4" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID5" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID6" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID7" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID8" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID9" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID10" />

                                <asp:Parameter Type="Boolean" Direction="Input" Name="IncludeChildPasswordFolders" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="sort-column" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="sort-order" />

								<asp:Parameter Type="String" Direction="Input" Name="IDsAllowedToView" />

                            </SelectParameters>
                        </asp:SqlDataSource>

                        <asp:SqlDataSource 
                            runat="server" 
                            ConflictDetection="CompareAllValues" 
                            ID="SqlDataSourcePasswordGrid_PasswordsThatUserEffectivelyHasAccessTo" 
                            OldValuesParameterFormatString="original_{0}" 
                            SelectCommand="GetPasswordDetailsForPasswordGrid_PasswordsThatUserEffectivelyHasAccessTo" 
                            SelectCommandType="StoredProcedure" 
                            ProviderName="System.Data.SqlClient"
                            EnableViewState="false">
                            <SelectParameters>
                                <asp:Parameter Type="Int32" Direction="Input" Name="UserID" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="PasswordListID" />
								<asp:Parameter Type="Int32" Direction="Input" Name="DefaultActionType" />
								<asp:Parameter Type="String" Direction="Input" Name="SearchText" />

								<asp:Parameter Type="Boolean" Direction="Input" Name="IsExistingRecords" />
								<asp:Parameter Type="Int32" Direction="Input" Name="DaysSinceAccountUpdated" />

                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID1" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID2" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID3" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID4" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID5" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID6" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID7" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID8" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID9" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="GenericFieldColumnID10" />

                                <asp:Parameter Type="Boolean" Direction="Input" Name="IncludeChildPasswordFolders" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="sort-column" />
                                <asp:Parameter Type="Int32" Direction="Input" Name="sort-order" />

								<asp:Parameter Type="String" Direction="Input" Name="IDsAllowedToView" />

                            </SelectParameters>
                        </asp:SqlDataSource>

            
                        <br />
                        <asp:CheckBox ID="chkExcludeImages" runat="server" Checked="false" OnCheckedChanged="ExcludeImages_CheckChanged" TextAlign="Left" AutoPostBack="true" Text="<%# SharedFunctions.getGlobalResourceValue("chkExcludeImages") %>" />

                        <asp:CheckBox runat="server" ID="chkExcludeNestedPasswordFolders" AutoPostBack="true" OnCheckedChanged="IncludeChildPasswordFolders_CheckChanged" />
                        <asp:Label runat="server" ID="lblExcludeNestedPasswordFolders" AssociatedControlID="chkExcludeNestedPasswordFolders" />

                        <asp:HiddenField ID="hdnPasswordSortOrder" runat="server" />
                        <asp:HiddenField ID="hdnSortedColumnIndex" runat="server" />
                        <asp:HiddenField ID="hdnSortedColumnName" runat="server" />
                        <asp:HiddenField ID="hdnVisibleColumns" runat="server" />
                        <asp:HiddenField ID="hdnIsImportCSVFile" runat="server" />

                    </div>

               </Content>
           </ComponentArt:CallBack> 

        </telerik:RadPageView>
            
        <telerik:RadPageView ID="radPageViewAuditHistory" runat="server" CssClass="PageView">
    
            <ComponentArt:CallBack ID="cbAuditHistoryTab" runat="server" Width="100%">
               <Content>
                   <UC:RecordLevelExpiry id="ucAuditHistory" runat="server" ShowDropDown="false"></UC:RecordLevelExpiry>
               </Content>
           </ComponentArt:CallBack> 

        </telerik:RadPageView>

        <telerik:RadPageView ID="radPageViewPermissions" runat="server" CssClass="PageView">
    
            <ComponentArt:CallBack ID="cbPermissionsTab" runat="server" Width="100%">
               <Content>
                    <UC:RecordLevelExpiry id="ucPermissions" runat="server" ShowDropDown="false"></UC:RecordLevelExpiry>
               </Content>
           </ComponentArt:CallBack> 

        </telerik:RadPageView>

        <telerik:RadPageView ID="radPageViewNotes" runat="server" CssClass="PageView">
    
            <ComponentArt:CallBack ID="cbNotesTab" runat="server" Width="100%">
               <Content>
                    <UC:RecordLevelExpiry id="ucNotes" runat="server" ShowDropDown="false"></UC:RecordLevelExpiry>
               </Content>
           </ComponentArt:CallBack> 

        </telerik:RadPageView>

    </telerik:RadMultiPage>
            

    
    <table border="0" cellpadding="0" cellspacing="0" width="100%">
        <tr>
            <td nowrap align="left">
            </td>
            <td nowrap align="right" style="padding-top: 5px;">
                <div id="divRefresh" runat="server" style="float: right;">
                	<telerik:RadButton ID="btnReload" runat="server" ButtonType="SkinnedButton" Icon-PrimaryIconCssClass="telerikRefreshIcon" AutoPostBack="false" ToolTip="Reload Passwords" > 
		                <ClientEvents OnClientClicked="reloadPasswordsGrid" /> 
	                </telerik:RadButton>
                </div>

                <%--We must not enclose the "Export to CSV" button in a div as can cause problems with third party screen readers.--%>
                <telerik:RadButton ID="btnExportData" runat="server" ButtonType="SkinnedButton" Icon-PrimaryIconCssClass="telerikDownloadIcon" AutoPostBack="false" ToolTip="Export to CSV" > 
		            <ClientEvents OnClientClicked="exportGridData" /> 
	            </telerik:RadButton>

            </td>
        </tr>
    </table>

</asp:Content>

<asp:Content ID="Content1" runat="server" ContentPlaceHolderID="ScriptBlocks">
    <telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
        <script type="text/javascript">

            function pageLoad() {
                setupTabStrip('RadPageViewPasswords');
            }

            $("document").on("keydown", ".copypasswordtoclipboard", function (e) {
                var keyCode = e.which || e.keyCode;
                if (keyCode == 9 || keyCode == 13 || keyCode == 32) {
                    CopyPassword(this);
                    e.preventDefault();
                }
            });
            
            $("document").on("keydown", ".copypasswordL2toclipboard", function (e) {
                var keyCode = e.which || e.keyCode;
                if (keyCode == 9 || keyCode == 13 || keyCode == 32) {
                    CopyPasswordL2(this);
                    e.preventDefault();
                }
            });

            $("document").on("keydown", ".copyapikeytoclipboard", function (e) {
                var keyCode = e.which || e.keyCode;
                if (keyCode == 9 || keyCode == 13 || keyCode == 32) {
                    CopyApiKey(this);
                    e.preventDefault();
                }
            });

            $("document").on("keydown", ".copyapisecretkeytoclipboard", function (e) {
                var keyCode = e.which || e.keyCode;
                if (keyCode == 9 || keyCode == 13 || keyCode == 32) {
                    CopyApiSecretKey(this);
                    e.preventDefault();
                }
            });
                        
        </script> 
    </telerik:RadScriptBlock>
</asp:Content>
