<%@ Page Language="VB" MasterPageFile="~/MasterPages/Modal.Master" AutoEventWireup="false" CodeFile="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>
<%@ Import Namespace="System.Data" %>

<asp:Content ID="Content4" runat="server" ContentPlaceHolderID="PageHeadContent">
    <style type="text/css">
        .wordwrap { white-space: pre-wrap; /* CSS3 */ white-space: -moz-pre-wrap; /* Mozilla, since 1999 */ white-space: -pre-wrap; /* Opera 4-6 */ white-space: -o-pre-wrap; /* Opera 7 */ word-wrap: break-word; /* Internet Explorer 5.5+ */ }
    </style>
</asp:Content>

<asp:Content ID="ContentModalBody" runat="server" ContentPlaceHolderID="ModalPopupBodyContent">

    <ps:ShowHideColumns id="relatedAccountsShowHideColumns" runat="server" RadGridID="radGridRelatedAccounts" RegistryRoot="Software\CybeNex\Passwordstate\PasswordListRelatedAccountsGridColumns" Width="710px" style="position: absolute; right: 10px;" />

    <telerik:RadGrid ID="radGridRelatedAccounts" runat="server" AllowSorting="True" GridLines="None" 
        CellSpacing="0" Skin="Default" Enabled="True" EnableAJAX="False" ShowFooter="True" AllowFilteringByColumn="True" AllowMultiRowSelection="False"
        ShowStatusBar="False" ShowGroupPanel="false" PageSize="15" AllowPaging="True" OnNeedDataSource="radGridRelatedAccounts_OnNeedDataSource" >

        <ClientSettings AllowDragToGroup="false" AllowColumnsReorder="true" ReorderColumnsOnClient="true" EnablePostBackOnRowClick="False">
            <Selecting AllowRowSelect="False" />
            <Scrolling AllowScroll="True" UseStaticHeaders="false" FrozenColumnsCount="1" />
            <ClientEvents OnGridCreated="GridCreated" OnGridRowDataBound="GridRowDataBound" OnCommand="GridCommand" />
        </ClientSettings>

        <MasterTableView DataKeyNames="PasswordID" ShowHeadersWhenNoRecords="True" GroupsDefaultExpanded="true">
            <CommandItemSettings ShowExportToExcelButton="false" ShowAddNewRecordButton="false" ShowRefreshButton="false" />
                    
            <Columns>
                <telerik:GridTemplateColumn UniqueName="GenericField1" SortExpression="GenericField1" HeaderText="Field 1" DataField="GenericField1" DataType="System.String" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains">
                    <ItemTemplate>
                        <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1").ToString()))  %>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn UniqueName="GenericField1Password" SortExpression="GenericField1" HeaderText="Field 1" DataField="GenericField1" DataType="System.String" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains">
                    <ItemTemplate>
                        <asp:LinkButton ID="MaskedGenericField1Button" runat="server" CssClass="wordwrap" ToolTip="Click to Show or Hide Password" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;" hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField1").ToString()), GetPasswordStrengthText2(Eval("GenericField1").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>' Visible='<%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "false", "true") %>'><%# MaskPassword(Eval("GenericField1").ToString()) %></asp:LinkButton>
                        <div id="d_clip_container" style="display: <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "none", "block")  %>;">
                            <div class="multiple" id='<%# HttpUtility.HtmlEncode(Eval("PasswordID")) %>' clipValue="" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())) %>" title="Copy password to clipboard"></div>
                        </div>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn UniqueName="GenericField1URL1" SortExpression="GenericField1" HeaderText="Field 1" DataField="GenericField1" DataType="System.String" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains"  HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                    <ItemTemplate>
                        <a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Eval("GenericField1").ToString()).Replace("%", "\u0025")) %>');" onmouseover="status=''; return true;" style="display: <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "none", "block")  %>;">
                            <asp:Image ID="LaunchURLImageGen1" runat="server" BorderWidth="0px" ImageUrl="/images/black-internet-16.png" Style="vertical-align: text-top;" title='<%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) %>' />
                        </a>
                        <asp:Image ID="URLFillerGen1" runat="server" BorderWidth="0px" ImageUrl="~/images/spacer.gif" title="" Visible='<%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "True", "False") %>' />
                    </ItemTemplate>
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn UniqueName="GenericField1URL2" SortExpression="GenericField1" HeaderText="Field 1" DataField="GenericField1" DataType="System.String" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains">
                    <ItemTemplate>
                        <a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Eval("GenericField1").ToString()).Replace("%", "\u0025")) %>');" class="GridHyperlink" onmouseover="status=''; return true;">
                            <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) Is System.DBNull.Value OR HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1")))  %></a>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>

                <telerik:GridDateTimeColumn UniqueName="GenericField1Date" SortExpression="GenericField1" HeaderText="Field 1" DataField="GenericField1" DataType="System.DateTime" ConvertEmptyStringToNull="True" ItemStyle-Width="140" HeaderStyle-Width="140" FilterControlWidth="110" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains">
                </telerik:GridDateTimeColumn>
                    
                <telerik:GridTemplateColumn UniqueName="GenericField2" SortExpression="GenericField2" HeaderText="Field 2" DataField="GenericField2" DataType="System.String" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains">
                    <ItemTemplate>
                        <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString()))  %>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
            </Columns>

            <NoRecordsTemplate>
                No Related Accounts found
            </NoRecordsTemplate>

            <CommandItemTemplate>
                <pss:PasswordListCommandItem runat="server" ID="radCommandPassword" RadGridViewPasswords="radGridRelatedAccounts" IsModalPopup="true" />
            </CommandItemTemplate>

            <PagerStyle AlwaysVisible="True" PageSizeLabelText="Records Per Page:" Position="Bottom" />

        </MasterTableView>
            
    </telerik:RadGrid>
</asp:Content>
