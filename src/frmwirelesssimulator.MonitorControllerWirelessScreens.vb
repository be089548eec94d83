Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Monitor, Controller and Wireless list screens share panelmonitor with the controller
    ''' statistics and media streams screens of frmwirelesssimulator.MobilityMediaScreens.vb. Each
    ''' one calls procto_showlist_inmonitorpanel, which sets the visibility of all seven controls,
    ''' the font of lblmonitortext2 and the caption and size of butaddgroup, so the screens work in
    ''' any order. The tables are fixed text in Courier New so the space-padded columns line up with
    ''' the dashed rule.
    ''' </summary>
    Private Sub proctoenable_cdpneighbors()
        ' Each header column is its label plus three spaces, and each row value is padded to the
        ' same width. For example, "Local Interface   " is 18 characters and "1" is followed by 17
        ' spaces, so Switch1 starts under Neighbor Name. One data row gives the entries caption
        ' "Entries 1 - 1 of 1".
        Call procto_showlist_inmonitorpanel("CDP > Interface Neighbors", _
            "Local Interface   Neighbor Name   Neighbor Address   Neighbor Port   Capability   Platform" & vbCrLf & _
            "------------------------------------------------------------------------------------------" & vbCrLf & _
            "1                 Switch1         192.168.1.2        Gi0/1           S I          WS-C3560", "", "Entries 1 - 1 of 1")
    End Sub
    Private Sub proctoenable_apneighbors()
        Call procto_showlist_inmonitorpanel("CDP > AP Neighbors", _
            "AP Name   AP IP          Neighbor Name   Neighbor IP   Neighbor Port" & vbCrLf & _
            "--------------------------------------------------------------------" & vbCrLf & _
            "AP1       192.168.1.50   Switch1         192.168.1.2   Gi0/2", "", "Entries 1 - 1 of 1")
    End Sub
    ''' <summary>
    ''' Two data rows follow the rule and no entries caption is passed. A call with fewer arguments
    ''' compiles only because the later parameters of procto_showlist_inmonitorpanel are Optional.
    ''' </summary>
    Private Sub proctoenable_trafficmetrics()
        Call procto_showlist_inmonitorpanel("CDP > Traffic Metrics", _
            "Name         Packets In   Packets Out   Checksum Errors   No Memory   Invalid Packets" & vbCrLf & _
            "-------------------------------------------------------------------------------------" & vbCrLf & _
            "Controller   118          120           0                 0           0" & vbCrLf & _
            "AP1          56           58            0                 0           0", "")
    End Sub
    ''' <summary>
    ''' True is passed as the fifth argument, as on the rogue screens and AP Join Stats. Multicast
    ''' Groups and the other empty lists leave it out.
    ''' </summary>
    Private Sub proctoenable_monitorclients()
        ' No client is associated, so only the header and its rule are shown.
        Call procto_showlist_inmonitorpanel("Clients", _
            "Client MAC Addr   AP Name   WLAN Profile   WLAN SSID   Protocol   Status   Auth   Port" & vbCrLf & _
            "--------------------------------------------------------------------------------------", "", "Entries 0 - 0 of 0", True)
    End Sub
    ''' <summary>
    ''' The table is the header and its rule alone, so the count stays at 0 - 0 of 0.
    ''' </summary>
    Private Sub proctoenable_monitormulticast()
        Call procto_showlist_inmonitorpanel("Multicast Groups", _
            "Group Address   Vlan   MGID" & vbCrLf & _
            "---------------------------", "", "Entries 0 - 0 of 0")
    End Sub
    ''' <summary>
    ''' "a" shows the 802.11a/n interferers and "g" the 802.11b/g/n ones, under the same header.
    ''' </summary>
    Private Sub proctoenable_interferencedevices(ByVal strtext As String)
        ' The header is built once so both bands show identical columns, and each band's row is
        ' appended after a vbCrLf. A code other than "a" or "g" matches neither branch, so this
        ' method then calls nothing.
        Dim strheader As String = "AP Name   Interferer Type   Affected Channel   Severity   Duty Cycle(%)   RSSI" & vbCrLf & _
            "------------------------------------------------------------------------------"
        If strtext = "a" Then
            ' "AP1" plus seven spaces is 10 characters, the width of "AP Name   ", so Video Camera
            ' starts under Interferer Type.
            Call procto_showlist_inmonitorpanel("802.11a/n > Interference Devices", _
                strheader & vbCrLf & "AP1       Video Camera      36                 8          12              -74", "", "Entries 1 - 1 of 1")
        ElseIf strtext = "g" Then
            Call procto_showlist_inmonitorpanel("802.11b/g/n > Interference Devices", _
                strheader & vbCrLf & "AP1       Microwave Oven    6                  21         45              -62", "", "Entries 1 - 1 of 1")
        End If
    End Sub
    Private Sub proctoenable_airqualityreport(ByVal strtext As String)
        ' Any band code other than "a" or "g" leaves the display untouched, as on the interference
        ' screens. No entries caption is passed here.
        Dim strheader As String = "AP Name   Channel Number   Minimum AQ   Average AQ   Interferer   DFS" & vbCrLf & _
            "---------------------------------------------------------------------"
        ' DFS applies to the 5 GHz channels only, so the 802.11b/g/n row shows N/A.
        If strtext = "a" Then
            ' The 5 GHz row shows minimum 95 and average 98, higher than the 76 and 89 of the
            ' 802.11b/g/n row below.
            Call procto_showlist_inmonitorpanel("802.11a/n > Air Quality Report", _
                strheader & vbCrLf & "AP1       36               95           98           1            No", "")
        ElseIf strtext = "g" Then
            Call procto_showlist_inmonitorpanel("802.11b/g/n > Air Quality Report", _
                strheader & vbCrLf & "AP1       6                76           89           1            N/A", "")
        End If
    End Sub
    ''' <summary>
    ''' "f", "m" and "u" show the Friendly, Malicious and Unclassified rogue AP lists.
    ''' </summary>
    Private Sub proctoenable_rogueaps(ByVal strtext As String)
        ' The MAC column is 20 characters wide: a 17-character address plus three spaces, matching
        ' "MAC Address" plus nine spaces in the header.
        Dim strheader As String = "MAC Address         SSID       # Detecting Radios   Number of Clients   Status" & vbCrLf & _
            "------------------------------------------------------------------------------"
        ' Only "f", "m" and "u" select a list. Any other code shows nothing new.
        If strtext = "f" Then
            Call procto_showlist_inmonitorpanel("Friendly Rogue APs", _
                strheader & vbCrLf & "00:14:f1:2a:3b:4c   Lab        1                    0                   Internal", "", "Entries 1 - 1 of 1", True)
        ElseIf strtext = "m" Then
            ' This MAC and the SSID FreeWiFi also appear in the Rogue Clients table, so changing
            ' this row means changing that one too.
            Call procto_showlist_inmonitorpanel("Malicious Rogue APs", _
                strheader & vbCrLf & "00:1e:13:5d:6e:7f   FreeWiFi   2                    1                   Alert", "", "Entries 1 - 1 of 1", True)
        ElseIf strtext = "u" Then
            Call procto_showlist_inmonitorpanel("Unclassified Rogue APs", _
                strheader & vbCrLf & "00:21:a0:11:22:33   linksys    1                    0                   Alert", "", "Entries 1 - 1 of 1", True)
        End If
    End Sub
    Private Sub proctoenable_rogueclients()
        ' The client is the one seen on the malicious rogue AP of the Malicious APs list.
        Call procto_showlist_inmonitorpanel("Rogue Clients", _
            "MAC Address         AP MAC Address      SSID       # Detecting APs   Last Heard     Status" & vbCrLf & _
            "------------------------------------------------------------------------------------------" & vbCrLf & _
            "00:1f:3c:44:55:66   00:1e:13:5d:6e:7f   FreeWiFi   1                 0 min 42 sec   Alert", "", "Entries 1 - 1 of 1", True)
    End Sub
    ''' <summary>
    ''' The same address fills both the MAC Address and BSSID columns of the single ad hoc row.
    ''' </summary>
    Private Sub proctoenable_adhocrogues()
        Call procto_showlist_inmonitorpanel("Adhoc Rogues", _
            "MAC Address         BSSID               # Detecting Radios   Status" & vbCrLf & _
            "-------------------------------------------------------------------" & vbCrLf & _
            "02:1a:2b:3c:4d:5e   02:1a:2b:3c:4d:5e   1                    Alert", "", "Entries 1 - 1 of 1", True)
    End Sub
    Private Sub proctoenable_rogueapignorelist()
        Call procto_showlist_inmonitorpanel("Rogue AP Ignore List", _
            "MAC Address" & vbCrLf & _
            "-----------------", "", "Entries 0 - 0 of 0")
    End Sub
    ''' <summary>
    ''' 175 is passed here, against the 100 passed with the shorter captions Clear Stats and Add
    ''' Number. It goes with the long caption Clear Stats on All APs.
    ''' </summary>
    Private Sub proctoenable_apjoinstats()
        Call procto_showlist_inmonitorpanel("AP Join Stats", _
            "AP Name   Radio MAC           Ethernet MAC        Last Join Time     Status" & vbCrLf & _
            "---------------------------------------------------------------------------" & vbCrLf & _
            "AP1       00:22:90:1a:2b:30   00:22:90:0f:1e:2d   0 day 0 hr 9 min   Joined", "Clear Stats on All APs", "Entries 1 - 1 of 1", True, 175)
    End Sub
    ''' <summary>
    ''' Port 1 is Link Up with traffic and port 2 is Link Down with every counter at 0, as on the
    ''' Ports screen.
    ''' </summary>
    Private Sub proctoenable_portstatistics()
        Call procto_showlist_inmonitorpanel("Port Statistics", _
            "Port No   Packets Received   Packets Sent   Receive Errors   Transmit Errors   Link Status" & vbCrLf & _
            "------------------------------------------------------------------------------------------" & vbCrLf & _
            "1         6114               4256           0                0                 Link Up" & vbCrLf & _
            "2         0                  0              0                0                 Link Down", "")
    End Sub
    ''' <summary>
    ''' Each name plus its padding comes to 39 characters, as on the Controller Statistics screen.
    ''' </summary>
    Private Sub proctoenable_mobilitystatistics()
        ' A doubled vbCrLf leaves a blank line between the global and initiator sections. The
        ' entries caption is empty and False is passed, unlike the rogue screens.
        Call procto_showlist_inmonitorpanel("Mobility Statistics", _
            "Global Mobility Statistics" & vbCrLf & _
            "--------------------------------------------------" & vbCrLf & _
            "Rx Errors                              0" & vbCrLf & _
            "Tx Errors                              0" & vbCrLf & _
            "Responses Retransmitted                0" & vbCrLf & _
            "Handoff Requests Received              0" & vbCrLf & _
            "Handoff End Requests Received          0" & vbCrLf & _
            "State Transitions Disallowed           0" & vbCrLf & _
            "Resource Unavailable                   0" & vbCrLf & vbCrLf & _
            "Mobility Initiator Statistics" & vbCrLf & _
            "--------------------------------------------------" & vbCrLf & _
            "Handoff Requests Sent                  0" & vbCrLf & _
            "Handoff Replies Received               0" & vbCrLf & _
            "Handoff as Local Received              0" & vbCrLf & _
            "Handoff as Foreign Received            0" & vbCrLf & _
            "Handoff Denys Received                 0", "Clear Stats", "", False, 100)
    End Sub
    ''' <summary>
    ''' Both server tables are empty, so each header and rule stands alone. A doubled vbCrLf leaves
    ''' a blank line before Accounting Servers.
    ''' </summary>
    Private Sub proctoenable_radiusservers()
        Call procto_showlist_inmonitorpanel("RADIUS Server Statistics", _
            "Authentication Servers" & vbCrLf & _
            "Server Index   Server Address   Port   Requests   Accepts   Rejects   Timeouts" & vbCrLf & _
            "------------------------------------------------------------------------------" & vbCrLf & vbCrLf & _
            "Accounting Servers" & vbCrLf & _
            "Server Index   Server Address   Port   Requests   Responses   Timeouts" & vbCrLf & _
            "----------------------------------------------------------------------", "")
    End Sub

    ''' <summary>
    ''' Add Group is passed as the button caption, as on AP Groups, but this list holds no rows.
    ''' </summary>
    Private Sub proctoenable_interfacegroups()
        Call procto_showlist_inmonitorpanel("Interface Groups", _
            "Interface Group Name   Description" & vbCrLf & _
            "----------------------------------", "Add Group", "Entries 0 - 0 of 0")
    End Sub
    ''' <summary>
    ''' The Controller screens with check boxes and boxes reuse panelmanagment with the Telnet-SSH
    ''' screen. The multicast check boxes and boxes sit on the rows of its four labels, so each
    ''' screen sets the captions of those labels and the visibility of every control of the panel,
    ''' and the check boxes and boxes get their sample values each time.
    ''' </summary>
    Private Sub proctoenable_muticast()
        ' procto_vis_inviscontrols runs first, so any visibility it sets is overridden by the
        ' assignments after it. With Dock set to Fill, the parent's layout sizes panelmanagment to
        ' fill it.
        procto_vis_inviscontrols()
        panelmanagment.Visible = True
        panelmanagment.Dock = DockStyle.Fill
        panelmanagment.Location = New Point(3, 3)
        panelmanagment.AutoScroll = True
        ' Only the panel title changes here. The four row labels keep their Telnet-SSH names but
        ' carry multicast captions.
        lblmanagementtelnetssh.Text = "Multicast"
        lbltelnetlogintime.Visible = True
        lbltelnetlogintime.Text = "Enable Global Multicast Mode"
        chkmulticast1.Visible = True
        ' Both check boxes are cleared on every visit, so a tick made earlier is not kept when the
        ' screen is shown again.
        chkmulticast1.Checked = False
        lblmaxtelnetsessions.Visible = True
        lblmaxtelnetsessions.Text = "Enable IGMP snooping"
        chkmulticast2.Visible = True
        chkmulticast2.Checked = False
        lblallowtelnetsession.Visible = True
        ' The ranges in the captions are text only and this method checks nothing. The sample
        ' values 60 and 20 fall inside 30-7200 and 15-2400.
        lblallowtelnetsession.Text = "IGMP Timeout (30-7200 seconds)"
        txtmulticast1.Visible = True
        txtmulticast1.Text = "60"
        lblallowsshsession.Visible = True
        lblallowsshsession.Text = "IGMP Query Interval (15-2400 seconds)"
        txtmulticast2.Visible = True
        txtmulticast2.Text = "20"
        ' The Telnet-SSH inputs that share these rows are hidden, so only the multicast check
        ' boxes and boxes show beside the captions.
        txttelnetlogintime.Visible = False
        cbomaxtelnetsession.Visible = False
        cboallowtelnetsesion.Visible = False
        cboallowsshsession.Visible = False
        buttelnetsshnew.Visible = False
        ' The apply button is shown and relabelled every time because the panel is shared. The New
        ' button is hidden.
        buttelnetsshapply.Visible = True
        buttelnetsshapply.Text = "Apply"
    End Sub
    Private Sub proctoenable_controllercdpconfig()
        procto_vis_inviscontrols()
        panelmanagment.Visible = True
        panelmanagment.Dock = DockStyle.Fill
        panelmanagment.Location = New Point(3, 3)
        panelmanagment.AutoScroll = True
        lblmanagementtelnetssh.Text = "CDP > Controller Configuration"
        lbltelnetlogintime.Visible = True
        lbltelnetlogintime.Text = "CDP Protocol Status"
        chkmulticast1.Visible = True
        ' CDP starts checked, unlike the multicast check boxes, which start cleared.
        chkmulticast1.Checked = True
        ' The advertisement version is fixed text, padded out to the column of the boxes.
        lblmaxtelnetsessions.Visible = True
        ' The 25-character caption plus Space(42) puts v1 after 67 characters.
        lblmaxtelnetsessions.Text = "CDP Advertisement Version" & Space(42) & "v1"
        ' The second row is fixed text, so its check box is hidden rather than reset.
        chkmulticast2.Visible = False
        lblallowtelnetsession.Visible = True
        lblallowtelnetsession.Text = "Refresh-time Interval (5-254 seconds)"
        txtmulticast1.Visible = True
        ' 60 lies in 5-254 and 180 in 10-255. As on the multicast screen, the ranges are not
        ' checked here.
        txtmulticast1.Text = "60"
        lblallowsshsession.Visible = True
        lblallowsshsession.Text = "Holdtime (10-255 seconds)"
        txtmulticast2.Visible = True
        txtmulticast2.Text = "180"
        txttelnetlogintime.Visible = False
        cbomaxtelnetsession.Visible = False
        cboallowtelnetsesion.Visible = False
        cboallowsshsession.Visible = False
        buttelnetsshnew.Visible = False
        buttelnetsshapply.Visible = True
        buttelnetsshapply.Text = "Apply"
    End Sub
    ''' <summary>
    ''' DHCP Scopes, NTP Keys and NTP Servers pass New.. as the button caption. Each list is empty
    ''' and passes no entries count.
    ''' </summary>
    Private Sub proctoenable_dhcpscope()
        Call procto_showlist_inmonitorpanel("DHCP Scopes", _
            "Scope Name   Address Pool   Lease Time   Status" & vbCrLf & _
            "-----------------------------------------------", "New..")
    End Sub
    ''' <summary>
    ''' The leases list passes an empty button caption, as Port Statistics and Inventory do.
    ''' </summary>
    Private Sub proctoenable_dhcpleases()
        Call procto_showlist_inmonitorpanel("DHCP Allocated Leases", _
            "MAC Address   IP Address   Lease Remaining" & vbCrLf & _
            "------------------------------------------", "")
    End Sub
    Private Sub proctoenable_ntpkeys()
        Call procto_showlist_inmonitorpanel("NTP Keys", _
            "Key Index   Key Checksum   Key Format" & vbCrLf & _
            "-------------------------------------", "New..")
    End Sub
    Private Sub proctoenable_ntpserver()
        Call procto_showlist_inmonitorpanel("NTP Servers", _
            "Server Index   Key Index   Server Address" & vbCrLf & _
            "-----------------------------------------", "New..")
    End Sub
    Private Sub proctoenable_advanceddhcp()
        ' This screen uses three of the four rows: a check box, a fixed-text row and one box.
        procto_vis_inviscontrols()
        panelmanagment.Visible = True
        panelmanagment.Dock = DockStyle.Fill
        panelmanagment.Location = New Point(3, 3)
        panelmanagment.AutoScroll = True
        lblmanagementtelnetssh.Text = "DHCP Parameters"
        lbltelnetlogintime.Visible = True
        lbltelnetlogintime.Text = "Enable DHCP Proxy"
        chkmulticast1.Visible = True
        chkmulticast1.Checked = True
        lblmaxtelnetsessions.Visible = True
        ' The 37-character caption plus Space(23) makes 60 characters before AP-MAC, not the 67 of
        ' the CDP screen, so each line's padding is set on its own.
        lblmaxtelnetsessions.Text = "DHCP Option 82 Remote Id field format" & Space(23) & "AP-MAC"
        chkmulticast2.Visible = False
        lblallowtelnetsession.Visible = True
        lblallowtelnetsession.Text = "DHCP Timeout (5-120 seconds)"
        txtmulticast1.Visible = True
        txtmulticast1.Text = "5"
        ' The fourth row and its box are hidden because only one numeric setting is shown.
        lblallowsshsession.Visible = False
        txtmulticast2.Visible = False
        txttelnetlogintime.Visible = False
        cbomaxtelnetsession.Visible = False
        cboallowtelnetsesion.Visible = False
        cboallowsshsession.Visible = False
        buttelnetsshnew.Visible = False
        buttelnetsshapply.Visible = True
        buttelnetsshapply.Text = "Apply"
    End Sub
    Private Sub proctoenable_mastercontrollermode()
        ' Master Controller Mode is the only row shown. Every other label, check box and box of
        ' the panel is hidden, and the check box starts cleared.
        procto_vis_inviscontrols()
        panelmanagment.Visible = True
        panelmanagment.Dock = DockStyle.Fill
        panelmanagment.Location = New Point(3, 3)
        panelmanagment.AutoScroll = True
        lblmanagementtelnetssh.Text = "Master Controller Configuration"
        lbltelnetlogintime.Visible = True
        lbltelnetlogintime.Text = "Master Controller Mode"
        chkmulticast1.Visible = True
        chkmulticast1.Checked = False
        lblmaxtelnetsessions.Visible = False
        chkmulticast2.Visible = False
        lblallowtelnetsession.Visible = False
        txtmulticast1.Visible = False
        lblallowsshsession.Visible = False
        txtmulticast2.Visible = False
        txttelnetlogintime.Visible = False
        cbomaxtelnetsession.Visible = False
        cboallowtelnetsesion.Visible = False
        cboallowsshsession.Visible = False
        buttelnetsshnew.Visible = False
        buttelnetsshapply.Visible = True
        buttelnetsshapply.Text = "Apply"
    End Sub
    Private Sub proctoenable_inventory()
        ' A dashed rule follows each name-value pair. The 2 under Number of Ports matches the two
        ' ports listed on the Ports and Port Statistics screens.
        Call procto_showlist_inmonitorpanel("Inventory", _
            "Product Name                           Cisco Controller" & vbCrLf & _
            "--------------------------------------------------------------------" & vbCrLf & _
            "Software Version                       7.0" & vbCrLf & _
            "--------------------------------------------------------------------" & vbCrLf & _
            "Burned-in MAC Address                  00:0b:85:40:c4:a0" & vbCrLf & _
            "--------------------------------------------------------------------" & vbCrLf & _
            "Maximum number of APs supported        12" & vbCrLf & _
            "--------------------------------------------------------------------" & vbCrLf & _
            "Number of Ports                        2" & vbCrLf & _
            "--------------------------------------------------------------------" & vbCrLf & _
            "Power Supply                           Present, OK", "")
    End Sub
    Private Sub proctoenable_controllerports()
        ' Link Up on port 1 and Link Down on port 2 match Port Statistics, so the two tables must
        ' change together.
        Call procto_showlist_inmonitorpanel("Ports", _
            "Port No   Admin Status   Physical Mode   Physical Status   Link Status   Link Trap   POE" & vbCrLf & _
            "----------------------------------------------------------------------------------------" & vbCrLf & _
            "1         Enable         Auto            1000 Full         Link Up       Enable      N/A" & vbCrLf & _
            "2         Enable         Auto            Auto              Link Down     Enable      N/A", "")
    End Sub

    Private Sub proctoenable_apgroups()
        ' default-group fills only the name column. Its description is empty, so the row ends
        ' after the name.
        Call procto_showlist_inmonitorpanel("AP Groups", _
            "AP Group Name   AP Group Description" & vbCrLf & _
            "------------------------------------" & vbCrLf & _
            "default-group", "Add Group", "Entries 1 - 1 of 1")
    End Sub
    ''' <summary>
    ''' The button caption is New.. and there are no groups, so the count reads 0 - 0 of 0.
    ''' </summary>
    Private Sub proctoenable_hreapgroups()
        Call procto_showlist_inmonitorpanel("HREAP Groups", _
            "Group Name" & vbCrLf & _
            "-----------------", "New..", "Entries 0 - 0 of 0")
    End Sub
    ''' <summary>
    ''' Add Number is passed with 100 and False, the same pair as Mobility Statistics, and there is
    ''' no entries caption.
    ''' </summary>
    Private Sub proctoenable_preferredcalls()
        Call procto_showlist_inmonitorpanel("Preferred Calls", _
            "Call Index   Call Number" & vbCrLf & _
            "------------------------", "Add Number", "", False, 100)
    End Sub
    ''' <summary>
    ''' Band Select and Load Balancing reuse panelsnmpsyssummary with the mobility screens of
    ''' frmwirelesssimulator.MobilityMediaScreens.vb, and set the size, place and value of the boxes
    ''' they show.
    ''' </summary>
    Private Sub proctoenable_bandselect()
        ' procto_vis_inviscontrols runs first, and the lines after it decide what
        ' panelsnmpsyssummary shows.
        procto_vis_inviscontrols()
        panelsnmpsyssummary.Visible = True
        panelsnmpsyssummary.Dock = DockStyle.Fill
        panelsnmpsyssummary.Location = New Point(3, 3)
        panelsnmpsyssummary.AutoScroll = True
        lblsnmpsyssummary.Text = "Band Select"
        lblsnmpname.Visible = True
        lblsnmpname.Text = "Probe Cycle Count"
        txtsnmpname.Visible = True
        ' 31 by 22 pixels fits the short sample numbers 2, 200 and 20.
        txtsnmpname.Size = New Size(31, 22)
        txtsnmpname.Text = "2"
        lblsnmploc.Visible = True
        lblsnmploc.Text = "Scan Cycle Period Threshold (ms)"
        txtsnmplocation.Visible = True
        txtsnmplocation.Size = New Size(31, 22)
        txtsnmplocation.Text = "200"
        lblsnmpcontact.Visible = True
        lblsnmpcontact.Text = "Age Out Suppression (seconds)"
        txtsnmpcontact.Visible = True
        txtsnmpcontact.Size = New Size(31, 22)
        ' The mobility anchor screen moves this box, so it is put back beside its caption, under
        ' the name box. A point set in code is not scaled as the designer's points are, so the
        ' place is taken from the controls around it.
        txtsnmpcontact.Left = txtsnmpname.Left
        ' For example, a caption at Top 100 puts the box at Top 97, three pixels higher.
        txtsnmpcontact.Top = lblsnmpcontact.Top - 3
        txtsnmpcontact.Text = "20"
        ' Every SNMP control of the panel that Band Select does not use is hidden, so nothing left
        ' over from another screen on this panel shows.
        chkmulticastmessaging.Visible = False
        lblcontkeepaliveinterval.Visible = False
        lblsnmpsysdescription.Visible = False
        lblsnmpsysobjectid.Visible = False
        lblsnmpportnum.Visible = False
        lblsnmptrapportnum.Visible = False
        txtsnmptrapportnum.Visible = False
        lblsnmpv1mode.Visible = False
        cbosnmpv1mode.Visible = False
        lblsnmpv2cmode.Visible = False
        cbosnmpv2cmode.Visible = False
        lblsnmpv3mode.Visible = False
        cbosnmpv3mode.Visible = False
        butsnmpapply.Visible = True
        butsnmpapply.Text = "Apply"
    End Sub
    Private Sub proctoenable_loadbalancing()
        ' The setup is the same as Band Select, except that the third row carries fixed statistics
        ' text instead of a box.
        procto_vis_inviscontrols()
        panelsnmpsyssummary.Visible = True
        panelsnmpsyssummary.Dock = DockStyle.Fill
        panelsnmpsyssummary.Location = New Point(3, 3)
        panelsnmpsyssummary.AutoScroll = True
        lblsnmpsyssummary.Text = "Load Balancing"
        lblsnmpname.Visible = True
        lblsnmpname.Text = "Client Window Size"
        txtsnmpname.Visible = True
        ' The sizes are reset here too, so Band Select and Load Balancing can be shown in either
        ' order.
        txtsnmpname.Size = New Size(31, 22)
        txtsnmpname.Text = "5"
        lblsnmploc.Visible = True
        lblsnmploc.Text = "Maximum Denial Count"
        txtsnmplocation.Visible = True
        txtsnmplocation.Size = New Size(31, 22)
        txtsnmplocation.Text = "3"
        ' The mobility screens leave lblsnmpcontact visible, so it stays shown here and carries
        ' the statistics as fixed text.
        lblsnmpcontact.Visible = True
        ' Each counter reads 0. The dashed line under the title is part of the label text, so the
        ' label runs to five lines.
        lblsnmpcontact.Text = "Load Balancing Statistics" & vbCrLf & "-------------------------------------------" & vbCrLf & _
            "Total Denied Count: 0" & vbCrLf & "Total Denial Sent: 0" & vbCrLf & "Exceeded Denial Max Limit Count: 0"
        ' The contact box is hidden because its row now holds text. Band Select shows it again and
        ' moves it back beside its caption.
        txtsnmpcontact.Visible = False
        chkmulticastmessaging.Visible = False
        lblcontkeepaliveinterval.Visible = False
        lblsnmpsysdescription.Visible = False
        lblsnmpsysobjectid.Visible = False
        lblsnmpportnum.Visible = False
        lblsnmptrapportnum.Visible = False
        txtsnmptrapportnum.Visible = False
        lblsnmpv1mode.Visible = False
        cbosnmpv1mode.Visible = False
        lblsnmpv2cmode.Visible = False
        cbosnmpv2cmode.Visible = False
        lblsnmpv3mode.Visible = False
        cbosnmpv3mode.Visible = False
        butsnmpapply.Visible = True
        butsnmpapply.Text = "Apply"
    End Sub

End Class
