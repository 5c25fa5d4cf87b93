<%@ Assembly Name="System.Web, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" %>
<%@ Page Language="VB" AutoEventWireup="false" MaintainScrollPositionOnPostback="false" CodeFile="default.aspx.vb" Inherits="passwords_shared_default" EnableEventValidation="false" meta:resourceKey="PageResource1" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>
<%@ Register TagPrefix="uc" TagName="auditing" Src="~/UserControls/Auditing.ascx" %>
<%@ Register TagPrefix="uc" TagName="MenuAndTabs" Src="~/UserControls/MenuAndTabs.ascx" %>
<%@ Register TagPrefix="Telerik" Namespace="" Assembly="" %>

<asp:Content ContentPlaceHolderID="body_content" runat="server" ID="body">
    <uc:MenuAndTabs ID="MenuAndTabs1" runat="server" />

  <div class="main_tab_body">

       <div id="basic_search_section" runat="server" visible="false" style="width: 765px; position: absolute; top: 110px; left: 285px; border: 1px solid #000000; display: block; z-index: 3; background-color: #d4e9f9; padding: 0px; text-align: left;">
            <asp:ImageButton runat="server" ID="CloseFilters" CssClass="closeFilters" ToolTip="Close Search Filters" ImageUrl="~/images/close_button.png" CausesValidation="false" />
            <table style="width: 100%;">
                <tr>
                    <td style="text-align: center;">
                        <table>
                            <tr>
                                <td align="center" width="270">
                                    <asp:Label runat="server" AssociatedControlID="SearchText" Text="Search Text" Width="100%" Font-Bold="true" CssClass="SearchLabel" meta:resourcekey="SearchTextResource1" /><br />
                                    <asp:TextBox runat="server" ID="SearchText" Width="250" SkinID="" TextMode="MultiLine" Height="50" meta:resourcekey="SearchTextResource2" />
                                    <asp:CheckBox runat="server" ID="_AdvancedSearch" Checked="false" OnCheckedChanged="_AdvancedSearch_OnCheckedChanged" AutoPostBack="true" Text="Advanced Search" meta:resourcekey="_AdvancedSearchResource1" />
                                </td>
                                <td width="110">
                                    <asp:Label runat="server" Text="Search Options" Width="100%" Font-Bold="true" CssClass="SearchLabel" meta:resourceKey="SearchTextOptions" /><br />
                                    <table width="100%" style="font-size: 12px; line-height: 20px;">
                                        <tr><td><asp:RadioButton ID="AnyWords" GroupName="SearchGroup" runat="server" Text="Any Search Words" Checked="True" meta:resourcekey="AnyWordsResource2" /></td></tr>
                                        <tr><td><asp:RadioButton ID="AllWords" GroupName="SearchGroup" runat="server" Text="All Search Words" meta:resourcekey="AllWordsResource2" /></td></tr>
                                        <tr><td><asp:RadioButton ID="ExactWords" GroupName="SearchGroup" runat="server" Text="Exact Search Words" meta:resourcekey="ExactWordsResource2" /></td></tr>
                                    </table>
                                </td>
                                <td>
                                    <asp:Panel runat="server" ID="_passwords" Font-Bold="true" CssClass="SearchLabel" Visible="false">
                                        <asp:Label runat="server" Text="Show Before and After Words" Width="100%" /><br />
                                        
                                        <table width="100%" style="background-color: #ffffff; padding: 5px 5px 5px 5px;">
											<tr>
                                                <td style="text-align: left; width: 70px;">
                                                    <asp:Label runat="server" Text="URL Before Words:" />
                                                </td>
                                                <td style="text-align: left;" width="150">
                                                    <asp:TextBox runat="server" ID="_beforeURL" Width="145" meta:resourcekey="_beforeURLResource1" />
                                                </td>
                                            </tr>
                                            <tr>
                                               <td style="text-align: left; width: 70px;">
                                                    <asp:Label runat="server" Text="URL After Words:" />
                                                </td>
                                                <td style="text-align: left;" width="150">
                                                    <asp:TextBox runat="server" ID="_afterURL" Width="145" meta:resourcekey="_afterURLResource1" />
                                                </td>
                                            </tr>
                                            <tr>
                                                <td style="text-align: left; width: 70px;">
                                                    <asp:Label runat="server" Text="Host Before Words:" />
                                                </td>
                                                <td style="text-align: left;" width="150">
                                                    <asp:TextBox runat="server" ID="_beforeHost" Width="145" meta:resourcekey="_beforeHostResource1" />
                                                </td>                                               
                                            </tr>
                                            <tr>
                                                <td style="text-align: left; width: 15px;">
                                                    <asp:Label runat="server" Text="Host After Words:" />
                                                </td>
                                                <td style="text-align: left;" width="150">
                                                    <asp:TextBox runat="server" ID="_afterHost" Width="145" meta:resourcekey="_afterHostResource1" />
                                                </td>
                                            </tr>
                                        </table>
                                    </asp:Panel>
                                </td>
                            </tr>
                        </table>
                    </td>
                </tr>
            </table>
        </div>

        <telerik:RadWindow ID="_searchPopup" runat="server" Width="770px" Height="700px" CenterIfModal="true" Modal="true" Skin="Web20" Visible="true" VisibleOnPageLoad="false" VisibleStatusbar="false" meta:resourcekey="_searchPopupResource1">
            <ContentTemplate>

                <Window ID="pageSearch" runat="server" ShowContextMenuOnRightClick="false" OverlayControlID="">
                    <Body>
                        <telerik:RadAjaxPanel ID="RadAjaxPanel2" runat="server" LoadingPanelID="RadAjaxLoadingPanel1" EnableHistory="false" EnableAJAX="true" EnableOutsideScripts="false" ScrollBars="none" ClientEvents-OnRequestStart="onRequestStart" meta:resourcekey="RadAjaxPanel2Resource1">
                            <table width="100%" cellpadding="3" cellspacing="3">
                                <tr>
                                    <td>
                                        <telerik:RadGrid ID="RadGrid3" runat="server" GridLines="None"
                                            AllowPaging="True" PageSize="5" AllowSorting="True" AllowMultiRowSelection="False" Width="100%" meta:resourcekey="RadGrid3Resource1">
                                            <frametemplate></frametemplate>
                                            <ExportSettings ExportOnlyData="False">
                                                <Pdf PageTopMargin="" PageBottomMargin="" PageLeftMargin="" PageRightMargin=""></Pdf>
                                            </ExportSettings>
                                            <MasterTableView DataKeyNames="Recorded" ClientDataKeyNames="Recorded" AllowMultiColumnSorting="true" CommandItemDisplay="Top">
                                                <Columns>
                                                    <telerik:GridBoundColumn UniqueName="UserName" DataField="UserName" HeaderText="Account Name" SortExpression="UserName" CurrentFilterFunction="NoFilter" meta:resourcekey="GridBoundColumnResource1"></telerik:GridBoundColumn>
                                                    <telerik:GridBoundColumn UniqueName="Password" DataField="Password" HeaderText="Password" SortExpression="Password" CurrentFilterFunction="NoFilter" meta:resourcekey="GridBoundColumnResource2"></telerik:GridBoundColumn>
                                                    <telerik:GridBoundColumn UniqueName="Recorded" DataField="Recorded" HeaderText="Password Last Reset" SortExpression="Recorded" CurrentFilterFunction="NoFilter" meta:resourcekey="GridBoundColumnResource3"></telerik:GridBoundColumn>

                                                </Columns>
                                            </MasterTableView>
                                        </telerik:RadGrid>
                                    </td>
                                </tr>
                            </table>
                        </telerik:RadAjaxPanel>
                    </Body>
                </Window>

            </ContentTemplate>
        </telerik:RadWindow>


        <div id="divHiddenGridColumns" runat="server" visible="false">
            <asp:CheckBox runat="server" id="chkTree" Checked="false" OnCheckedChanged="chkTree_CheckedChanged" AutoPostBack="true" Text="Tree" Visible="false" meta:resourcekey="chkTreeResource1" />
            <asp:CheckBox runat="server" ID="chkDescription" Checked="true" OnCheckedChanged="chkDescription_CheckedChanged" AutoPostBack="true" Text="Description" meta:resourcekey="chkDescriptionResource1" />
            <asp:CheckBox runat="server" ID="chkUserName" Checked="true" OnCheckedChanged="chkUsername_CheckedChanged" AutoPostBack="true" Text="User Name" meta:resourcekey="chkUserNameResource1" />
            <asp:CheckBox runat="server" ID="chkAccountType" Checked="false" OnCheckedChanged="chkAccountType_CheckedChanged" AutoPostBack="true" Text="Account Type" meta:resourcekey="chkAccountTypeResource1" />
        </div>


        <telerik:RadMenu ID="RadMenu2" runat="server" CssClass="mnuToolBar RadMenu RadMenu_Silk" OnItemClick="RadMenu2_ItemClick" meta:resourcekey="RadMenu2Resource1">
            <Items>

                <telerik:RadMenuItem runat="server" Value="folder_home" ToolTip="Take me to the top of the Folder Tree" CssClass="no_submenu_arrow" NavigateUrl="~/passwords/default.aspx" meta:resourcekey="RadMenuItemResource1">
                    <ContentTemplate>
                        <div id="HomeButton" class="home_button"></div>
                    </ContentTemplate>
            </telerik:RadMenuItem>

                <telerik:RadMenuItem runat="server" CssClass="item_spacer" meta:resourcekey="RadMenuItemResource2">
                    <ContentTemplate>
                        <div class="breadcrumb" runat="server" id="FolderPath">
                            <asp:Literal runat="server" Text="<b>Current Path:</b>&nbsp;" meta:resourcekey="LiteralResource1" />
                            <asp:Label runat="server" ID="lblFolderPath" meta:resourcekey="lblFolderPathResource1" />
                            <asp:Label runat="server" ID="lblLinkedPasswordFolderPath" meta:resourcekey="lblLinkedPasswordFolderPathResource1" />
                        </div>
                    </ContentTemplate>
                </telerik:RadMenuItem>
            </Items>
        </telerik:RadMenu>


        <div id="divPasswordSearchAndDetails" runat="server">
            <table style="width: 100%;">
                <tr>
                    <td>
                        <div style="float: left;">
                            <asp:TextBox runat="server" ID="txtPasswordSearchText" Width="160px" MaxLength="50" Height="16px" meta:resourcekey="txtPasswordSearchTextResource1" />
                            <asp:Button runat="server" ID="btnPasswordApplyFilter" OnClick="btnPasswordApplyFilter_Click" Text="Search" OnClientClick="ShowLoadingDialog(true);" meta:resourcekey="btnPasswordApplyFilterResource1" />
                            <telerik:RadToolTip ID="RadToolTip1" 
                                TargetControlID="txtPasswordSearchText" 
                                Position="MiddleRight" 
                                RelativeTo="Element" 
                                Width="200" 
                                Height="100" 
                                ShowDelay="500" 
                                Text="Enter text below to search (on client side) for a specific Password or modify the Sort Order using the cog on the right hand side"
                                Skin="Silk"
                                Animation="Fade" meta:resourcekey="RadToolTip1Resource1"/>
                        </div>

                        <div style="float: right;" id="divPasswordDetailsToolbar" runat="server">
                            
                            <telerik:RadMenu ID="RadMenu3" runat="server" 
                                CssClass="mnuHelp RadMenu RadMenu_Silk" 
                                OnItemClick="RadMenu3_ItemClick" 
                                Style="float: right; margin-left: 3px;"
                                meta:resourcekey="RadMenu3Resource1">
                                <Items>

                                    <telerik:RadMenuItem runat="server" ImageUrl="~/Images/ToolbarIcons/help.gif" 
                                        Value="help" 
                                        ToolTip="Help"
                                        meta:resourcekey="RadMenuItemResource3">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" 
                                                Value="helptext_on_screen" 
                                                Text="Help Text on Screen" 
                                                CheckOnClick="true"
                                                meta:resourcekey="RadMenuItemResource4" />
                                            <telerik:RadMenuItem runat="server" 
                                                IsSeparator="true" 
                                                meta:resourcekey="RadMenuItemResource5" />
                                            <telerik:RadMenuItem runat="server" 
                                                Value="help_documentation" 
                                                Text="Help Documentation" 
                                                meta:resourcekey="RadMenuItemResource6" />
                                           <telerik:RadMenuItem runat="server" 
                                                IsSeparator="true" 
                                                meta:resourcekey="RadMenuItemResource7" />
                                            <telerik:RadMenuItem runat="server" 
                                                Value="help_video_tutorials" 
                                                Text="Help Video Tutorials" 
                                                meta:resourcekey="RadMenuItemResource8" />
                                        </Items>
                                    </telerik:RadMenuItem>
                                    <telerik:RadMenuItem runat="server" 
                                        ImageUrl="~/Images/ToolbarIcons/icon-sort-down.gif" 
                                        Value="sort" 
                                        enabled="false"
                                        meta:resourcekey="RadMenuItemResource9">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" 
                                                meta:resourcekey="RadMenuItemResource10">
                                                <ContentTemplate>
                                                    <table cellpadding="3" cellspacing="3" style="font-size: 13px;">
                                                        <tr>
                                                            <td>
                                                                <span style="font-weight: bold;">Sort By</span><br />
                                                                <telerik:RadDropDownList ID="SortColumn" runat="server" Width="120px" meta:resourcekey="SortColumnResource1">
                                                                    <Items>
                                                                        <telerik:DropDownListItem Text="Title" Value="Title" meta:resourcekey="DropDownListItemResource1" />
                                                                        <telerik:DropDownListItem Text="Password List" Value="PasswordList" meta:resourcekey="DropDownListItemResource2" />
                                                                        <telerik:DropDownListItem Text="Expiry Date" Value="PasswordResetExpired" meta:resourcekey="DropDownListItemResource3" />
                                                                    </Items>
                                                                </telerik:RadDropDownList>
                                                            </td>
                                                            <td>
                                                                <span style="font-weight: bold;">Order By</span><br />
                                                                <telerik:RadDropDownList ID="SortPasswordsDirection" OnSelectedIndexChanged="SortDirection_SelectedIndexChanged" runat="server" Width="120px" meta:resourcekey="SortPasswordsDirectionResource1">
                                                                    <Items>
                                                                        <telerik:DropDownListItem Text="Ascending" Value="ASC" meta:resourcekey="DropDownListItemResource4" />
                                                                        <telerik:DropDownListItem Text="Descending" Value="DESC" meta:resourcekey="DropDownListItemResource5" />
                                                                    </Items>
                                                                </telerik:RadDropDownList>
                                                            </td>
                                                        </tr>
                                                    </table>
                                                </ContentTemplate>
                                            </telerik:RadMenuItem>
                                            <telerik:RadMenuItem runat="server" 
                                                meta:resourcekey="RadMenuItemResource11">
                                                <ItemTemplate>
                                                    <telerik:RadButton runat="server" ID="btnSortPasswords" OnClick="btnSortPasswords_Click" Text="Sort Passwords" ButtonType="StandardButton" OnClientClick="ShowLoadingDialog(true);" meta:resourcekey="btnSortPasswordsResource1">
                                                        <Icon PrimaryIconUrl="~/Images/ToolbarIcons/sort_results.gif" />
                                                    </telerik:RadButton>
                                                </ItemTemplate>
                                            </telerik:RadMenuItem>
                                        </Items>
                                    </telerik:RadMenuItem>
                                </Items>
                            </telerik:RadMenu>

                            <span style="float: right; margin-left: 19px;">
                                <uc:MenuAndTabs runat="server" ID="MenuAndTabs2" PasswordType="Passwords" IsPopup="true" />
                            </span>
                        </div>

                    </td>
                </tr>
            </table>
        </div>

          <div id="divPasswordListDetails" runat="server" style="float: right; margin: -3px 5px -6px 0px; display: none;">
                <telerik:RadMenu ID="RadMenu1" runat="server" CssClass="mnuHelp RadMenu RadMenu_Silk" OnItemClick="RadMenu1_ItemClick" meta:resourcekey="RadMenu1Resource1">
                    <Items>
                        <telerik:RadMenuItem runat="server" ImageUrl="~/Images/ToolbarIcons/help.gif" Value="help" ToolTip="Help" meta:resourcekey="RadMenuItemResource12">
                            <Items>
                                <telerik:RadMenuItem runat="server" Value="helptext_on_screen" Text="Help Text on Screen" CheckOnClick="true" meta:resourcekey="RadMenuItemResource13" />
                                <telerik:RadMenuItem runat="server" IsSeparator="true" meta:resourcekey="RadMenuItemResource14" />
                                <telerik:RadMenuItem runat="server" Value="help_documentation" Text="Help Documentation" meta:resourcekey="RadMenuItemResource15" />
                                <telerik:RadMenuItem runat="server" IsSeparator="true" meta:resourcekey="RadMenuItemResource16" />
                                <telerik:RadMenuItem runat="server" Value="help_video_tutorials" Text="Help Video Tutorials" meta:resourcekey="RadMenuItemResource17" />
                            </Items>
                        </telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" ImageUrl="~/Images/ToolbarIcons/icon-key-go.gif" Value="query_mode" Text="Default Role Permissions Mode" ToolTip="Toggle the mode for which you want to Query, a list of users that have access to the selected Password List" meta:resourcekey="RadMenuItemResource18">
                            <Items>
                                <telerik:RadMenuItem runat="server" CheckOnClick="true" Text="Has Permissions" Value="HasPermissions" GroupName="PermissionsMode" Checked="true" meta:resourcekey="RadMenuItemResource19" />
                                <telerik:RadMenuItem runat="server" CheckOnClick="true" Text="Does Not Have Permissions" Value="NotHasPermissions" GroupName="PermissionsMode" meta:resourcekey="RadMenuItemResource20" />
                            </Items>
                        </telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Value="sort" ImageUrl="~/Images/ToolbarIcons/icon-sort-down.gif" meta:resourcekey="RadMenuItemResource21">
                            <Items>
                                <telerik:RadMenuItem runat="server" meta:resourcekey="RadMenuItemResource22">
                                    <ContentTemplate>
                                        <table cellpadding="3" cellspacing="3" style="font-size: 13px;">
                                            <tr>
                                                <td>
                                                    <span style="font-weight: bold;">Sort By</span><br />
                                                    <telerik:RadDropDownList ID="SortPasswordListColumn" runat="server" Width="120px" meta:resourcekey="SortPasswordListColumnResource1">
                                                        <Items>
                                                            <telerik:DropDownListItem Text="Tree Path" Value="TreePath" meta:resourcekey="DropDownListItemResource6" />
                                                            <telerik:DropDownListItem Text="Description" Value="Description" meta:resourcekey="DropDownListItemResource7" />
                                                            <telerik:DropDownListItem Text="User" Value="UserName" meta:resourcekey="DropDownListItemResource8" />
                                                            <telerik:DropDownListItem Text="User Type" Value="AccountType" meta:resourcekey="DropDownListItemResource9" />
                                                        </Items>
                                                    </telerik:RadDropDownList>
                                                </td>
                                                <td>
                                                    <span style="font-weight: bold;">Order By</span><br />
                                                    <telerik:RadDropDownList ID="SortPasswordListDirection" OnSelectedIndexChanged="SortDirection_SelectedIndexChanged" runat="server" Width="120px" meta:resourcekey="SortPasswordListDirectionResource1">
                                                        <Items>
                                                            <telerik:DropDownListItem Text="Ascending" Value="ASC" meta:resourcekey="DropDownListItemResource10" />
                                                            <telerik:DropDownListItem Text="Descending" Value="DESC" meta:resourcekey="DropDownListItemResource11" />
                                                        </Items>
                                                    </telerik:RadDropDownList>
                                                </td>
                                            </tr>
                                        </table>
                                    </ContentTemplate>
                                </telerik:RadMenuItem>
                                <telerik:RadMenuItem runat="server" meta:resourcekey="RadMenuItemResource23">
                                    <ItemTemplate>
                                        <telerik:RadButton runat="server" ID="btnSortAdministratedPasswords" OnClick="btnSortAdministratedPasswords_Click" Text="Sort Passwords" ButtonType="StandardButton" OnClientClick="ShowLoadingDialog(true);" meta:resourcekey="btnSortAdministratedPasswordsResource1">
                                            <Icon PrimaryIconUrl="~/Images/ToolbarIcons/sort_results.gif" />
                                        </telerik:RadButton>
                                    </ItemTemplate>
                                </telerik:RadMenuItem>
                            </Items>
                        </telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Value="hide_menu" ImageUrl="~/Images/ToolbarIcons/icon-arrow.gif" meta:resourcekey="RadMenuItemResource24">
                            <Items>
                                <telerik:RadMenuItem runat="server" CssClass="img_item_description" meta:resourcekey="RadMenuItemResource25">
                                    <ContentTemplate>
                                        <table cellpadding="3" cellspacing="0" style="font-size: 12px;">
                                            <tr>
                                                <th colspan="2" style="text-align: left; height: 25px; padding-left: 3px;">Toggle List Filters</th>
                                            </tr>
                                            <tr>
                                                <td style="padding-left: 6px;">
                                                    <telerik:RadCheckBox runat="server" ID="chkToggleTree" AutoPostBack="true" OnCheckedChanged="togPasswordListGridColumn_Click" Text="Tree" Visible="false" meta:resourcekey="chkToggleTreeResource1" />
                                                </td>
                                            </tr>
                                            <tr>
                                                <td style="padding-left: 6px;">
                                                    <telerik:RadCheckBox runat="server" ID="chkToggleDescription" Checked="true" AutoPostBack="true" OnCheckedChanged="togPasswordListGridColumn_Click" Text="Description" meta:resourcekey="chkToggleDescriptionResource1" />
                                                </td>
                                            </tr>
                                            <tr>
                                                <td style="padding-left: 6px;">
                                                    <telerik:RadCheckBox runat="server" ID="chkToggleUserName" Checked="true" AutoPostBack="true" OnCheckedChanged="togPasswordListGridColumn_Click" Text="User Name" meta:resourcekey="chkToggleUserNameResource1" />
                                                </td>
                                            </tr>
                                            <tr>
                                                <td style="padding-left: 6px;">
                                                    <telerik:RadCheckBox runat="server" ID="chkToggleAccountType" AutoPostBack="true" OnCheckedChanged="togPasswordListGridColumn_Click" Checked="false" Text="Account Type" meta:resourcekey="chkToggleAccountTypeResource1" />
                                                </td>
                                            </tr>
                                        </table>
                                    </ContentTemplate>
                                </telerik:RadMenuItem>
                            </Items>
                            <ContentTemplate>
                                <div style="float: left; margin-right: 90px;">
                                    <span style="color: Gray; font-size: 13px; padding-left: 100px;">Toggle List Filters &nbsp;</span>
                                </div>
                            </ContentTemplate>
                        </telerik:RadMenuItem>
                    </Items>
                </telerik:RadMenu>
            </div>


            <div id="divPasswordListDropDown" runat="server" style="width: 100%; margin-top: 5px; display: none;">
                <table width="100%">
                    <tr>
                        <td style="width: 700px;">
                            <telerik:RadComboBox ID="RadComboBox1"
                                runat="server"
                                Width="400px"
                                Height="400px"
                                RenderMode="Lightweight"
                                OnClientDropDownOpening="LoadPasswordListQuickMenu"
                                HighlightTemplatedItems="true"
                                OnItemDataBound="RadComboBox1_ItemDataBound"
                                EnableVirtualScrolling="false"
                                DataValueField="PasswordListID"
                                AllowCustomText="true"
                                OnClientLoad="loadPasswordListDropDown"
                                meta:resourcekey="RadComboBox1Resource1">
                                <ItemTemplate>
                                        <asp:HiddenField ID="_ImageID" Value='<%# Eval("ImageFileName") %>' runat="server" Visible="false" />
                                        <div style="float: left;">
                                            <asp:Label CssClass="InfoText" Text='<%# System.Web.HttpUtility.HtmlEncode(Eval("Title")) %>' runat="server" ID="lblTitle" meta:resourcekey="lblTitleResource1" />
                                        </div>
                                </ItemTemplate>
                            </telerik:RadComboBox>
                        </td>
                        <td>
                            <asp:CheckBox runat="server" ID="_showSharedPasswordsUnderDomain" Text="Show Shared Passwords from other users" ToolTip="By Default, only the Passwords that belong to the domain specific to the logged in user are shared.  Check this box to show all Shared Passwords from other users in the selected folder" meta:resourcekey="_showSharedPasswordsUnderDomainResource1" />
                            <br /><br />
                            <asp:CheckBox runat="server" ID="_showPasswordsUserHasAccessToo" Text="Show Passwords You Have Access To Too" ToolTip="By Default, only the Passwords that you own are displayed.  Check this box to show all Passwords that you have access to" meta:resourcekey="_showPasswordsUserHasAccessTooResource1" />
                        </td>
                    </tr>
                </table>
            </div>

            <div id="divWarningMessages" runat="server" visible="false">
                <table>
                    <tr>
                        <td style="color: red;" colspan="3">
                            <asp:Literal runat="server" ID="LitWarningMessage1" Visible="false" meta:resourcekey="LitWarningMessage1Resource1" />
                            <asp:Literal runat="server" ID="LitWarningMessage2" Visible="false" meta:resourcekey="LitWarningMessage2Resource1" />
                            <asp:Literal runat="server" ID="LitWarningMessage4" Visible="false" meta:resourcekey="LitWarningMessage4Resource1" />
                        </td>
                    </tr>
                </table>
            </div>


        <div id="divMainContent" runat="server" style="margin-top: 3px;">

<div id="divValidationMessages" runat="server"></div>       <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server" Skin="Silk" meta:resourcekey="RadAjaxLoadingPanel1Resource1">
            <asp:Image ImageUrl="~/Images/ajaxLoading.gif" BorderWidth="0" runat="server" ID="imgLoading" meta:resourcekey="imgLoadingResource1" />
        </telerik:RadAjaxLoadingPanel>

        <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel1" LoadingPanelID="RadAjaxLoadingPanel1" meta:resourcekey="RadAjaxPanel1Resource1">
            <asp:HiddenField runat="server" ID="AdTabSelectedID" Value="2" />

            <telerik:RadAjaxManagerProxy runat="server" ID="PasswordListAjaxManagerProxy1" meta:resourcekey="PasswordListAjaxManagerProxy1Resource1">
                <AjaxSettings>
                    <telerik:AjaxSetting AjaxControlID="<%=SortPasswordListColumn.UniqueID%>">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                     <telerik:AjaxSetting AjaxControlID="<%=PasswordList.UniqueID%>">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="divPasswordListDatasource" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="<%=AutoCompleteApproval.UniqueID%>">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="<%=AutoCompleteExpired.UniqueID%>">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="PasswordList">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="btnMoveFavouriteNodeUp">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="btnMoveFavouriteNodeDown">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                </AjaxSettings>
            </telerik:RadAjaxManagerProxy>

            <telerik:RadGrid runat="server" ID="PasswordList" AllowPaging="True" GridLines="None"
                ForeColor="#2A2A2A"
                AlternatingItemStyle-BackColor="#edf5ff"
                AllowMultiRowSelection="false"
                AllowSorting="True"
                AllowFilteringByColumn="true"
                PageSize="50"
                EnableHeaderContextMenu="true"
                EnableHeaderContextFilterMenu="true"
                OnItemDataBound="PasswordList_ItemDataBound"
                OnDataBound="PasswordList_OnDataBound"
                OnNeedDataSource="PasswordList_OnNeedDataSource" meta:resourcekey="PasswordListResource1">
                <ClientSettings EnableRowHoverStyle="true" AllowRowsDragDrop="true" AllowColumnReorder="false" EnableAlternatingItems="true" EnablePostBackOnRowClick="false" AllowDragToGroup="False">
                    <ClientEvents OnRowDragStarted="RowBeingDragged" OnRowDragEnded="onPasswordsDropped" OnRowClick="onPasswordRowSelected" OnGridCreated="PasswordListCreated" OnCommand="$.noop" />
                    <Scrolling AllowScroll="True" UseStaticHeaders="True" ScrollHeight="" SaveScrollPosition="false" FrozenColumnsCount="0" />
                    <Selecting AllowRowSelect="true" />
                </ClientSettings>
                <FilterMenu EnableImageSprites="false">
                </FilterMenu>
                <PagerStyle PageSizeLabelText="# of passwords to display per page" />
                <MasterTableView AutoGenerateColumns="false"
                    DataKeyNames="PasswordID,PasswordListID" ClientDataKeyNames="PasswordID"
                    PageSize="50"
                    CommandItemDisplay="None"
                    AllowMultiColumnSorting="true">
                    <Columns>
                        <telerik:GridBoundColumn SortExpression="PasswordID" HeaderText="PasswordID" HeaderButtonType="TextButton" DataField="PasswordID" UniqueName="PasswordID" Visible="false" meta:resourcekey="GridBoundColumnResource4">
                            <HeaderStyle Width="0px" />
                        </telerik:GridBoundColumn>
                        <telerik:GridTemplateColumn HeaderText="" UniqueName="Image" meta:resourcekey="GridTemplateColumnResource1">
                            <ItemTemplate>                                
                                <asp:Image Style="vertical-align: text-top;" runat="server" BorderWidth="0" ImageUrl='<%# IIf(Eval("ImageFileName").ToString()="", "~/images/spacer.gif", "~/images/LookupImages/" + Eval("ImageFileName").ToString()) %>' ID="Image1" meta:resourcekey="Image1Resource2"  />                                   
                            </ItemTemplate>
                            <HeaderStyle Width="20px" />
                        </telerik:GridTemplateColumn>
                            <telerik:GridTemplateColumn HeaderText="Title" UniqueName="_Title" meta:resourcekey="GridTemplateColumnResource2">
                                <ItemTemplate>
                                    <asp:LinkButton
                                         ID="Title"
                                        runat="server"
                                        OnClientClick="EditPasswords(this); return false;"
                                        Text='<%# BindLinkButtonText(Eval("Title")) %>'
                                        CommandName="PasswordDetails"
                                        CommandArgument='<%# Eval("PasswordID") %>'
                                        ToolTip='<%# Eval("Title") %>'
                                        CssClass="GridHyperlink"
                                        Style="vertical-align: middle;" meta:resourcekey="TitleResource1">
                                        </asp:LinkButton>         
                                </ItemTemplate>
                                <HeaderStyle Width="150px" />
                            </telerik:GridTemplateColumn>

                         <telerik:GridTemplateColumn 
                            HeaderText="Tree Path" 
                            UniqueName="TreePath" 
                            DataField="TreePath" 
                            SortExpression="TreePath" 
                            DataType="System.String" 
                            AutoPostBackOnFilter="true" 
                            CurrentFilterFunction="Contains" 
                            meta:resourcekey="GridTemplateColumnResource3">
                            <ItemTemplate>
                                <asp:LinkButton runat="server" CommandName="NavViaTreePath" CommandArgument='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")) %>' ID="TreePathLinkButton2" CssClass="GridHyperlink"><%#IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "TreePath").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "TreePath").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(Eval("TreePath"), Eval("PasswordList"))))%></asp:LinkButton>
                            </ItemTemplate>
                            <ItemStyle />
                        </telerik:GridTemplateColumn>
                          <telerik:GridTemplateColumn
                            HeaderText="User Name" 
                            UniqueName="UserName" 
                            DataField="UserName" 
                            SortExpression="UserName" 
                            HeaderStyle-HorizontalAlign="Left" 
                            ItemStyle-HorizontalAlign="Left"
                            AutoPostBackOnFilter="true" 
                            CurrentFilterFunction="Contains" 
                            Visible="false" meta:resourcekey="GridTemplateColumnResource4">
                            <ItemTemplate>
                                <div id="UserNameWrapper1" runat="server" style="width: 100%;">
                                    <div style="margin-right: 16px; float: left;">
                                        <%#IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()))%>
                                    </div>

                                    <div id="d_clip_container" runat="server" visible='<%# IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "false", "true") %>'>
                                        <div class="multiple" style="margin-top: 2px;" id="<%# Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()) %>" clipValue="" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())) %>" title="Copy UserName to clipboard"></div>
                                    </div>
                                </div>
                            </ItemTemplate>
                         </telerik:GridTemplateColumn>
                          <telerik:GridTemplateColumn 
                            HeaderText="Description" 
                            UniqueName="Description" 
                            DataField="Description" 
                            SortExpression="Description" 
                            DataType="System.String" 
                            AutoPostBackOnFilter="true" 
                            CurrentFilterFunction="Contains" 
                            meta:resourcekey="GridTemplateColumnResource5">
                            <ItemTemplate>
                                <%#IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description")))%>
                            </ItemTemplate>
                            <ItemStyle />
                        </telerik:GridTemplateColumn>
                         <telerik:GridTemplateColumn 
                            HeaderText="Account Type" 
                            UniqueName="AccountType" 
                            DataField="AccountType" 
                            SortExpression="AccountType" 
                            DataType="System.String" 
                            AutoPostBackOnFilter="true" 
                            CurrentFilterFunction="Contains" 
                            AllowFiltering="false" 
                            HeaderStyle-HorizontalAlign="Left" 
                            ItemStyle-HorizontalAlign="Left"
                            Visible="false" meta:resourcekey="GridTemplateColumnResource6">
                            <ItemTemplate>
                                <asp:Image ID="AccountTypeImage" runat="server" BorderWidth="0" Style="vertical-align: text-top;" ImageUrl='<%# IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" + DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) %>' title='<%# System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) %>' meta:resourcekey="AccountTypeImageResource2"></asp:Image>
                                <% If Session("ShowAccountTypeLabel") = True Then %><%#IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("AccountType")))%> 
                                <% End If %>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                         </Columns>
                </MasterTableView>
                 
            </telerik:RadGrid>

        </telerik:RadAjaxPanel>


        <!-- Set up the content to display after the splash screen. -->
        <div id="EnterMasterPasswordView" runat="server" visible="false" style=" position:absolute; width: 400px; top: 100px; left: 40%; border: 1px solid black; display: none; z-index: 3; text-align: left; background-color: #ffffff; margin-top: 35px;" onkeypress="confirmEnter(event);">
            <table cellpadding="3" cellspacing="3" width="100%">
                <tr>
                    <td style="font-size: 16px;">
                        <div style="width: 100%; background-color: chocolate; height: 20px; text-align: left; font-weight: bold; font-size: 16px; color: #ffffff; vertical-align: central;">
                            &nbsp;<asp:Literal runat="server" Text="Your master password is required" meta:resourcekey="LiteralResource1" />
                        </div>
                        <br />
                    </td>
                </tr>
                <tr>
                    <td style="font-size: 14px;">
                        <asp:Literal runat="server" Text="Are you sure you want to lock this Password List with a different Master Password?" meta:resourcekey="LiteralResource1" />
                        <asp:Label runat="server" ID="MasterPasswordLabel" meta:resourcekey="MasterPasswordLabelResource1" ></asp:Label>
                        <asp:Label runat="server" ID="ReasonLabel" meta:resourcekey="ReasonLabelResource1" ></asp:Label><br />
                        <asp:TextBox ID="MasterPassword" runat="server" TextMode="Password" Width="214px" meta:resourcekey="MasterPasswordResource1" />
                    </td>
                </tr>
                <tr>
                    <td style="text-align: center;">
                        <telerik:RadButton runat="server" ID="ChangeMP_Button" ButtonType="StandardButton" OnClick="ChangeMPConfirm_OnClick" Text="Change Master Password" OnClientClicking="ShowValidationDialog" meta:resourcekey="ChangeMP_ButtonResource1">
                            <Icon PrimaryIconUrl="~/Images/ToolbarIcons/change-password.gif" PrimaryIconLeft="4" PrimaryIconTop="4" />
                        </telerik:RadButton>
                        &nbsp;
                        <telerik:RadButton runat="server" ID="CancelChangeMP_Button" ButtonType="StandardButton" OnClientClicked="CloseDialogs" AutoPostBack="false" Text="Cancel" meta:resourcekey="CancelChangeMP_ButtonResource1" />
                    </td>
                </tr>
            </table>
             <br /><br />
        </div>

        <!-- ========= Session Information ======= -->
        <div style="display: none;">
            <asp:SqlDataSource runat="server" ID="sessionInfo" ConnectionString="<%$ ConnectionStrings:PasswordManagerConnectionString %>" SelectCommand="SELECT 1" meta:resourcekey="sessionInfoResource1">
            </asp:SqlDataSource>
        </div>


        <telerik:RadGrid runat="server" ID="GetSortedItems" GridLines="None" Visible="false" AllowPaging="false" AllowSorting="false" AllowMultiRowSelection="false" meta:resourcekey="GetSortedItemsResource1">
<frametemplate></frametemplate>
        </telerik:RadGrid>

        <telerik:RadAjaxManagerProxy runat="server" ID="PasswordListAjaxManagerProxy" meta:resourcekey="PasswordListAjaxManagerProxyResource1">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="<%=btnSortAdministratedPasswords.UniqueID%>">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="btnConfirmApproval">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="btnSaveSortOrder">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="PasswordList" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManagerProxy>

        <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel3" meta:resourcekey="RadAjaxPanel3Resource1">
            <asp:HiddenField runat="server" ID="Width" />
            <telerik:RadToolTip ID="RadToolTip2" runat="server" Width="100" Height="150" Position="TopCenter" RelativeTo="Element" Skin="Silk" AnimationDuration="10" meta:resourcekey="RadToolTip2Resource1">
            </telerik:RadToolTip>
        </telerik:RadAjaxPanel>
        </div>
    </div>

        <telerik:RadToolTip TargetControlID="MenuAndTabs2" runat="server" ShowEvent="OnMouseOver" HideEvent="LeaveTargetAndToolTip" Position="MiddleRight" RelativeTo="Element" ContentScrolling="None" Width="135" Height="95" ShowDelay="1000" autoTooltipify="true" Skin="Silk" ToolTip="Toggle between various views of your passwords." Animation="Fade" meta:resourcekey="RadToolTip1Resource1" />
<telerik:RadToolTip TargetControlID="btnPasswordApplyFilter" runat="server" ShowEvent="OnMouseOver" HideEvent="LeaveTargetAndToolTip" Position="MiddleCenter" RelativeTo="Element" ContentScrolling="None" Width="100" Height="80" ShowDelay="1000" autoTooltipify="true" Skin="Silk" ToolTip="Click to search for Passwords based on your filter criteria" Animation="Fade" meta:resourcekey="RadToolTip149Resource1" />
<telerik:RadToolTip TargetControlID="btnSortPasswords" runat="server" ShowEvent="OnMouseOver" HideEvent="LeaveTargetAndToolTip" Position="MiddleCenter" RelativeTo="Element" ContentScrolling="None" Width="100" Height="80" ShowDelay="1000" autoTooltipify="true" Skin="Silk" ToolTip="Click to sort Passwords in the selected Password List" Animation="Fade" meta:resourcekey="RadToolTip150Resource1" />

    <asp:Literal runat="server" ID="InitResizeScript" meta:resourcekey="InitResizeScriptResource1" />

<uc:auditing ID="_auditing" runat="server" />
            
</asp:Content>
