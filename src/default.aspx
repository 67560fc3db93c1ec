                        <asp:RadioButtonList ID="HideInbuiltTemplates" runat="server" RepeatDirection="Horizontal" AutoPostBack="True">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When copying settings from a Template to a Password List, also copy the following field values:</strong>&nbsp;(not applicable to Add Password List Wizard)
                        <asp:CheckBoxList ID="CopyTemplateFields" runat="server" RepeatDirection="Horizontal" AutoPostBack="True">
                            <asp:ListItem Value="True">Password List Name</asp:ListItem>
                            <asp:ListItem Value="True">Description</asp:ListItem>
                        </asp:CheckBoxList>

                        <br /><br />

                        <strong>On screens which shows Password List Templates:</strong>&nbsp;
                        <asp:RadioButtonList ID="ShowAllTemplates" runat="server" RepeatDirection="Horizontal" AutoPostBack="True">
                            <asp:ListItem Value="True">Show All Templates regardless of the user's permissions</asp:ListItem>
                            <asp:ListItem Value="False">Show only Templates the user has access to</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When copying settings from a Template to a Password List, allow a different image for the Password List to be selected:</strong>&nbsp;(not applicable to Add Password List Wizard)
                         <asp:RadioButtonList ID="AllowImageChangeLinkingTemplate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True" Selected="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />
                           
                         <strong>When creating new Shared Password Lists, if there is a User Account Policy or a User Preference setting which copies settings/permissions from a Template, allow the user to override these settings:</strong>&nbsp;(will be ignored if the Linked to Template option is selected)
                        <br />
                        <asp:RadioButtonList ID="OverrideNewSharedPasswordListSettings" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False" Selected="True">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When creating new Private Password Lists, if there is a User Account Policy setting which copies settings from a Template, allow the user to override these settings:</strong>
                        <br />
                        <asp:RadioButtonList ID="OverrideNewPrivatePasswordListSettings" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False" Selected="True">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When creating a new Password List, and copying settings from a Template, automatically select the option to link the Password List to the Template:</strong><br />
                        <asp:RadioButtonList ID="AutoSelectLinkTemplate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When creating a new Password List, and the settings are being Linked to a Template, allow users to uncheck the option for linking it to the Template:</strong><br />
                        <asp:RadioButtonList ID="AllowUnlinkingTemplate" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;<asp:Image ID="Image8" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to" />
                        <br />
                        <asp:RadioButtonList ID="CopyMoveForViewAccess" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False" Selected="True">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br /> 

                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>
                        <br />
                        <asp:RadioButtonList ID="CopyMoveViewAllLists" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False" Selected="True">No</asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;<asp:Image ID="Image4" runat="server" ImageUrl="~/images/comment.png" ImageAlign="AbsMiddle" ToolTip="This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area" />
                        <br />
                            <asp:ListItem Value="True">Yes</asp:ListItem>
                            <asp:ListItem Value="False" Selected="True">No</asp:ListItem>
