<%@ Page Language="VB" AutoEventWireup="false" CodeFile="editpassword.aspx.vb" Inherits="passwords_Shared_editpassword" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8136.min.js"></script>
<script type="text/javascript" src="/App_JScript/clipboard.min.js"></script>
<script type="text/javascript" src="/App_JScript/pwned.js"></script>
    <title></title>
    <asp:Literal runat="server" ID="litHead" />
    <telerik:RadCodeBlock runat="server">
            <style type="text/css">
            
                .UploadsGrid .rgFilterRow
                {
                    /* Remove the filter boxes that appear at the top of the grid. */
                    display: none;
                }
            
                .RadEditor .ToolStrip A,.RadEditor .ToolStrip SPAN.reToolWrapper
                {
                    background-repeat: no-repeat;
                    background-image: url("<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid),
					 "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>");
                    width: 20px;
                    height: 20px;
                    padding-top: 0px;
                    padding-bottom: 0px;
            
                }
           
                .RadEditor .reTableModifyCellMenu A, .reTableDimensionsDialog .reToolGroupTitle SPAN.reToolWrapper,
                .reInsertImage A, .RadEditor .reModuleImage A, .reImageModifyTextual, .reInsertDocument A, .reFindReplace A,
                .rePasteMenu A, .rePrintPreview A, .ColorPickerRGB A, .ColorPickerHSV A, .ImageMapDialog A.rfdButton,
                .reHyperlink A, .reImageMap A, .reImageModifyTextual, .reLinkManual, .reDocumentManager A, .reFlashManual,
                .reMediaManual, .reTemplateManual, .reFlash A, .reMedia A, .reLinkManager A, .reImageManual, .reAjaxSpellCheckDialog input,
                .reAjaxSpellCheckDialog a, .reUnlink A, .reAbsolutePosition A, .reInsertFile A, .reInsertInput A, .reInsertButton A,
                .reInsertSelect A, .reInsertTextArea A, .reInsertForm A, .RadEditorDialog A.rfdButton
                {
                    background-repeat: no-repeat;
                    background-image: url("<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid),
					 "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>");
                }

            /* Need to put the submit button back to the old CS Library style of form buttons */
            div.x-panel-fbar table, div.x-toolbar table {
                background: url("<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid),
					 "Telerik.Web.UI.Skins.Simple.TabStrip.TabStripStates.png") %>");
        }
    </style>
</telerik:RadCodeBlock>
     <style type="text/css">
        body, form, html
        { 
        	/* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. 
               To ensure the image scrolls we need 'position: absolute' on the wrapping table */
	        overflow: hidden !important; /* Disabling overflow so there is not such a large white space at the bottom of the page underneath the buttons*/
	        height: 100%;
            margin: 0;
            padding: 0;
        } 
    </style>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <style type="text/css">
            <%--Fix for CS-1273-Removing 'View Select' from Password List Grids. ( Make Photo Column smaller since checkbox no longer displayed for 'View Select')--%>
            .PasswordListGrid td.rgPager .rgInfoPart {
                width:0%;
            }

            .PasswordListGrid td.rgPager .rgAdvPart {
                width:100%;
            }
            .PasswordListGrid .rgCheck{
                display: none;
            }

            /*Fix for CS-1487-User Interface change to zone admin page*/
            .passwordListIcon .rmLeft,.passwordListIcon .rmRight,.passwordListIcon .rmText{
                padding-left:5px !important;
                padding-right:5px !important;
                
            }
            
            .passwordListHelpIcon .rmItem .rmLink, .passwordListHelpIcon .rmItem .rmExpandRight, .passwordListHelpIcon .rmItem .rmExpandDown, .passwordListHelpIcon .rmItem .rmExpandLeft{
                border:none;
                background-image:none;  
                box-shadow:none;
            }
            
            .passwordListToolbar .RadMenu
            {
	            /* Do not let the height propagate from the .rmRootGroup, h3 or li's to the child elements */
                line-height: 18px; 
	        }

            .passwordListToolbar .rmLink{
                 background-color: rgba(255, 255, 255, 0.0)!important;
                 text-transform: none;
                 color: #696969!important;               
            }

            .mynotes p {
                padding: 0px;
                margin: 0px;
            }    

            .dashboardLists .rgData a
            {
    	        white-space: normal;   /* CodeVault Fix - CS-1710 - Changed to fix text from wrapping in grid */
            }
            
            .ui-dialog {
                top: 100px;
                right: 50%;
                width: 480px;
                margin: 0 0 0 -240px;
            }

            .payForAccount .ui-dialog {
                top: 100px !important;
                right: 50% !important;
                width: 800px !important;
                margin: 0 0 0 -400px !important;
            }

            /* had to override this setting or the readonly labels show up really dark, making it hard to see (the colour for the css attribute 'Dashed color' */
            /* is what turns black in the MSIE browser when we make a TextBox readonly) */
            .ctrlPanel {
                border:1px inset #EBEBEB;
            }

            .masterPage-table {
                /* Need to add position: absolute otherwise the password strength image will not scroll down the page */
                top: 0;
                left: 0;
                margin: 0;
                padding: 0;
                position: absolute;
                width: 100%;
            }
            
            .masterPage-table .topMenu {
                /* Need to add position: relative, otherwise the password strength image will not scroll down the page when fix table */
                position: relative;
            }

            .ui-dialog .ui-button-set .ui-button {
                /* For some reason the 'backgroung-color: white' and 'vertical-align: top' has been dropped off the .ui-dialog .ui-button-set .ui-button class at some time, so need to add them back in */
                background-color: white;
                vertical-align: top;
            }
        </style>
    </telerik:RadCodeBlock>   
