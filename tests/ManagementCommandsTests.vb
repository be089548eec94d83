''' <summary>The Management and Commands sections, their trees, Help.</summary>
Public Class ManagementCommandsTests
    Private Shared Function Roots(ByVal frm As frmwirelesssimulator) As String()
        ' Only the top-level nodes are returned, in tree order, and children are ignored.
        Return frm.treDevices.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray()
    End Function

    ''' <summary>Clicks each node and checks that its screen alone shows, with its caption.</summary>
    Private Shared Sub ClickEach(ByVal frm As frmwirelesssimulator, ByVal screens() As (Path As String(), Panel As Panel, Title As Label, Caption As String))
        For Each s In screens
            ClickNode(frm, s.Path)
            ' Single throws when no child of panelnav5, or more than one, is visible. Assert.Same
            ' then requires that the one shown is the expected panel object itself.
            Assert.Same(s.Panel, frm.panelnav5.Controls.Cast(Of Control).Single(Function(c) c.Visible))
            ' Several screens share one panel and label, so the caption is the only thing that
            ' tells them apart.
            Assert.Equal(s.Caption, s.Title.Text)
        Next
    End Sub

    <Fact>
    Sub ManagementShowsTheSummaryAndItsTree()
        Dim frm = Open("3")
        frm.butmanagement.PerformClick()
        ' lbldisplay names the section whose button was clicked.
        Assert.Equal("Management", frm.lbldisplay.Text)
        ' Management's opening Summary reuses the Security panel and its caption label.
        Assert.True(frm.panelsecurity.Visible)
        Assert.Equal("Summary", frm.lblsecgeneral.Text)
        ' Assert.Equal compares the arrays element by element, so the order of the nodes matters
        ' as well as their texts.
        Assert.Equal({"Summary", "SNMP", "Serial Port", "Telnet-SSH", "Local Management Users", "User Sessions", "Logs", "Mgmt Via Wireless", "Tech Support"}, Roots(frm))
    End Sub

    <Fact>
    Sub CommandsShowsDownloadFileAndItsTree()
        Dim frm = Open("3")
        frm.butcommands.PerformClick()
        Assert.Equal("Commands", frm.lbldisplay.Text)
        Assert.True(frm.panelcommands.Visible)
        ' Commands opens on the Download File screen before any node is clicked.
        Assert.Equal("Download File to Controller", frm.lblcommandstext.Text)
        Assert.Equal({"Download File", "Upload File", "Reboot", "Config Boot", "Scheduled Reboot", "Reset to Factory Default", "Set Time", "Login Banner"}, Roots(frm))
    End Sub

    <Fact>
    Sub HelpTellsHowToAnswer()
        Dim frm = Open("3")
        Using boxes As New MessageBoxes()
            frm.buthelp.PerformClick()
            ' Single requires exactly one message box from Help.
            Assert.Contains("Save & Exit stores your answer", boxes.Texts.Single())
        End Using
    End Sub

    <Fact>
    Sub EachManagementNodeOpensItsScreen()
        Dim frm = Open("3")
        frm.butmanagement.PerformClick()
        ' Many screens share panelmonitor, panelmanagment and panelcommands, so each click must
        ' rewrite the shared caption. Summary comes last, proving the opening screen can be
        ' reached again after the others.
        ClickEach(frm, {
            ({"SNMP", "General"}, frm.panelsnmpsyssummary, frm.lblsnmpsyssummary, "SNMP System Summary"),
            ({"SNMP", "SNMP v3 Users"}, frm.panelmonitor, frm.lblmonitortext, "SNMP V3 Users"),
            ({"SNMP", "Communities"}, frm.panelmonitor, frm.lblmonitortext, "SNMP v1 / v2c Community"),
            ({"SNMP", "Trap Receivers"}, frm.panelmonitor, frm.lblmonitortext, "SNMP Trap Receiver"),
            ({"Serial Port"}, frm.panelmgmtserialport, frm.lblmgmtserialport, "Serial Port Configuration"),
            ({"Mgmt Via Wireless"}, frm.panelmanagment, frm.lblmanagementtelnetssh, "Management Via Wireless"),
            ({"Telnet-SSH"}, frm.panelmanagment, frm.lblmanagementtelnetssh, "Telnet-SSH Configuration"),
            ({"Local Management Users"}, frm.panelmonitor, frm.lblmonitortext, "Local Management Users"),
            ({"User Sessions"}, frm.panelmonitor, frm.lblmonitortext, "User Sessions"),
            ({"Logs", "Config"}, frm.panelsyslog, frm.lblsysloginfo, "Syslog Configuration"),
            ({"Logs", "Message logs"}, frm.panelmonitor, frm.lblmonitortext, "Message Logs"),
            ({"Tech Support", "System Resource Information"}, frm.panelmonitor, frm.lblmonitortext, "System Resource Information"),
            ({"Tech Support", "Controller Crash"}, frm.panelmonitor, frm.lblmonitortext, "Controller Crash"),
            ({"Tech Support", "Core Dump"}, frm.panelcommands, frm.lblcommandstext, "Core Dump"),
            ({"Tech Support", "AP Crash Log"}, frm.panelmonitor, frm.lblmonitortext, "AP Crash Log"),
            ({"Summary"}, frm.panelsecurity, frm.lblsecgeneral, "Summary")})
    End Sub

    <Fact>
    Sub EachCommandsNodeOpensItsScreen()
        Dim frm = Open("3")
        frm.butcommands.PerformClick()
        ' Download File comes last, so the screen shown on entry is reopened after every other
        ' screen has used the same panel.
        ClickEach(frm, {
            ({"Upload File"}, frm.panelcommands, frm.lblcommandstext, "Upload File from Controller"),
            ({"Reboot"}, frm.panelcommands, frm.lblcommandstext, "System Reboot"),
            ({"Config Boot"}, frm.panelcommands, frm.lblcommandstext, "Config Boot Image"),
            ({"Scheduled Reboot", "Reboot At"}, frm.panelcommsettime, frm.lblcommsettime, "Scheduled Reboot > Reboot At"),
            ({"Scheduled Reboot", "Reboot In"}, frm.panelcommsettime, frm.lblcommsettime, "Scheduled Reboot > Reboot In"),
            ({"Scheduled Reboot", "Clear Reboot"}, frm.panelcommsettime, frm.lblcommsettime, "Scheduled Reboot > Clear Reboot"),
            ({"Reset to Factory Default"}, frm.panelcommands, frm.lblcommandstext, "Reset to Factory Default"),
            ({"Set Time"}, frm.panelcommsettime, frm.lblcommsettime, "Set Time"),
            ({"Login Banner"}, frm.panelcommands, frm.lblcommandstext, "Login Banner"),
            ({"Download File"}, frm.panelcommands, frm.lblcommandstext, "Download File to Controller")})
    End Sub

    <Fact>
    Sub SummaryOpensTheSummaryOfItsOwnSection()
        Dim frm = Open("3")
        frm.butmanagement.PerformClick()
        ClickNode(frm, "Serial Port")
        ' Summary, clicked after another screen, must bring back the Management summary and keep
        ' the section name.
        ClickNode(frm, "Summary")
        Assert.True(frm.panelsecurity.Visible)
        Assert.Equal("Summary", frm.lblsecgeneral.Text)
        Assert.Equal("Management", frm.lbldisplay.Text)
        frm.butmonitor.PerformClick()
        ClickNode(frm, "Statistics", "Controller")
        ' The same node text under Monitor must open panelmonitormain instead and hide the
        ' Security panel, so the node is resolved by the section whose tree is shown.
        ClickNode(frm, "Summary")
        Assert.True(frm.panelmonitormain.Visible)
        Assert.False(frm.panelsecurity.Visible)
        Assert.Equal("Monitor", frm.lbldisplay.Text)
    End Sub

    ''' <summary>The boxes shown on the SNMP panel stand in one column, and no two shown controls overlap.</summary>
    Private Shared Sub InLine(ByVal frm As frmwirelesssimulator)
        ' Only visible direct children of the SNMP panel are compared.
        Dim shown = frm.panelsnmpsyssummary.Controls.Cast(Of Control).Where(Function(c) c.Visible).ToList()
        ' The name and contact boxes must share a left edge, or the column is broken.
        Assert.Equal(frm.txtsnmpname.Left, frm.txtsnmpcontact.Left)
        For Each a In shown
            ' Every visible pair is tested in both orders, with b IsNot a excluding self-overlap.
            ' Each overlapping pair therefore appears as "a/b" and again as "b/a" in the failure
            ' list. All bounds are in the panel's coordinates, so they are comparable.
            Assert.Empty(shown.Where(Function(b) b IsNot a And b.Bounds.IntersectsWith(a.Bounds)).Select(Function(b) a.Name & "/" & b.Name))
        Next
    End Sub

    ''' <summary>The mobility screens of Controller reuse the SNMP and Set Time panels.</summary>
    <Fact>
    Sub SnmpGeneralAndSetTimeSetBackWhatTheMobilityScreensChange()
        Dim frm = Open("3")
        frm.butcontroller.PerformClick()
        ' Mobility Anchor config rearranges the SNMP panel, and the controls must still stand in
        ' one column there.
        ClickNode(frm, "Mobility Management", "Mobility Anchor config")
        InLine(frm)
        frm.butmanagement.PerformClick()
        ClickNode(frm, "SNMP", "General")
        Assert.Equal("Name", frm.lblsnmpname.Text)
        InLine(frm)
        Assert.True(frm.cbosnmpv3mode.Visible)
        ' After SNMP General, the label and box moved or renamed by the mobility screen must be
        ' back: caption "Name", the v3 mode box shown, the keepalive label hidden.
        Assert.False(frm.lblcontkeepaliveinterval.Visible)
        frm.butcontroller.PerformClick()
        ClickNode(frm, "Mobility Management", "Mobility Groups")
        frm.butcommands.PerformClick()
        ' Mobility Groups reshapes the Set Time panel first, so Set Time has to restore its
        ' caption, the clock label, the month box and the button text.
        ClickNode(frm, "Set Time")
        Assert.Equal("Current Time", frm.lblcommcurtime.Text)
        Assert.True(frm.lblcommcurtime1.Visible)
        Assert.True(frm.cbocommmonth.Visible)
        Assert.Equal("Set Date and Time", frm.butcommsetdatetime.Text)
    End Sub
End Class
