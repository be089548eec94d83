Imports System.Threading
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    Private Sub treDevices_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles treDevices.NodeMouseClick
        Dim strclientnode As String = ""
        Dim strparentnode As String = ""
        ' strradiustext is cleared on every click so a mode from an earlier RADIUS, TACACS+ or
        ' LDAP selection does not carry over to an unrelated screen. Only the Cases below that
        ' assign it leave it non-empty.
        strradiustext = ""
        ' The clicked node is made the selected node and the tree takes focus. This also happens
        ' for buttons that would not normally select a node, so SelectedNode always refers to the
        ' node that triggered this handler.
        treDevices.SelectedNode = e.Node
        treDevices.Select()
        ' Root nodes have no Parent. strparentnode then stays empty, and Cases that test a
        ' specific parent do not match them.
        If Not e.Node.Parent Is Nothing Then
            strparentnode = e.Node.Parent.Text
        End If
        strclientnode = e.Node.Text
        ' Both texts are trimmed before comparison, so leading or trailing spaces in a node label
        ' do not stop a match. Any other difference from the strings below does stop it.
        strclientnode = Trim(strclientnode)
        strparentnode = Trim(strparentnode)
        ' Select Case True runs only the first Case whose condition is True, so the order of Cases
        ' matters. A node text matched in an earlier Case never reaches a later Case with the same
        ' text. Add a narrower Case above any broader one that shares its text. VB's And evaluates
        ' both sides, which is harmless here because each operand is a plain string or label
        ' comparison.
        Select Case True
            ' Several leaf names repeat across the top-level sections, so lbldisplay.Text is used
            ' to tell them apart. "Summary" opens the Monitor summary here and the Management
            ' summary further down. "Multicast", "Ports" and "Country" work the same way.
            Case strclientnode = "Summary" And lbldisplay.Text = "Monitor"
                Call procto_displaymonitorsummary()
            Case strclientnode = "WLANs" And strparentnode = "WLANs"
                Call proctodosplay_wlans()
            ' This Case does not check the parent, so any node labelled "Interfaces" anywhere in
            ' the tree opens the controller interface screen. Timers, Clients, Local Net Users,
            ' Interface Groups, User Sessions, HREAP Groups and the management leaves below also
            ' match on text alone.
            Case strclientnode = "Interfaces"
                Call procto_enable_controller_controls()
                Call display_controller_interface_details()
            Case strclientnode = "Profiles" And strparentnode = "QoS"
                Call procto_visinvisible_qoscontrols()
            Case strclientnode = "Authentication" And strparentnode = "RADIUS"
                ' Here the mode is assigned before the call, so the procedure can read "auth"
                ' while it runs.
                strradiustext = "auth"
                Call procto_enable_radius_server_controls()
            Case strclientnode = "Accounting" And strparentnode = "RADIUS"
                Call procto_enable_radius_serveracc_controls()
                ' The mode is set after the call here, so while
                ' procto_enable_radius_serveracc_controls runs, strradiustext still holds the
                ' value cleared at the top of this handler. The same applies to the LDAP Case.
                ' Moving the assignment above the call would change what those procedures see.
                strradiustext = "acc"

                'Display LDAP AAA section controls
            Case strclientnode = "LDAP" And strparentnode = "AAA"
                Call procto_enable_ldap_controls()
                strradiustext = "ldap"
                'Display access points nodes details
            Case strclientnode = "All APs" And strparentnode = "Access Points"
                Call procto_fetch_accesspoints_nodes()
            Case strclientnode = "Timers"
                Call procto_fetch_accesspoints_timernodes()
            Case strclientnode = "802.11a/n" And strparentnode = "Radios"
                ' "an" and "gn" pick the 802.11a/n or 802.11b/g/n radio list from the same
                ' procedure.
                Call procto_fetch_accesspoints_radios("an")
            Case strclientnode = "802.11b/g/n" And strparentnode = "Radios"
                Call procto_fetch_accesspoints_radios("gn")
            ' Only a root node has an empty parent text, so this matches the top-level General
            ' node. The General nodes under AAA, Local EAP, SNMP and Media Stream have their own
            ' Cases.
            Case strclientnode = "General" And strparentnode = ""
                Call procto_fetch_controllergeneraldetails()
            Case strclientnode = "General" And strparentnode = "AAA"
                Call procto_fetchsecurity_generaldetails()
            Case strclientnode = "Summary" And lbldisplay.Text = "Management"
                Call displaymanagement_summary()
            Case strclientnode = "Profiles" And strparentnode = "Local EAP"
                'Displaying local EAP profiles
                Call proctofetch_localeapdetails()
            Case strclientnode = "General" And strparentnode = "Local EAP"
                'Enabling local EAP general
                Call proctoenable_eapgeneral()
                'Enabling local EAP  EAP-Fast Parameters
            Case strclientnode = "EAP-Fast Parameters" And strparentnode = "Local EAP"
                Call proctoenable_eapfastparameters()
                'Enabling EAP authentication priority order
            Case strclientnode = "Authentication Priority" And strparentnode = "Local EAP"
                Call proctoenable_eapauthpriority()
                'Enabling Local net Users
            Case strclientnode = "Local Net Users"
                Call proctofetch_localnetusers()
                'display WLC Web Login Page
            Case strclientnode = "Web Login Page" And strparentnode = "Web Auth"
                ' Web Login Page, Certificate and the RADIUS Fallback node all go through the same
                ' procedure. The argument alone decides which controls it shows.
                Call procto_enable_webloginpage("weblogin")
            Case strclientnode = "Certificate" And strparentnode = "Web Auth"
                Call procto_enable_webloginpage("certificate")
            Case strclientnode = "Fallback" And strparentnode = "RADIUS"
                Call procto_enable_webloginpage("fallback")
            ' All three TACACS+ Cases call the same procedure, so strradiustext ("tauth", "tacc",
            ' "tauthor") is the only thing that tells them apart. It must be assigned before the
            ' call.
            Case strclientnode = "Authentication" And strparentnode = "TACACS+"
                'display prompt for tacacs+ authentication servers
                strradiustext = "tauth"
                'display tacacs controls
                Call proctoenable_tacacscontrols()
            Case strclientnode = "Accounting" And strparentnode = "TACACS+"
                'display prompt for tacacs+ accounting servers
                strradiustext = "tacc"
                'display tacacs controls
                Call proctoenable_tacacscontrols()
            Case strclientnode = "Authorization" And strparentnode = "TACACS+"
                'display prompt for tacacs+ authorization servers
                strradiustext = "tauthor"
                'display tacacs controls
                Call proctoenable_tacacscontrols()
            Case strparentnode = "AAA" And strclientnode = "MAC Filtering"
                'Enable AAA MAC filtering
                Call proctoenable_macfiltering()
            Case strparentnode = "AAA" And strclientnode = "Disabled Clients"
                'Enable AAA Disabled Clients
                Call proctoenable_disabledclients()
            Case strparentnode = "AAA" And strclientnode = "User Login Policies"
                'Enable AAA User Login Policies
                Call proctoenable_userloginpolicies()
            Case strparentnode = "AAA" And strclientnode = "AP Policies"
                'Enable AAA AP Policies
                Call proctoenable_appolicies()
            Case strparentnode = "AAA" And strclientnode = "Password Policies"
                'Enable AAA Password Policies
                Call proctoenable_passwordpolicies()
            Case strparentnode = "CIDs" And strclientnode = "Sensors"
                'Enable Wireless Protection Policies sensors
                Call proctoenable_cids("sensors")
            Case strparentnode = "CIDs" And strclientnode = "Shunned Clients"
                'Enable Wireless Protection Policies shunned Clients
                Call proctoenable_cids("shunned")
            Case strparentnode = "Vendor Certs" And strclientnode = "CA Certificate"
                'Enable Wireless Protection Policies Trusted AP policies cacert
                Call proctoenable_cids("cacert")
            Case strparentnode = "Vendor Certs" And strclientnode = "ID Certificate"
                'Enable Wireless Protection Policies Trusted AP policies idcert
                Call proctoenable_cids("idcert")
            Case strparentnode = "Access Control Lists" And strclientnode = "Access Control Lists"
                'Enable Wireless Protection Policies Access Control Lists acl
                Call proctoenable_acls("acl")
            Case strparentnode = "Access Control Lists" And strclientnode = "CPU Access Control Lists"
                'Enable Wireless Protection Policies Access Control Lists cpuacl
                Call proctoenable_acls("cacl")
            Case strparentnode = "CDP" And strclientnode = "Interface Neighbors"
                'Enable CDP Interface Neighbors
                Call proctoenable_cdpneighbors()
            Case strparentnode = "CDP" And strclientnode = "AP Neighbors"
                'Enable CDP AP Neighbors
                Call proctoenable_apneighbors()
            Case strparentnode = "CDP" And strclientnode = "Traffic Metrics"
                'Enable CDP traffic metrics
                Call proctoenable_trafficmetrics()
            ' Any node labelled "Clients" matches, whatever its parent. "Rogue clients" is a
            ' different text, so it still reaches its own Case.
            Case strclientnode = "Clients"
                'display monitor clients
                Call proctoenable_monitorclients()
            ' The Controller Multicast Case appears much later. The two never clash because each
            ' requires a different lbldisplay text.
            Case strclientnode = "Multicast" And lbldisplay.Text = "Monitor"
                'display monitor multicast
                Call proctoenable_monitormulticast()
            Case strparentnode = "Advanced" And strclientnode = "AP Groups"
                'display controller wireles aps groups
                Call proctoenable_apgroups()
            Case strclientnode = "Interface Groups"
                'display controller interface groups
                Call proctoenable_interfacegroups()
            Case strclientnode = "User Sessions"
                'display telnet-ssh user sessions
                Call proctoenable_usersessions()
            Case strclientnode = "Telnet-SSH"
                'display telnet-ssh infprmation
                Call proctoenable_telentsshcontrols()
            Case strparentnode = "802.11a/n" And strclientnode = "Interference Devices" 'enbale for 11a interference parameters
                'display rf management 11a interference devices
                Call proctoenable_interferencedevices("a")
            Case strparentnode = "802.11a/n" And strclientnode = "Air Quality Report"
                proctoenable_airqualityreport("a")
            Case strparentnode = "802.11b/g/n" And strclientnode = "Interference Devices"
                'display rf management 11b/g interference devices
                Call proctoenable_interferencedevices("g")
            Case strparentnode = "802.11b/g/n" And strclientnode = "Air Quality Report"
                proctoenable_airqualityreport("g")
            Case strparentnode = "Rogues" And strclientnode = "Friendly APs"
                'display friendly rogue APs
                Call proctoenable_rogueaps("f")
            Case strparentnode = "Rogues" And strclientnode = "Malicious APs"
                'display Malicious rogue APs
                Call proctoenable_rogueaps("m")
            Case strparentnode = "Rogues" And strclientnode = "Unclassified APs"
                'display Unclassified rogue APs
                Call proctoenable_rogueaps("u")
            Case strparentnode = "Rogues" And strclientnode = "Rogue clients"
                'display rogue clients
                Call proctoenable_rogueclients()
            Case strparentnode = "Rogues" And strclientnode = "Adhoc Rogues"
                'display adhoc rogue
                Call proctoenable_adhocrogues()
            Case strparentnode = "Rogues" And strclientnode = "Rogue AP ignore list"
                'display rogue AP ignore list
                Call proctoenable_rogueapignorelist()
            Case strparentnode = "Statistics" And strclientnode = "AP Join"
                'display monitor AP join
                Call proctoenable_apjoinstats()
            Case strparentnode = "Statistics" And strclientnode = "Controller"
                'display monitor controller statistics
                Call proctoenable_monitor_controller()
            ' This Case is tested before the later "Ports" Case that checks lbldisplay. A Ports
            ' node under Statistics therefore opens port statistics even when the label reads
            ' "Controller".
            Case strparentnode = "Statistics" And strclientnode = "Ports"
                'display monitor ports statistics
                Call proctoenable_portstatistics()
            Case strparentnode = "Statistics" And strclientnode = "Mobility Statistics"
                'display monitor mobility statistics
                Call proctoenable_mobilitystatistics()
            Case strparentnode = "Statistics" And strclientnode = "Radius Servers"
                'display monitor radius servers
                Call proctoenable_radiusservers()
            Case strclientnode = "Multicast" And lbldisplay.Text = "Controller"
                'display controller mulitcast
                Call proctoenable_muticast()
            Case strparentnode = "CDP" And strclientnode = "Controller Configuration"
                'display cdp configuration on controller
                Call proctoenable_controllercdpconfig()
            Case strparentnode = "Internal DHCP server" And strclientnode = "DHCP Scope"
                'display dhcp scope information on controller
                Call proctoenable_dhcpscope()
            Case strparentnode = "Internal DHCP server" And strclientnode = "DHCP Allocated leases"
                'display dhcp allocated leases on controller
                Call proctoenable_dhcpleases()
            Case strparentnode = "NTP" And strclientnode = "Keys"
                'display ntp keys
                Call proctoenable_ntpkeys()
            Case strparentnode = "NTP" And strclientnode = "Server"
                'display ntp server
                Call proctoenable_ntpserver()
            Case strparentnode = "Advanced" And strclientnode = "DHCP"
                'display advanced dhcp controls
                Call proctoenable_advanceddhcp()
            Case strparentnode = "Advanced" And strclientnode = "Master Controller Mode"
                'display master controller mode controls
                Call proctoenable_mastercontrollermode()
            Case strclientnode = "HREAP Groups"
                'display advanced hreap group controls
                Call proctoenable_hreapgroups()

                'media stream operations on controller
            Case strclientnode = "Streams" And strparentnode = "Media Stream"
                'display media stream grids
                Call proctoenable_mediastreams()
            Case strclientnode = "General" And strparentnode = "Media Stream"
                Call proctoenable_mediastreams_general()
                'advanced operations on controller
            Case strparentnode = "Advanced" And strclientnode = "Preferred calls"
                'display preferred calls
                Call proctoenable_preferredcalls()
            Case strparentnode = "Advanced" And strclientnode = "Band Select"
                'display band select controls
                Call proctoenable_bandselect()
            Case strparentnode = "Advanced" And strclientnode = "Load Balancing"
                'display load balancing controls
                Call proctoenable_loadbalancing()
            Case strclientnode = "Mgmt Via Wireless"
                'display Management via wireless
                Call proctoenable_mgmtviawireless()
            Case strparentnode = "Tech Support" And strclientnode = "Core Dump"
                'Controller Tech Support Core Dump Options
                Call proctoenable_coredump()
            Case strparentnode = "Tech Support" And strclientnode = "AP Crash Log"
                'Controller Tech Support AP Crash Log Options
                Call proctoenable_crashlog()
                'Display Download file controls
            Case strclientnode = "Download File"
                Call proctoenable_downloadfilecontrols()
                'Display Upload file controls
            Case strclientnode = "Upload File"
                Call proctoenable_uploadfilecontrols()
            Case strclientnode = "Reboot"
                Call proctoenable_Rebootcontrols()
            Case strclientnode = "Login Banner"
                Call proctoenable_loginbanner()
            Case strclientnode = "Config Boot"
                Call proctoenable_configbootcontrols()
            Case strclientnode = "Reset to Factory Default"
                Call proctoenable_factorydefault()
            Case strclientnode = "Reboot At" And strparentnode = "Scheduled Reboot"
                Call proctoenable_rebootatcontrols()
            Case strclientnode = "Reboot In" And strparentnode = "Scheduled Reboot"
                Call proctoenable_rebootincontrols()
            Case strclientnode = "Clear Reboot" And strparentnode = "Scheduled Reboot"
                Call proctoenable_clearrebootcontrols()
            Case strclientnode = "Set Time"
                'Controller Management Set time controls
                Call proctoenable_settimecontrols()
            Case strclientnode = "Local Management Users"
                'Controller Management Local Management Users
                Call proctoenable_localmgmtusers()

            Case strparentnode = "Logs" And strclientnode = "Message logs"
                'Controller Management Message logs
                Call proctoenable_messagelogs()
            Case strparentnode = "Logs" And strclientnode = "Config"
                'Controller Management Config logs
                Call proctoenable_configlogs()
            Case strclientnode = "Serial Port"
                'Controller Serial Port configuration
                Call proctoenable_serialportconfig()
                'Controller Tech Support  System Resource Information
            Case strparentnode = "Tech Support" And strclientnode = "System Resource Information"
                Call proctoenable_sysetmresourceinformation()
            Case strparentnode = "Tech Support" And strclientnode = "Controller Crash"
                Call proctoenable_controllercrash()
            Case strclientnode = "SNMP v3 Users" And strparentnode = "SNMP"
                Call proctoenable_snmpv3users()
            Case strclientnode = "Trap Receivers" And strparentnode = "SNMP"
                Call proctoenable_snmptrapreceivers()
            Case strclientnode = "Communities" And strparentnode = "SNMP"
                Call proctoenable_snmpcommunities()
            Case strclientnode = "General" And strparentnode = "SNMP"
                Call proctoenable_snmpgeneral()
            Case strclientnode = "Inventory"
                Call proctoenable_inventory()
            ' This is reached only for a Ports node whose parent is not Statistics and while
            ' lbldisplay reads "Controller".
            Case strclientnode = "Ports" And lbldisplay.Text = "Controller"
                Call proctoenable_controllerports()
                ' wireless controller management mobility management
            Case strparentnode = "Mobility Management" And strclientnode = "Mobility Groups"
                Call proctoenable_mobilitygroups()
            Case strparentnode = "Mobility Management" And strclientnode = "Mobility Anchor config"
                Call proctoenable_mobilityanchorconfig()
            Case strparentnode = "Mobility Management" And strclientnode = "Multicast Messaging"
                Call proctoenable_multicastmessaging()
                'display wireless country selction page
            Case strclientnode = "Country" And lbldisplay.Text = "Wireless"
                Call proctoenable_wireless_country()
            Case strparentnode = "Priority Order" And strclientnode = "Management User"
                'display priority order management user
                Call proctoenable_priorityorder_managementuser()
        End Select
        ' This toggle runs after the Select Case whether or not any Case matched. Every click on a
        ' branch opens or closes it, and a click on a node with no matching Case only toggles it.
        ' On a leaf node with no children it has no visible effect.
        If e.Node.IsExpanded = False Then
            e.Node.Expand()
        Else
            e.Node.Collapse()
        End If

    End Sub

End Class
