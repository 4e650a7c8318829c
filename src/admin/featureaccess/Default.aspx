<%@ Page Title="" Language="VB" AutoEventWireup="false" CodeFile="Default.aspx.vb" Inherits="admin_featureaccess_Default" %>
<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>


<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.12.4.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8537.min.js"></script>
<script src="/App_JScript/ace.js" type="text/javascript" charset="utf-8"></script>
<script src="/App_JScript/mode-powershell.js"></script>
    <title></title><asp:Literal ID="litHead" runat="server"></asp:Literal>
      <style type="text/css">
        .loadingImage {
            float: left;
            padding-top: 5px;
            padding-left: 5px;
        }

        .style1 {
            height: 25px;
            width: 25px;
        }

        table.mystyle {
            border-width: 0 0 1px 1px;
            border-spacing: 0;
            border-collapse: collapse;
            border-style: solid;
            border-color: #ebebeb;
        }

        .mystyle td, .mystyle th {
            margin: 0;
            padding: 4px;
            border-width: 1px 1px 0 0;
            border-style: solid;
            vertical-align: top;
            border-color: #ebebeb;
        }

        .alternateRow {
            background-color: #ebebeb;
        }
    </style>
</head>
<body>
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout="3600" runat="server"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        
    </telerik:RadAjaxManager>

    <div id="outerPageContainer" class="outerPageContainer">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image id="Image2" runat="server" ImageUrl="~/images/black-feature-access-16.png" ImageAlign="Baseline" />&nbsp;Feature Access</div>
    <div class="line" style="width: 170px;"></div>
    Feature Access allows you to grant or deny access to various Features and Menus, for either User's Accounts or Security Groups. 
    <br /><br />
               To change access to various features and menus in Passwordstate, please review and modify permissions on each of the tabs below as appropriate.<br /><br />


            <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" CausesValidation="false" Width="1113px">
                <Tabs>
                    <telerik:RadTab Text="API"></telerik:RadTab>
                    <telerik:RadTab Text="Folder Options"></telerik:RadTab>
                    <telerik:RadTab Text="Hosts"></telerik:RadTab>
                    <telerik:RadTab Text="Menu Access"></telerik:RadTab>
                    <telerik:RadTab Text="Miscellaneous"></telerik:RadTab>
                    <telerik:RadTab Text="Password List Options"></telerik:RadTab>
                    <telerik:RadTab Text="Password Reset Options"></telerik:RadTab>
                    <telerik:RadTab Text="Remote Sessions"></telerik:RadTab>
                    <telerik:RadTab Text="Restricted Features"></telerik:RadTab>
                </Tabs>
            </telerik:RadTabStrip>
            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
            <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
                              
                <!-- Beginning of API Tab -->
                <telerik:RadPageView ID="RadPageView1" runat="server">
                    <div style="padding: 10px;">   
                        <br />
                        Please select which users are allowed to use either of the supported APIs in Passwordstate.

                        <br /><br />
                         <fieldset style="height: 100%;">
                            <legend class="title">Anonymous API Settings & Key</legend>
                             
                                 By default, users who are 'Administrators' of Password Lists and Folder can create an API keys, and configure settings as appropriate. If you wish to control who is allowed to do this, please click on the 'Set Permissions' button below.
                                 <br /><br />
                                 <asp:LinkButton ID="APIPermissionsButton" CssClass="stLink2" Text="Set Permissions" runat="server" CausesValidation="false" style="margin-right: 5px; float: left;"></asp:LinkButton>
                                 <br /><br />

                        </fieldset>
           
                        <fieldset style="height: 100%;">
                            <legend class="title">Windows Integrated API Settings</legend>

                            By default, all users can make calls to the Windows Integrated API, but if you wish to restict this to only certain users, then you can click on the 'Set Permissions' button below.
                            <br /><br />
                            <asp:LinkButton ID="WinAPIPermissionsButton" CssClass="stLink2" Text="Set Permissions" runat="server" CausesValidation="false" style="margin-right: 5px; float: left;"></asp:LinkButton>
                            <br /><br />
                                  

                            </fieldset>                       

                        <fieldset style="height: 100%;">
                            <legend class="title">Password List API Key & Settings Tab Permissions</legend>

                            By default, all 'Administrators' of a Password List have access to change various settings on the 'API Key & Settings' tab for Password Lists. If you want to restrict this from Password List Administrators, then you can use the buttons below.
                            <br /><br />
                            <asp:LinkButton ID="ChangeAPIKeyButton" CssClass="stLink2" Text="Change API Keys" runat="server" CausesValidation="false" style="margin-right: 5px; float: left;"></asp:LinkButton>
                            &nbsp;
                            <asp:LinkButton ID="ChangeAPISettingsButton" CssClass="stLink2" Text="Change API Settings" runat="server" CausesValidation="false" style="margin-right: 5px; float: left;"></asp:LinkButton>
                           <div style="float: right;">
                            <br /><br />
                           </div>
                        </fieldset>

                    </div>
                </telerik:RadPageView>
                <!-- End of API Tab -->            

            </telerik:RadMultiPage>

           
            </div>
        </div>
    </div>

    </form>
</body>
</html>
