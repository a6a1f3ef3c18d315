<%@ Page Language="VB" MasterPageFile="~/Default_grid.master" AutoEventWireup="false" CodeFile="ViewPasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" EnableEventValidation="false" %>
<%@ MasterType virtualpath="~/Default_grid.master" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolder1" Runat="Server">

    <Triggers>
        <asp:PostBackTrigger ControlID="RadGridPasswords$ctl00$ctl02$ctl03$btnCSVFile" />
    </Triggers>


    <Columns>


                                    <telerik:GridTemplateColumn DataField="GenericField6" UniqueName="GenericField6Password" HeaderText="Field 6" SortExpression="GenericField6" ShowFilterIcon="true" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains" DataType="System.String">
                                        <ItemTemplate>

                                    <asp:LinkButton ID="GenericField6PasswordButton" runat="server" Style="text-decoration: none; color: #777777; padding-left: 6px;" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" ToolTip="Click to Show or Hide Password" CssClass="wordwrap"></asp:LinkButton>

                                    <div id="d_clip_container" style="display: <%# Iif(HttpUtility.htmlEncode(Eval("GenericField6").ToString) = "", "none", "block") %>;">
                                        <div class="multiple" id='<%# HttpUtility.HtmlEncode(Eval("PasswordID")) %>' clipValue="" commandargument="<%# "GenericField6Password" & "¿" & HttpUtility.htmlEncode(Eval("Title").ToString) & "¿" & HttpUtility.htmlEncode(Eval("Description").ToString) & "¿" & Eval("PasswordID") & "¿" & HttpUtility.htmlEncode(Eval("UserName").ToString) %>" title="Copy password to clipboard"></div>
                                    </div>
                                </ItemTemplate>
                            </telerik:GridTemplateColumn>

                            <telerik:GridTemplateColumn DataField="GenericField6" UniqueName="GenericField6URL1" SortExpression="GenericField6" ShowFilterIcon="true" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains" DataType="System.String"  HeaderText="Field 6"  HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                                        <ItemTemplate>
                                     <a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Eval("GenericField6").ToString).Replace("%", "%25")) %>');" onmouseover="status=''; return true;" style="display: <%# Iif(HttpUtility.htmlEncode(Eval("GenericField6").ToString) = "", "none", "block") %>;">
                                            <asp:Image ID="LaunchURLImageGen6" runat="server" ImageUrl="/images/black-internet-16.png" Style="vertical-align: text-top;" BorderWidth="0px" title='<%# HttpUtility.htmlEncode(Eval("GenericField6").ToString) %>' />
                                     </a>
                                    <asp:image ID="URLFillerGen6" runat="server" ImageUrl="~/images/spacer.gif" BorderWidth="0px" visible='<%# Iif(HttpUtility.htmlEncode(Eval("GenericField6").ToString) = "", "True", "False") %>' title="" />
                                    </ItemTemplate>

                            </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn DataField="GenericField6" UniqueName="GenericField6URL2" SortExpression="GenericField6" ShowFilterIcon="true" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains" DataType="System.String"  HeaderText="Field 6">
                                        <ItemTemplate>
                                            <a href="javascript: MM_openBrWindow('<%# HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Eval("GenericField6").ToString).Replace("%", "%25")) %>');" class="GridHyperlink" onmouseover="status=''; return true;">
                                                <%#IIf(HttpUtility.htmlEncode(Eval("GenericField6").ToString) Is DBNull.Value Or Eval("GenericField6").ToString = "", "&nbsp;", HttpUtility.htmlEncode(Eval("GenericField6"))) %></a>
                                        </ItemTemplate>
                            </telerik:GridTemplateColumn>

                            <telerik:GridDateTimeColumn DataField="GenericField6" UniqueName="GenericField6Date" SortExpression="GenericField6" ShowFilterIcon="true" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains" DataType="System.DateTime" HeaderText="Field 6 - Date" ConvertEmptyStringToNull="true" ItemStyle-Width="140px" HeaderStyle-Width="140px" FilterControlWidth="110px"></telerik:GridDateTimeColumn>

                            <telerik:GridTemplateColumn DataField="GenericField7" UniqueName="GenericField7" SortExpression="GenericField7" ShowFilterIcon="true" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains" DataType="System.String" HeaderText="Field 7">
                                <ItemTemplate>
                                    <%#IIf(HttpUtility.htmlEncode(Eval("GenericField7").ToString) = "", "&nbsp;", HttpUtility.htmlEncode(Eval("GenericField7").ToString)) %>
                                </ItemTemplate>
                            </telerik:GridTemplateColumn>

                            <telerik:GridTemplateColumn DataField="GenericField7" UniqueName="GenericField7Password" HeaderText="Field 7" SortExpression="GenericField7" ShowFilterIcon="true" AutoPostBackOnFilter="true" CurrentFilterFunction="Contains" DataType="System.String">
                                        <ItemTemplate>

                                    <asp:LinkButton ID="MaskedGenericField7Button" runat="server" Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" ToolTip="Click to Show or Hide Password" CssClass="wordwrap" Visible='<%# Iif(HttpUtility.htmlEncode(Eval("GenericField7").ToString) = "", "false", "true") %>' hiddenValues='<%# Eval("PasswordID") & "¿" & HttpUtility.htmlEncode(Eval("Title").ToString) & "¿" & "" & "¿" & MaskPassword(Eval("GenericField7").ToString) & "¿" & GetPasswordStrengthText2(Eval("GenericField7").ToString) & "¿" & HttpUtility.htmlEncode(Eval("UserName").ToString) & "¿" & HttpUtility.htmlEncode(Eval("Description").ToString) %>'><%# MaskPassword(Eval("GenericField7").ToString) %></asp:LinkButton>

                                    <div id="d_clip_container" style="display: <%# Iif(HttpUtility.htmlEncode(Eval("GenericField7").ToString) = "", "none", "block") %>;">
                                        <div class="multiple" id='<%# HttpUtility.HtmlEncode(Eval("PasswordID")) %>' clipValue="" commandargument="<%# "GenericField7Password" & "¿" & HttpUtility.htmlEncode(Eval("Title").ToString) & "¿" & HttpUtility.htmlEncode(Eval("Description").ToString) & "¿" & Eval("PasswordID") & "¿" & HttpUtility.htmlEncode(Eval("UserName").ToString) %>" title="Copy password to clipboard"></div>
                                    </div>
                                </ItemTemplate>

                            </telerik:GridTemplateColumn>

    </Columns>


</asp:Content>
