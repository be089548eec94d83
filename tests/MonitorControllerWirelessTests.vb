''' <summary>The Monitor, Controller, Wireless and WLANs trees open the screen of each node's Case.</summary>
Public Class MonitorControllerWirelessTests
    ''' <summary>Clicks each node and checks the panel it shows and the screen's caption.</summary>
    Private Shared Sub AssertScreens(ByVal frm As frmwirelesssimulator, ByVal screens As (path As String(), panel As Panel, title As Label, caption As String)())
        For Each s In screens
            ClickNode(frm, s.path)
            ' Unlike a check that the panel is shown alone, this only requires the panel to be
            ' visible. The joined path becomes the failure message.
            Assert.True(s.panel.Visible, String.Join(" > ", s.path))
            Assert.Equal(s.caption, s.title.Text)
        Next
    End Sub

    <Fact>
    Sub MonitorTreeOpensEachScreen()
        ' No section button is clicked, so these paths resolve in the tree shown right after Open,
        ' which must hold the Monitor nodes.
        Dim frm = Open("3")
        ' Every Monitor screen shares one panel and caption label, so only the caption tells the
        ' screens apart.
        Dim p = frm.panelmonitor, t = frm.lblmonitortext
        AssertScreens(frm, {
            ({"CDP", "Interface Neighbors"}, p, t, "CDP > Interface Neighbors"),
            ({"CDP", "AP Neighbors"}, p, t, "CDP > AP Neighbors"),
            ({"CDP", "Traffic Metrics"}, p, t, "CDP > Traffic Metrics"),
            ({"Clients"}, p, t, "Clients"),
            ({"Multicast"}, p, t, "Multicast Groups"),
            ({"Cisco CleanAir", "802.11a/n", "Interference Devices"}, p, t, "802.11a/n > Interference Devices"),
            ({"Cisco CleanAir", "802.11a/n", "Air Quality Report"}, p, t, "802.11a/n > Air Quality Report"),
            ({"Cisco CleanAir", "802.11b/g/n", "Interference Devices"}, p, t, "802.11b/g/n > Interference Devices"),
            ({"Cisco CleanAir", "802.11b/g/n", "Air Quality Report"}, p, t, "802.11b/g/n > Air Quality Report"),
            ({"Rogues", "Friendly APs"}, p, t, "Friendly Rogue APs"),
            ({"Rogues", "Malicious APs"}, p, t, "Malicious Rogue APs"),
            ({"Rogues", "Unclassified APs"}, p, t, "Unclassified Rogue APs"),
            ({"Rogues", "Rogue clients"}, p, t, "Rogue Clients"),
            ({"Rogues", "Adhoc Rogues"}, p, t, "Adhoc Rogues"),
            ({"Rogues", "Rogue AP ignore list"}, p, t, "Rogue AP Ignore List"),
            ({"Statistics", "AP Join"}, p, t, "AP Join Stats"),
            ({"Statistics", "Ports"}, p, t, "Port Statistics"),
            ({"Statistics", "Radius Servers"}, p, t, "RADIUS Server Statistics"),
            ({"Statistics", "Mobility Statistics"}, p, t, "Mobility Statistics")})
    End Sub

    <Fact>
    Sub ControllerTreeOpensEachScreen()
        Dim frm = Open("3")
        frm.butcontroller.PerformClick()
        ' Controller screens are split between two shared panel and label pairs.
        Dim p = frm.panelmonitor, t = frm.lblmonitortext, m = frm.panelmanagment, mt = frm.lblmanagementtelnetssh
        AssertScreens(frm, {
            ({"Inventory"}, p, t, "Inventory"),
            ({"Interface Groups"}, p, t, "Interface Groups"),
            ({"Multicast"}, m, mt, "Multicast"),
            ({"Internal DHCP server", "DHCP Scope"}, p, t, "DHCP Scopes"),
            ({"Internal DHCP server", "DHCP Allocated leases"}, p, t, "DHCP Allocated Leases"),
            ({"Ports"}, p, t, "Ports"),
            ({"NTP", "Server"}, p, t, "NTP Servers"),
            ({"NTP", "Keys"}, p, t, "NTP Keys"),
            ({"CDP", "Controller Configuration"}, m, mt, "CDP > Controller Configuration"),
            ({"Advanced", "DHCP"}, m, mt, "DHCP Parameters"),
            ({"Advanced", "Master Controller Mode"}, m, mt, "Master Controller Configuration")})
        ' The Multicast and CDP screens share the first check box and give it their own value.
        Assert.False(frm.chkmulticast2.Visible)
        ' This is read after the walk ends on Master Controller Configuration, which also uses
        ' panelmanagment, so the box must be unchecked there.
        Assert.False(frm.chkmulticast1.Checked)
    End Sub

    <Fact>
    Sub WirelessAndWlansAdvancedTreesOpenEachScreen()
        Dim frm = Open("3")
        frm.butwireless.PerformClick()
        ' Load Balancing and Band Select reuse the SNMP summary panel and its caption label.
        Dim p = frm.panelmonitor, t = frm.lblmonitortext, s = frm.panelsnmpsyssummary, st = frm.lblsnmpsyssummary
        AssertScreens(frm, {
            ({"Advanced", "Load Balancing"}, s, st, "Load Balancing"),
            ({"Advanced", "Band Select"}, s, st, "Band Select"),
            ({"Advanced", "Preferred calls"}, p, t, "Preferred Calls"),
            ({"HREAP Groups"}, p, t, "HREAP Groups")})
        frm.butwlans.PerformClick()
        ' The WLANs tree has its own Advanced node, reached only after switching sections.
        AssertScreens(frm, {({"Advanced", "AP Groups"}, p, t, "AP Groups")})
        ' The AP Groups screen also has to set the text of its button.
        Assert.Equal("Add Group", frm.butaddgroup.Text)
    End Sub

    ''' <summary>Multicast and Ports open the screen of the section whose tree is shown.</summary>
    <Fact>
    Sub SharedNodeTextsOpenTheirOwnSectionsScreen()
        Dim frm = Open("3")
        frm.butcontroller.PerformClick()
        ' Under Controller, Multicast opens panelmanagment, and Ports is a top-level node.
        AssertScreens(frm, {({"Multicast"}, frm.panelmanagment, frm.lblmanagementtelnetssh, "Multicast"),
                            ({"Ports"}, frm.panelmonitor, frm.lblmonitortext, "Ports")})
        frm.butmonitor.PerformClick()
        ' Under Monitor, the same Multicast text opens the Monitor panel instead, and Ports sits
        ' under Statistics.
        AssertScreens(frm, {({"Multicast"}, frm.panelmonitor, frm.lblmonitortext, "Multicast Groups"),
                            ({"Statistics", "Ports"}, frm.panelmonitor, frm.lblmonitortext, "Port Statistics")})
        ' The Controller Multicast screen must not stay visible once the Monitor screens are
        ' shown.
        Assert.False(frm.panelmanagment.Visible)
    End Sub
End Class
