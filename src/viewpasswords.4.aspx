<%@ Page Title="" Language="VB" MasterPageFile="~/Masters/Passwords.master" AutoEventWireup="false" CodeFile="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>
<asp:Content ID="Content1" ContentPlaceHolderID="MainContent" runat="server">
      <asp:ScriptManagerProxy ID="ScriptManagerProxy1" runat="server"></asp:ScriptManagerProxy>    

        <asp:UpdatePanel ID="UpdatePanel1" runat="server" UpdateMode="Conditional">
            <ContentTemplate>
                        <telerik:RadGrid ID="RadGrid1" runat="server" AllowSorting="True" CellSpacing="0" GridLines="None" 
                            AllowMultiRowSelection="True" AllowPaging="True"  PageSize='<%# SharedSQL.GetPageSize %>'
                            AllowFilteringByColumn="True" AutoGenerateColumns="False" ShowGroupPanel="True" EnableViewState="True" >
                            <GroupingSettings CaseSensitive="false" />
                            <MasterTableView CommandItemDisplay="Top" DataKeyNames="PasswordID" Dir="LTR" AllowFilteringByColumn="True" >
                                <PagerStyle AlwaysVisible="True" />
                                <CommandItemTemplate >
                                    <telerik:RadToolBar ID="RadToolBar1" runat="server" 
                                        width="100%" EnableRoundedCorners="false" EnableShadows="false" >
                                        <Items>
                                            <telerik:RadToolBarDropDown runat="server" Text="Column Sets" ImageUrl="~/images/column_set_small.png" Visible= '<%# Boolean.Parse(SharedFunctions.ShowFeature("ColumnSets")) %>' >
                                                <Buttons>
                                                    <telerik:RadToolBarButton Text="View" CommandArgument="View" />
                                                    <telerik:RadToolBarButton Text="Edit" CommandArgument="Edit" />
                                                </Buttons>
                                            </telerik:RadToolBarDropDown>
                                            <telerik:RadToolBarButton runat="server" Text="Export All to Excel" ImageUrl="~/images/export_excel.png" ToolTip="Export All to Excel" CommandArgument="excelAll" />
                                            <telerik:RadToolBarButton runat="server" Text="Export Page to Excel" ImageUrl="~/images/export_excel.png" ToolTip="Export Page to Excel" CommandArgument="excelPage" />
                                            <telerik:RadToolBarButton runat="server" Text="Email To External Parties" ImageUrl="~/images/emailbw.png" ToolTip="Email To External Parties" CommandArgument="email" />
                                            <telerik:RadToolBarButton runat="server" Text="Copy Multiple Passwords To Clipboard" ImageUrl="~/images/copyClipboard.png" ToolTip="Copy Multiple Passwords To Clipboard" CommandArgument="copy" />
                                            <telerik:RadToolBarButton runat="server" Text="Import" ImageUrl="~/images/importBig.png" Visible='<% #SecurityDict("canImport") %>' ToolTip="Import Password From Excel" CommandArgument="import" />
                                            <telerik:RadToolBarButton runat="server" Text="Delete" ImageUrl="~/images/deleteBig.png" ToolTip="Delete Password" CommandName="DeletePassword" ConfirmText="Hitting OK will permanently delete the record. Are you sure you wish to do this?" />
                                            <telerik:RadToolBarButton runat="server" IsSeparator="true" CssClass="pstext" />
                                            <telerik:RadToolBarDropDown runat="server" Text="View Access Reason Logs" ToolTip="Would you like to view Access Reason Logs" ImageUrl="~/images/information.png" Visible= '<%# Boolean.Parse(SharedFunctions.ShowFeature("Logs")) %>' >
                                            </telerik:RadToolBarDropDown>
                                            <telerik:RadToolBarButton runat="server" IsSeparator="true" CssClass="pstext" />
                                            <telerik:RadToolBarDropDown runat="server" Text="Refresh Grid" ImageUrl="~/images/refresh.png" > 
                                                <Buttons>
                                                    <telerik:RadToolBarButton Text="Reset Expanded" CommandArgument="ResetExpanded" />
                                                    <telerik:RadToolBarButton Text="Reset Order/Groups" CommandArgument="ResetHierarchy" />
                                                    <telerik:RadToolBarButton Text="Reset Grouping" CommandArgument="ResetGroups" />
                                                    <telerik:RadToolBarButton Text="Clear Search Filters" CommandArgument="RebindGrid" />
                                                    <telerik:RadToolBarButton Text="Reset Filters" CommandArgument="ResetFilters" />
                                                </Buttons>
                                            </telerik:RadToolBarDropDown>
                                            <telerik:RadToolBarButton runat="server" IsSeparator="true" CssClass="pstext" />
                                        </Items>
                                    </telerik:RadToolBar>
                                </CommandItemTemplate>
                                <Columns>
                                    <telerik:GridBoundColumn DataField="HostName" HeaderText="Host Name" UniqueName="HostNameColumn2" SortExpression="HostName"
                                        CurrentFilterFunction="Contains" AutoPostBackOnFilter="true" Visible="false">
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridBoundColumn>

                                    <telerik:GridTemplateColumn DataField="URL" HeaderText="URL" UniqueName="URLColumn2" SortExpression="URL"
                                        CurrentFilterFunction="Contains" AutoPostBackOnFilter="true" Visible="false">
                                        <ItemTemplate>
                                            <%-- Need to reflect the change in password and hide/show it from the user
                                            making the appropriate changes to the CSS and the JQuery 
                                            function e.g. setPasswordText(this.id, '<%# MaskPassword(Eval("Password")) %>') --%>
                                            <asp:LinkButton clientidmode="AutoID" CssClass="wordwrap" ID="MaskedPasswordButton2" runat="server" ToolTip="Click to Show or Hide Password"
                                                OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;"
                                                style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
                                                hiddenValues='<%# Convert.ToString(Eval("PasswordID")) + "¿" + HttpUtility.HtmlEncode(Eval("Title").ToString()) + "¿" + "" + "¿" + MaskPassword(Eval("Password")) + "¿" + GetPasswordStrengthText(Eval("PasswordStrength").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("UserName").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("Description").ToString()) %>'><%# MaskPassword(Eval("Password")) %></asp:LinkButton>
                                            <div class="multiple" id='<%# HttpUtility.HtmlEncode(Eval("PasswordID")) %>' clipValue="" commandargument='<%# "Password" + "¿" + HttpUtility.HtmlEncode(Eval("Title").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("Description").ToString()) + "¿" + Convert.ToString(Eval("PasswordID")) + "¿" + HttpUtility.HtmlEncode(Eval("UserName").ToString()) %>' title="Copy password to clipboard">
                                        </ItemTemplate>
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridTemplateColumn>

                                    <telerik:GridTemplateColumn  HeaderText="Password" UniqueName="PasswordColumn2" 
                                        SortExpression="Password" AutoPostBackOnFilter="true" Visible='<%# SecurityDict("canViewPassword") %>'  >
                                        <ItemTemplate>
                                            <div id="ProvideAccessReasonFalseDiv" style="width: 100%;" runat="server" visible='<%# IIf(Session("ProvideAccessReason") = "True", "False", "True") %>'>
                                                <asp:LinkButton CssClass="wordwrap" ID="MaskedPasswordButton" runat="server" ToolTip="Click to Show or Hide Password"
                                                    OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;"
                                                    style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
                                                    hiddenValues='<%# Convert.ToString(Eval("PasswordID")) + "¿" + HttpUtility.HtmlEncode(Eval("Title").ToString()) + "¿" + "" + "¿" + MaskPassword(Eval("Password")) + "¿" + GetPasswordStrengthText(Eval("PasswordStrength").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("UserName").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("Description").ToString()) %>'><%# MaskPassword(Eval("Password")) %></asp:LinkButton>
                                                <div class="multiple" id="<%# HttpUtility.HtmlEncode(Eval("PasswordID")) %>" clipValue="" commandargument="<%# "Password" + "¿" + HttpUtility.HtmlEncode(Eval("Title").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("Description").ToString()) + "¿" + Convert.ToString(Eval("PasswordID")) + "¿" + HttpUtility.HtmlEncode(Eval("UserName").ToString()) %>" title="Copy password to clipboard"></div>

                                            <div id="ProvideAccessReasonTrueDiv" style="width: 100%;" runat="server" visible='<%# IIf(Session("ProvideAccessReason") = "True", "True", "False") %>'>
                                                <asp:LinkButton CssClass="wordwrap" ID="MaskedPasswordButton2" runat="server" ToolTip="Click to Show or Hide Password"
                                                    OnClientClick="ProvideAccessReason(this.id, 'View'); return false;"
                                                    style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
                                                    hiddenValues='<%# Convert.ToString(Eval("PasswordID")) + "¿" + HttpUtility.HtmlEncode(Eval("Title").ToString()) + "¿" + "" + "¿" + MaskPassword(Eval("Password")) + "¿" + GetPasswordStrengthText(Eval("PasswordStrength").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("UserName").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("Description").ToString()) %>'><%# MaskPassword(Eval("Password")) %></asp:LinkButton>
                                                <div class="multiple2" id="<%# HttpUtility.HtmlEncode(Eval("PasswordID")) %>" hiddenValues="<%# "Password" + "¿" + HttpUtility.HtmlEncode(Eval("Title").ToString()) + "¿" + HttpUtility.HtmlEncode(Eval("Description").ToString()) + "¿" + Convert.ToString(Eval("PasswordID")) + "¿" + HttpUtility.HtmlEncode(Eval("UserName").ToString()) %>" title="Copy password to clipboard" onclick="ProvideAccessReason(this.id, 'Copy'); return false;"></div>
                                            </div>

                                            <div id='PasswordHidden' runat="server">
                                               <%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(Eval("Password")))  %>
                                                <asp:Image runat="server" ID="MaskImage" BorderWidth="0" ImageUrl="/images/black-mask-16.png" style="vertical-align: text-top;" title="This password is intentially masked and hidden from all users." />
                                               </div>

                                            <div id='PasswordCheckedOut' runat="server">
                                                Checked Out&nbsp;&nbsp;<asp:ImageButton ID="CheckedOutImage" ImageUrl="/images/white-info-16.png" BorderWidth="0" runat="server" style="vertical-align: text-top;"  />
                                                <telerik:RadToolTip ID="CheckedOutToolTip" runat="server" TargetControlID="CheckedOutImage" CssClass="NotesRadToolTip" RelativeTo="Element" 
                                                    Position="BottomCenter" Skin="Silk" Sticky="True" />
                                            </div>   
                                            <div id='PasswordRequiresCheckOut' runat="server">
                                                Requires Checkout
                                            </div>
                                        </ItemTemplate>                                        
                                    </telerik:GridTemplateColumn>

                                    <telerik:GridTemplateColumn HeaderText="Username" UniqueName="UserNameColumn2" SortExpression="UserName"
                                        CurrentFilterFunction="Contains" AutoPostBackOnFilter="true">
                                        <ItemTemplate>
                                            <asp:Label ID="EncryptButton"  runat="server" ><%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("UserName").ToString()).Replace(",", "<br>"))  %></asp:Label>
                                        </ItemTemplate> 
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridTemplateColumn>
                                    
                                    <telerik:GridTemplateColumn HeaderText="Expires" SortExpression="PasswordID" UniqueName="PasswordExpires" Groupable="false" Visible='<%# SecurityDict("canViewPassword") %>' >
                                        <ItemTemplate>
                                             <div id="PasswordExpires"  runat="server" class="<%# CalculatePasswordExpiry(Eval("Expiry"), Eval("PasswordID")) %>" ><%# HttpUtility.HtmlEncode(Eval("Expiry"))  %></div>
                                        </ItemTemplate> 
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridTemplateColumn>
                                    
                                    <telerik:GridBoundColumn DataField="Expiry" HeaderText="Expiry Date" UniqueName="ExpiryColumn" SortExpression="Expiry" 
                                        CurrentFilterFunction="Contains" AutoPostBackOnFilter="true" Visible="false">
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridBoundColumn>

                                    <telerik:GridTemplateColumn HeaderText="Notes" Groupable="false" UniqueName="Notes" SortExpression="Description" >
                                        <ItemTemplate>
                                            <asp:ImageButton ID="NotesImage2" OnClientClick="initiateShowNotes(this);return false;" AlternateText="View Notes" ImageUrl="/images/white-notes-16.png" BorderWidth="0" runat="server" style="vertical-align: text-top;"  />
                                        </ItemTemplate> 
                                    </telerik:GridTemplateColumn>

                                    <telerik:GridBoundColumn DataField="Description" HeaderText="Description" UniqueName="DescriptionColumn2" SortExpression="Description"
                                        CurrentFilterFunction="Contains" AutoPostBackOnFilter="true" Visible="false">
                                        <HeaderStyle HorizontalAlign="Left" />
                                        <ItemStyle HorizontalAlign="Left" />
                                    </telerik:GridBoundColumn>

                                </Columns>
                                <CommandItemSettings ShowAddNewRecordButton="false" />
                                <NestedViewTemplate>
                                    <%-- we're not using this NestedViewTemplate function, just keeping in now for code reference. Refer to the viewpasswords.aspx.designer.vb for different nested grid implementation --%>
                                </NestedViewTemplate>
                            </MasterTableView>
                            <ClientSettings EnableRowHoverStyle="true" AllowKeyboardNavigation="True" AllowExpandCollapse="true" EnablePostBackOnRowClick="false" EnableAlternatingItems="False" >
                                <ClientEvents OnMasterTableViewCreated="MasterTableViewCreated" OnPopUpShowing="PopUpShowing" OnRowDblClick="RowDblClick" OnCommand="OnCommand" OnFilterMenuShowing="FilterMenu" OnColumnResizing="GridColumnResizing" OnColumnReorder="GridColumnReordered" OnColumnHidden="GridColumnHidden" OnColumnShown="GridColumnShown" />
                                <Selecting AllowRowSelect="true" />
                                <Scrolling AllowScroll="false" UseStaticHeaders="true" />
                                <Resizing AllowColumnResize="True" EnableRealTimeResize="true"  />
                                <ClientMessages DragToGroupOrReorder="" DragToResize=""  />
                            </ClientSettings>
                        </telerik:RadGrid>
            </ContentTemplate>
        </asp:UpdatePanel>
        <asp:UpdateProgress ID="UpdateProgress1" runat="server">
            <ProgressTemplate>
                <div class="LoadingProgress">
                    Loading... <img alt="progress" src="/images/progress.gif" />
                </div>
            </ProgressTemplate>
        </asp:UpdateProgress>

</asp:Content>
