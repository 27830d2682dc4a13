<%@ Page Title="" Language="VB" MasterPageFile="~/Reporting/ReportMasterPage.master" AutoEventWireup="false"
    CodeFile="default.aspx.vb" Inherits="admin_systemsettings_default" meta:resourcekey="PageResource1" %>

<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>
<%@ Register TagPrefix="UC" TagName="Settings" Src="~/admin/systemsettings/settings_Passwordstate.ascx" %>
<%@ Register TagPrefix="UC" TagName="SSH" Src="~/controls/SSHProxy.ascx" %>

<asp:Content ID="Content1" ContentPlaceHolderID="MainContent" Runat="Server" >

    <!-- Beginning of Mobile Access Options Tab -->
    <div id="mobile_access" runat="server" class="tab_content" style="display: none">
        <div style="padding: 10px;">
        <br />
        Please specify appropriate settings for Mobile Access to Passwordstate.
        <br /><br /><br />
                           
        <strong>Allow Mobile clients to access Passwordstate:</strong>&nbsp;(Permissions needs to be set at the Password List level if this option is enabled)
        <asp:RadioButtonList runat="server" ID="MobileAccessEnabled" RepeatDirection="Horizontal" onclick="mobileAccessClicked();">
            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
            <asp:ListItem Value="False" Text="No"></asp:ListItem>
        </asp:RadioButtonList>

        <br /><br />

        <strong>When adding new permissions to Password Lists, enabled Mobile Access by default:</strong>&nbsp;(Permissions can also be changed in bulk on the page Administration -> Passwordstate Administration -> Password Lists)<br />
            <asp:RadioButtonList runat="server" ID="MobileAccessPermissionsDefault" RepeatDirection="Horizontal">
            <asp:ListItem Value="True" Text="Yes"></asp:ListItem>
            <asp:ListItem Value="False" Text="No"></asp:ListItem>
        </asp:RadioButtonList>
        
        <br /><br />

        <strong>Use the following authentication method for the Mobile Client:</strong><br />
        <telerik:RadComboBox ID="MobileAuthenticationOption" runat="server" Skin="Metro" CausesValidation="false" Width="330px" style="padding-top: 5px;" MaxHeight="300px">
            <Items>
                <telerik:RadComboBoxItem runat="server" Text="Mobile Pin Number" Value="0" />
                <telerik:RadComboBoxItem runat="server" Text="Active Directory Authentication" Value="1" />
                <telerik:RadComboBoxItem runat="server" Text="Forms Account Authentication" Value="19" />
                <telerik:RadComboBoxItem runat="server" Text="Email Temporary Pin Code" Value="2" />
                <telerik:RadComboBoxItem runat="server" Text="AuthAnvil Authentication" Value="3" />
                <telerik:RadComboBoxItem runat="server" Text="Google Authenticator" Value="4" />
                <telerik:RadComboBoxItem runat="server" Text="Duo Authentication" Value="5" />
                <telerik:RadComboBoxItem runat="server" Text="SafeNet Authentication" Value="6" />
                <telerik:RadComboBoxItem runat="server" Text="One-Time Password" Value="7" />
                <telerik:RadComboBoxItem runat="server" Text="RADIUS Authentication" Value="8" />
                <telerik:RadComboBoxItem runat="server" Text="SecurID Authentication" Value="9" />
                <telerik:RadComboBoxItem runat="server" Text="AD and Mobile Pin Number" Value="10" />
                <telerik:RadComboBoxItem runat="server" Text="AD and Email Temporary Pin Code" Value="11" />
                <telerik:RadComboBoxItem runat="server" Text="AD and AuthAnvil Authentication" Value="12" />
                <telerik:RadComboBoxItem runat="server" Text="AD and Google Authenticator" Value="13" />
                <telerik:RadComboBoxItem runat="server" Text="AD and Duo Authentication" Value="14" />
                <telerik:RadComboBoxItem runat="server" Text="AD and SafeNet Authentication" Value="15" />
                <telerik:RadComboBoxItem runat="server" Text="AD and One-Time Password" Value="16" />
                <telerik:RadComboBoxItem runat="server" Text="AD and RADIUS Authentication" Value="17" />
                <telerik:RadComboBoxItem runat="server" Text="AD and SecurID Authentication" Value="18" />
                <telerik:RadComboBoxItem runat="server" Text="SAML2 Authentication" Value="20" />
            </Items>
        </telerik:RadComboBox>

         <br /><br /><br />

        <strong>Please select the Theme you would like to use with the Mobile Client:</strong>&nbsp;<br />
            <telerik:RadComboBox ID="MobileTheme" runat="server">
                <Items>
                <telerik:RadComboBoxItem runat="server" Text="Fiori" Value="kendo.mobile.fiori.min.css" />
                <telerik:RadComboBoxItem runat="server" Text="Flat" Value="kendo.mobile.flat.min.css" />
                <telerik:RadComboBoxItem runat="server" Text="Material" Value="kendo.mobile.material.min.css" />
                <telerik:RadComboBoxItem runat="server" Text="Nova" Value="kendo.mobile.nova.min.css" />
                <telerik:RadComboBoxItem runat="server" Text="Office365" Value="kendo.mobile.office365.min.css" />
                </Items>
            </telerik:RadComboBox>

        </div>
    </div>
    <!-- End of Mobile Access Options Tab -->

</asp:Content>
