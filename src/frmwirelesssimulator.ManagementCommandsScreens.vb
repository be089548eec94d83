Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    Private Sub butmanagement_Click(sender As Object, e As EventArgs) Handles butmanagement.Click
        ' displaymanagement_summary sets lbldisplay, shows the summary and rebuilds the tree.
        Call displaymanagement_summary()
    End Sub
    ''' <summary>
    ''' The Commands view needs no database access: it fills panelcommands with the Download File
    ''' screen, then clears treDevices before adding the command nodes, since
    ''' add_commandslistto_treeview only appends root nodes to whatever tree is already there.
    ''' </summary>
    Private Sub butcommands_Click(sender As Object, e As EventArgs) Handles butcommands.Click
        lbldisplay.Text = "Commands"
        ' The Commands view opens on Download File.
        Call proctoenable_downloadfilecontrols()
        ' Without this Clear the command nodes would be appended below the Management or other
        ' section nodes that were shown before.
        treDevices.Nodes.Clear()
        Call add_commandslistto_treeview()
    End Sub
    ''' <summary>
    ''' The help text is fixed and changes no state, so it shows the same on every screen and
    ''' question.
    ''' </summary>
    Private Sub buthelp_Click(sender As Object, e As EventArgs) Handles buthelp.Click
        MsgBox("Configure the controller as the question asks. The buttons at the top open each section and the tree on the left opens its pages." & vbNewLine & vbNewLine & _
            "Save & Exit stores your answer, Cancel & Exit leaves without saving, and Show Answer shows the correct answer when it is enabled.")
    End Sub
    Private Sub butfeedback_Click(sender As Object, e As EventArgs) Handles butfeedback.Click
        ' gcurqid is the same question id that the Local EAP and Local Net Users queries use as
        ' qid, so the number quoted matches the rows the user is working on.
        MsgBox("To give feedback on this question, write to the makers of the exam program and quote question number " & gcurqid & ".")
    End Sub
    ''' <summary>
    ''' Only appends root nodes and never clears treDevices, so a caller that wants this list alone
    ''' must clear the tree before calling it.
    ''' </summary>
    Private Sub add_managementlist_totreeview()
        Call adding_imageto_treeview()
        ' No root node may be called "General": that text with no parent opens the Controller
        ' General page.
        Dim nodesummary As TreeNode = treDevices.Nodes.Add("Summary")
        Dim nodesnmp As TreeNode = treDevices.Nodes.Add("SNMP")
        ' Only the nodes that have children get image index 1 (SNMP, Logs and Tech Support here);
        ' the leaf nodes keep the tree's default image.
        nodesnmp.ImageIndex = 1
        nodesnmp.SelectedImageIndex = 1
        ' This General has SNMP as its parent, so it is told apart from the Controller General
        ' page by its parent and not by its text.
        nodesnmp.Nodes.Add("General")
        nodesnmp.Nodes.Add("SNMP v3 Users")
        nodesnmp.Nodes.Add("Communities")
        nodesnmp.Nodes.Add("Trap Receivers")
        Dim nodeserialport As TreeNode = treDevices.Nodes.Add("Serial Port")
        Dim nodetelnetssh As TreeNode = treDevices.Nodes.Add("Telnet-SSH")
        Dim nodelocalmgmtusers As TreeNode = treDevices.Nodes.Add("Local Management Users")
        Dim nodeusersessions As TreeNode = treDevices.Nodes.Add("User Sessions")
        Dim nodelogs As TreeNode = treDevices.Nodes.Add("Logs")
        nodelogs.ImageIndex = 1
        nodelogs.SelectedImageIndex = 1
        ' Config opens the Syslog and Msg Log screen built by proctoenable_configlogs; Message
        ' logs opens the log list on panelmonitor.
        nodelogs.Nodes.Add("Config")
        nodelogs.Nodes.Add("Message logs")
        Dim nodemgmtviawireless As TreeNode = treDevices.Nodes.Add("Mgmt Via Wireless")
        Dim nodetechsupport As TreeNode = treDevices.Nodes.Add("Tech Support")
        nodetechsupport.ImageIndex = 1
        nodetechsupport.SelectedImageIndex = 1
        nodetechsupport.Nodes.Add("System Resource Information")
        nodetechsupport.Nodes.Add("Controller Crash")
        nodetechsupport.Nodes.Add("Core Dump")
        nodetechsupport.Nodes.Add("AP Crash Log")
    End Sub
    Private Sub add_commandslistto_treeview()
        Call adding_imageto_treeview()
        ' Every root node here is a leaf except Scheduled Reboot, whose three children match the
        ' titles "Scheduled Reboot > Reboot At", "Reboot In" and "Clear Reboot" set by the screens
        ' below.
        Dim nodedownloadfile As TreeNode = treDevices.Nodes.Add("Download File")
        Dim nodeuploadfile As TreeNode = treDevices.Nodes.Add("Upload File")
        Dim nodereboot As TreeNode = treDevices.Nodes.Add("Reboot")
        Dim nodeconfigboot As TreeNode = treDevices.Nodes.Add("Config Boot")
        Dim nodeschedreboot As TreeNode = treDevices.Nodes.Add("Scheduled Reboot")
        ' As in the management tree, only the node with children takes image index 1.
        nodeschedreboot.ImageIndex = 1
        nodeschedreboot.SelectedImageIndex = 1
        nodeschedreboot.Nodes.Add("Reboot At")
        nodeschedreboot.Nodes.Add("Reboot In")
        nodeschedreboot.Nodes.Add("Clear Reboot")
        Dim nodefactorydefault As TreeNode = treDevices.Nodes.Add("Reset to Factory Default")
        Dim nodesettime As TreeNode = treDevices.Nodes.Add("Set Time")
        Dim nodeloginbanner As TreeNode = treDevices.Nodes.Add("Login Banner")
    End Sub

    ''' <summary>
    ''' The SNMP system summary. The mobility anchor and multicast messaging screens of Controller
    ''' reuse this panel and change its captions, sizes and visibility, so all are set back here.
    ''' </summary>
    Private Sub proctoenable_snmpgeneral()
        ' Every screen in this file calls procto_vis_inviscontrols before it shows its own panel,
        ' so the panel and control settings that follow come after it.
        procto_vis_inviscontrols()
        panelsnmpsyssummary.Visible = True
        ' With Dock set to Fill the layout decides the panel's bounds, so the Location set next
        ' has effect only while Dock is None.
        panelsnmpsyssummary.Dock = DockStyle.Fill
        panelsnmpsyssummary.Location = New Point(3, 3)
        panelsnmpsyssummary.AutoScroll = True
        lblsnmpsyssummary.Text = "SNMP System Summary"
        lblsnmpname.Text = "Name"
        txtsnmpname.Visible = True
        txtsnmpname.Size = New Size(206, 22)
        ' The defaults are written back on each opening, so an edited Name, Location or Contact is
        ' lost when the page is opened again.
        txtsnmpname.Text = "Cisco_37"
        lblsnmploc.Text = "Location"
        txtsnmplocation.Size = New Size(206, 22)
        txtsnmplocation.Text = ""
        ' The keepalive caption belongs to a screen that reuses this panel and is hidden here.
        lblcontkeepaliveinterval.Visible = False
        lblsnmpcontact.Text = "Contact"
        txtsnmpcontact.Visible = True
        txtsnmpcontact.Size = New Size(206, 22)
        ' The contact box is placed again because the reusing screens may move it: it takes the
        ' Name box's left edge and sits 3 pixels above its caption, so a caption at Top 100 puts
        ' the box at Top 97.
        txtsnmpcontact.Location = New Point(txtsnmpname.Left, lblsnmpcontact.Top - 3)
        txtsnmpcontact.Text = ""
        lblsnmpsysdescription.Visible = True
        ' The spaces set the value on the same line as the caption, in place of a separate value
        ' label.
        lblsnmpsysdescription.Text = "System Description                                    Cisco Controller"
        lblsnmpsysobjectid.Visible = True
        lblsnmpportnum.Visible = True
        lblsnmptrapportnum.Visible = True
        txtsnmptrapportnum.Visible = True
        lblsnmpv1mode.Visible = True
        cbosnmpv1mode.Visible = True
        lblsnmpv2cmode.Visible = True
        cbosnmpv2cmode.Visible = True
        lblsnmpv3mode.Visible = True
        cbosnmpv3mode.Visible = True
        ' The modes match the management summary: v1 disabled, v2c and v3 enabled.
        cbosnmpv1mode.SelectedIndex = 1
        cbosnmpv2cmode.SelectedIndex = 0
        cbosnmpv3mode.SelectedIndex = 0
        ' The multicast messaging check box is shown by the reusing Controller screen only, so it
        ' is hidden here.
        chkmulticastmessaging.Visible = False
        butsnmpapply.Visible = True
        ' The caption is written back because the reusing screens give this button other text.
        butsnmpapply.Text = "Apply"
    End Sub
    Private Sub proctoenable_snmpv3users()
        ' Each table is one string with fixed-width columns padded by spaces; it lines up because
        ' procto_showlist_inmonitorpanel draws it in Courier New. "New..." becomes the caption of
        ' butaddgroup.
        Call procto_showlist_inmonitorpanel("SNMP V3 Users", _
            "User Name   Access Level   Authentication Protocol   Privacy Protocol" & vbCrLf & _
            "---------------------------------------------------------------------" & vbCrLf & _
            "default     ReadWrite      HMAC-SHA                  CFB-AES", "New...")
    End Sub
    Private Sub proctoenable_snmpcommunities()
        ' Passing "New..." shows butaddgroup at the default width of 86.
        Call procto_showlist_inmonitorpanel("SNMP v1 / v2c Community", _
            "Community Name   IP Address   IP Mask   Access Mode   Status" & vbCrLf & _
            "------------------------------------------------------------" & vbCrLf & _
            "public           0.0.0.0      0.0.0.0   Read-Only     Enable" & vbCrLf & _
            "private          0.0.0.0      0.0.0.0   Read-Write    Enable", "New...")
    End Sub
    Private Sub proctoenable_snmptrapreceivers()
        ' No trap receiver is configured, so only the header shows.
        Call procto_showlist_inmonitorpanel("SNMP Trap Receiver", _
            "Trap Receiver Name   IP Address   Status   IPSec" & vbCrLf & _
            "------------------------------------------------", "New...")
    End Sub
    Private Sub proctoenable_localmgmtusers()
        ' The single admin row is fixed text; nothing here reads users from the database.
        Call procto_showlist_inmonitorpanel("Local Management Users", _
            "User Name   User Access Mode" & vbCrLf & _
            "----------------------------" & vbCrLf & _
            "admin       ReadWrite", "New...")
    End Sub
    ''' <summary>
    ''' An empty button caption hides butaddgroup, so this list and the crash lists offer no add
    ''' button.
    ''' </summary>
    Private Sub proctoenable_usersessions()
        Call procto_showlist_inmonitorpanel("User Sessions", _
            "User Name   IP Address     Session Type   Login Time" & vbCrLf & _
            "----------------------------------------------------" & vbCrLf & _
            "admin       192.168.1.10   HTTPS          00:10:05", "")
    End Sub
    Private Sub proctoenable_messagelogs()
        ' The caption "Clear" goes on butaddgroup; nothing in this file removes the log lines.
        Call procto_showlist_inmonitorpanel("Message Logs", _
            "*Jan 01 00:10:05.120: %SYSTEM-6-LOGIN: User admin logged in from 192.168.1.10" & vbCrLf & _
            "*Jan 01 00:02:11.034: %LWAPP-3-DISCOVERY: No access point has joined" & vbCrLf & _
            "*Jan 01 00:00:40.870: %SYSTEM-5-START: Controller started, version 7.0", "Clear")
    End Sub
    ''' <summary>
    ''' Space(n) pads every caption to 33 characters so each value starts in column 34: "Current CPU
    ''' Load" is 16 characters plus 17 spaces, "  Free Buffers" 14 plus 19. The figures tally: 4604
    ''' free plus 4 in use is 4608, 600 seconds is 10 minutes, and (1036432 - 456032) / 1036432 is
    ''' about 56 %.
    ''' </summary>
    Private Sub proctoenable_sysetmresourceinformation()
        ' The figures agree with the controller summary: CPU 0 %, memory 56 % in use, up 10 minutes.
        Call procto_showlist_inmonitorpanel("System Resource Information", _
            "Current CPU Load" & Space(17) & "0%" & vbCrLf & "---------------------------------------------------" & vbCrLf & _
            "System Buffers" & vbCrLf & "  Max Free Buffers" & Space(15) & "4608" & vbCrLf & "  Free Buffers" & Space(19) & "4604" & vbCrLf & _
            "  Buffers In Use" & Space(17) & "4" & vbCrLf & "---------------------------------------------------" & vbCrLf & _
            "Web Server Resources" & vbCrLf & "  Descriptors Allocated" & Space(10) & "155" & vbCrLf & "  Descriptors Used" & Space(15) & "2" & vbCrLf & _
            "---------------------------------------------------" & vbCrLf & _
            "System Resources" & vbCrLf & "  Uptime" & Space(25) & "600 Secs" & vbCrLf & "  Total Ram" & Space(22) & "1036432 kBytes" & vbCrLf & _
            "  Free Ram" & Space(23) & "456032 kBytes", "")
    End Sub
    ''' <summary>
    ''' "No crash files" is written as a table row under the header.
    ''' </summary>
    Private Sub proctoenable_controllercrash()
        Call procto_showlist_inmonitorpanel("Controller Crash", _
            "Crash File Name               Crash Time" & vbCrLf & _
            "----------------------------------------" & vbCrLf & _
            "No crash files", "")
    End Sub
    ''' <summary>
    ''' Header and dashes only, so the columns show with no crash rows.
    ''' </summary>
    Private Sub proctoenable_crashlog()
        Call procto_showlist_inmonitorpanel("AP Crash Log", _
            "AP Name          AP MAC              Crash File" & vbCrLf & _
            "-----------------------------------------------", "")
    End Sub
    ''' <summary>
    ''' The list screens on panelmonitor show a title, the "Entries ..." line strentries (hidden when
    ''' it is empty), one Courier New table in lblmonitortext2, the filter links when blnfilter is
    ''' True and butaddgroup with strbutton as caption and intbuttonwidth as width (hidden when
    ''' strbutton is empty). Every control of panelmonitor is set, because the screens of
    ''' Monitor, Controller, Wireless, Security and Management change the same ones.
    ''' </summary>
    Private Sub procto_showlist_inmonitorpanel(ByVal strtitle As String, ByVal strlist As String, ByVal strbutton As String, _
            Optional ByVal strentries As String = "", Optional ByVal blnfilter As Boolean = False, Optional ByVal intbuttonwidth As Integer = 86)
        ' The optional arguments let most lists pass only a title, a table and a button caption;
        ' entries text, filter links and a button width other than 86 are given only where needed.
        procto_vis_inviscontrols()
        panelmonitor.Visible = True
        panelmonitor.Dock = DockStyle.Fill
        panelmonitor.Location = New Point(3, 3)
        panelmonitor.AutoScroll = True
        lblmonitortext.Visible = True
        lblmonitortext.Text = strtitle
        ' An empty strentries hides the entries line, so no line is left from the screen shown
        ' before.
        If strentries = "" Then
            lblmonitortext1.Visible = False
        Else
            lblmonitortext1.Visible = True
            lblmonitortext1.Text = strentries
        End If
        lblmonitortext2.Visible = True
        ' The font is set on every call because other screens change this same label; without a
        ' fixed-width font the space-padded columns would not line up.
        lblmonitortext2.Font = New Font("Courier New", 10, FontStyle.Regular)
        lblmonitortext2.Text = strlist
        ' lblmonitortext3 has no part in a list screen and is always hidden.
        lblmonitortext3.Visible = False
        ' The two filter links are shown or hidden together by blnfilter; their captions are
        ' written only when they show.
        lblmonitortext4.Visible = blnfilter
        lblmonitortext5.Visible = blnfilter
        If blnfilter Then
            lblmonitortext4.Text = "[Change Filter]"
            lblmonitortext5.Text = "[Clear Filter]"
        End If
        ' An empty strbutton hides butaddgroup; otherwise it takes the caption and intbuttonwidth,
        ' with the height held at 29.
        If strbutton = "" Then
            butaddgroup.Visible = False
        Else
            butaddgroup.Visible = True
            butaddgroup.Text = strbutton
            butaddgroup.Size = New Size(intbuttonwidth, 29)
        End If
    End Sub

    ''' <summary>
    ''' Telnet-SSH and Mgmt Via Wireless share panelmanagment; each sets every control of it.
    ''' </summary>
    Private Sub proctoenable_telentsshcontrols()
        procto_vis_inviscontrols()
        panelmanagment.Visible = True
        panelmanagment.Location = New Point(3, 3)
        panelmanagment.AutoScroll = True
        panelmanagment.Dock = DockStyle.Fill
        lblmanagementtelnetssh.Text = "Telnet-SSH Configuration"
        lbltelnetlogintime.Visible = True
        lbltelnetlogintime.Text = "Telnet Login Timeout (minutes)"
        txttelnetlogintime.Visible = True
        txttelnetlogintime.Text = "5"
        lblmaxtelnetsessions.Visible = True
        lblmaxtelnetsessions.Text = "Maximum Number of Telnet Sessions"
        cbomaxtelnetsession.Visible = True
        ' The index points into a list filled elsewhere; a list with fewer than six items would
        ' make this assignment throw.
        cbomaxtelnetsession.SelectedIndex = 5
        lblallowtelnetsession.Visible = True
        lblallowtelnetsession.Text = "Allow Telnet Sessions"
        cboallowtelnetsesion.Visible = True
        cboallowtelnetsesion.SelectedIndex = 0
        lblallowsshsession.Visible = True
        lblallowsshsession.Text = "Allow New SSH Sessions"
        cboallowsshsession.Visible = True
        cboallowsshsession.SelectedIndex = 0
        ' These controls belong to the other screens of panelmanagment. Hiding them also keeps
        ' them out of the Apply message, since telnetssh_setting reports only visible controls.
        chkmulticast1.Visible = False
        chkmulticast2.Visible = False
        txtmulticast1.Visible = False
        txtmulticast2.Visible = False
        buttelnetsshapply.Visible = True
        buttelnetsshapply.Text = "Apply"
        ' Neither Telnet-SSH nor Mgmt Via Wireless has a New button.
        buttelnetsshnew.Visible = False
    End Sub
    Private Sub proctoenable_mgmtviawireless()
        procto_vis_inviscontrols()
        panelmanagment.Visible = True
        panelmanagment.Location = New Point(3, 3)
        panelmanagment.AutoScroll = True
        panelmanagment.Dock = DockStyle.Fill
        lblmanagementtelnetssh.Text = "Management Via Wireless"
        ' The caption takes two lines so that it ends before the check box beside it.
        lbltelnetlogintime.Visible = True
        lbltelnetlogintime.Text = "Enable Controller Management to be" & vbCrLf & "accessible from Wireless Clients"
        ' Unchecked, as the management summary shows it disabled.
        chkmulticast1.Visible = True
        chkmulticast1.Checked = False
        ' With every other row hidden, Apply shows "Management Via Wireless applied" and one line,
        ' "Enable Controller Management to be accessible from Wireless Clients: Disabled", because
        ' telnetssh_setting turns the CrLf into a single space and reads the check box.
        txttelnetlogintime.Visible = False
        ' A hidden caption adds nothing to the Apply message, so these rows drop out of it.
        lblmaxtelnetsessions.Visible = False
        cbomaxtelnetsession.Visible = False
        lblallowtelnetsession.Visible = False
        cboallowtelnetsesion.Visible = False
        lblallowsshsession.Visible = False
        cboallowsshsession.Visible = False
        chkmulticast2.Visible = False
        txtmulticast1.Visible = False
        txtmulticast2.Visible = False
        buttelnetsshapply.Visible = True
        buttelnetsshapply.Text = "Apply"
        buttelnetsshnew.Visible = False
    End Sub
    Private Sub proctoenable_serialportconfig()
        procto_vis_inviscontrols()
        panelmgmtserialport.Visible = True
        panelmgmtserialport.Location = New Point(3, 3)
        panelmgmtserialport.AutoScroll = True
        panelmgmtserialport.Dock = DockStyle.Fill
        lblmgmtserialport.Text = "Serial Port Configuration"
        lblserportlogintimeout.Visible = True
        lblserportlogintimeout.Text = "Serial Port Login Timeout (Seconds)"
        txtserportlogintimeout.Visible = True
        ' The timeout is written back to "0" each time the screen opens.
        txtserportlogintimeout.Text = "0"
        lblbaudrate.Visible = True
        lblbaudrate.Text = "Baud Rate (bps)"
        cbobaudrate.Visible = True
        ' The list is cleared before it is refilled, so opening the screen again adds no
        ' duplicates.
        cbobaudrate.Items.Clear()
        cbobaudrate.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        ' Index 3 of the list just added is "9600".
        cbobaudrate.SelectedIndex = 3
        ' The fixed settings are padded with spaces so that their values line up under the boxes.
        lblcharactersize.Visible = True
        lblcharactersize.Text = "Character Size (bits)" & Space(48) & "8"
        lblflowcontrol.Visible = True
        lblflowcontrol.Text = "Flow Control" & Space(60) & "Disabled"
        lblmgmtstopbits.Visible = True
        lblmgmtstopbits.Text = "Stop Bits" & Space(66) & "1"
        lblmgmtparity.Visible = True
        lblmgmtparity.Text = "Parity" & Space(72) & "None"
        ' Button1 serves as the Apply button of this panel.
        Button1.Visible = True
        Button1.Text = "Apply"
    End Sub
    Private Sub proctoenable_configlogs()
        procto_vis_inviscontrols()
        panelsyslog.Visible = True
        panelsyslog.Location = New Point(3, 3)
        panelsyslog.AutoScroll = True
        panelsyslog.Dock = DockStyle.Fill
        lblsysloginfo.Text = "Syslog Configuration"
        lblsyslogserveripaddress.Visible = True
        lblsyslogserveripaddress.Text = "Syslog Server IP Address"
        ' The server address box is shown without being cleared, so text typed earlier stays until
        ' the form closes.
        txtsyslogserveripaddress.Visible = True
        lblsyslogserver.Visible = True
        lblsyslogserver.Text = "Syslog Server"
        lblsysloglevel.Visible = True
        lblsysloglevel.Text = "Syslog Level"
        cbosysloglevel.Visible = True
        lblsyslogfacility.Visible = True
        lblsyslogfacility.Text = "Syslog Facility"
        cbosyslogfacility.Visible = True
        lblmsgloginfo.Visible = True
        lblmsgloginfo.Text = "Msg Log Configuration"
        lblbufloglevel.Visible = True
        lblbufloglevel.Text = "Buffered Log Level"
        cbobufloglevel.Visible = True
        lblconsoleloglevel.Visible = True
        lblconsoleloglevel.Text = "Console Log Level"
        cboconsoleloglevel.Visible = True
        lblsyslogfileinfo.Visible = True
        lblsyslogfileinfo.Text = "File Info"
        chksyslogfileinfo.Visible = True
        lblsyslogtraceinfo.Visible = True
        lblsyslogtraceinfo.Text = "Trace Info"
        chksyslogtraceinfo.Visible = True
        ' The lists are cleared before they are refilled, so opening the screen again adds no
        ' duplicates. Errors and Local Use 0 are the levels and facility a new controller has.
        Dim strlevels() As String = {"Emergencies", "Alerts", "Critical", "Errors", "Warnings", "Notifications", "Informational", "Debugging"}
        cbosysloglevel.Items.Clear()
        cbosysloglevel.Items.AddRange(strlevels)
        cbosysloglevel.SelectedIndex = 3
        cbobufloglevel.Items.Clear()
        cbobufloglevel.Items.AddRange(strlevels)
        cbobufloglevel.SelectedIndex = 3
        cboconsoleloglevel.Items.Clear()
        cboconsoleloglevel.Items.AddRange(strlevels)
        cboconsoleloglevel.SelectedIndex = 3
        cbosyslogfacility.Items.Clear()
        ' Fourteen facilities: six named ones, then Local Use 0 to 7.
        cbosyslogfacility.Items.AddRange(New Object() {"Kernel", "User Process", "Mail", "System Daemons", "Authorization", "Syslog", "Local Use 0", "Local Use 1", "Local Use 2", "Local Use 3", "Local Use 4", "Local Use 5", "Local Use 6", "Local Use 7"})
        cbosyslogfacility.SelectedIndex = 6
        ' Add and Apply are captioned here each time the screen opens.
        butsyslogadd.Visible = True
        butsyslogadd.Text = "Add"
        butsyslogapply.Visible = True
        butsyslogapply.Text = "Apply"
    End Sub

    ''' <summary>
    ''' Shows or hides every caption and input of panelcommands below its title. The screens that
    ''' reuse the panel call it first and then set the controls they use.
    ''' </summary>
    Private Sub procto_vis_commandcontrols(ByVal blnvisible As Boolean)
        ' Only the captions and inputs below the title are switched; the title and both buttons
        ' are left to each screen.
        lblcommfiletype.Visible = blnvisible
        cbocommandfiletype.Visible = blnvisible
        lblcommtransmode.Visible = blnvisible
        cbocommandtransfermode.Visible = blnvisible
        lblcommserverdetails.Visible = blnvisible
        lblcommipaddr.Visible = blnvisible
        txtcommandipaddress.Visible = blnvisible
        lblcommmaxretries.Visible = blnvisible
        txtcommandmaxretries.Visible = blnvisible
        lblcommtimeout.Visible = blnvisible
        txtcommandtimeout.Visible = blnvisible
        lblcommfilepath.Visible = blnvisible
        txtcommandfilepath.Visible = blnvisible
        lblcommfilename.Visible = blnvisible
        txtcommandfilename.Visible = blnvisible
    End Sub
    Private Sub procto_show_commandspanel(ByVal strtitle As String)
        procto_vis_inviscontrols()
        panelcommands.Visible = True
        panelcommands.Location = New Point(3, 3)
        panelcommands.AutoScroll = True
        panelcommands.Dock = DockStyle.Fill
        ' Every Commands screen passes its title here, so lblcommandstext always names the screen
        ' last opened.
        lblcommandstext.Text = strtitle
        ' Reboot widens and moves both buttons; every screen puts them back first.
        butcommandclear.Location = New Point(495, 20)
        butcommandclear.Size = New Size(86, 29)
        butcommanddownload.Location = New Point(588, 20)
        butcommanddownload.Size = New Size(86, 29)
        ' These two captions are written back because Reboot, Config Boot, Reset, Login Banner and
        ' Core Dump replace them with their own text.
        lblcommfiletype.Text = "File Type"
        lblcommtransmode.Text = "Transfer Mode"
    End Sub
    Private Sub proctoenable_downloadfilecontrols()
        Call procto_show_commandspanel("Download File to Controller")
        Call procto_vis_commandcontrols(True)
        ' Upload, Config Boot and Core Dump fill the two lists with their own items.
        cbocommandfiletype.Items.Clear()
        cbocommandfiletype.Items.AddRange(New Object() {"Code", "Configuration", "Signature File", "Webauth Bundle", "Vendor Device Certificate", "Vendor CA Certificate", "Login Banner"})
        ' Code is the first file type and is chosen by default.
        cbocommandfiletype.SelectedIndex = 0
        cbocommandtransfermode.Items.Clear()
        cbocommandtransfermode.Items.AddRange(New Object() {"TFTP", "FTP"})
        cbocommandtransfermode.SelectedIndex = 0
        ' Retries and timeout are written on each opening; Upload and Core Dump hide these boxes,
        ' so Download is the screen that shows them.
        txtcommandmaxretries.Text = "10"
        txtcommandtimeout.Text = "6"
        butcommandclear.Visible = True
        butcommandclear.Text = "Clear"
        butcommanddownload.Visible = True
        butcommanddownload.Text = "Download"
    End Sub
    Private Sub proctoenable_uploadfilecontrols()
        Call procto_show_commandspanel("Upload File from Controller")
        Call procto_vis_commandcontrols(True)
        cbocommandfiletype.Items.Clear()
        cbocommandfiletype.Items.AddRange(New Object() {"Configuration", "Event Log", "Message Log", "Trap Log", "Crash File", "Signature Files", "PAC", "Packet Capture"})
        cbocommandfiletype.SelectedIndex = 0
        cbocommandtransfermode.Items.Clear()
        cbocommandtransfermode.Items.AddRange(New Object() {"TFTP", "FTP"})
        cbocommandtransfermode.SelectedIndex = 0
        ' Retries and timeout belong to a download only.
        lblcommmaxretries.Visible = False
        txtcommandmaxretries.Visible = False
        lblcommtimeout.Visible = False
        txtcommandtimeout.Visible = False
        butcommandclear.Visible = True
        butcommandclear.Text = "Clear"
        butcommanddownload.Visible = True
        ' The one button serves both directions, so its caption alone tells Download from Upload.
        butcommanddownload.Text = "Upload"
    End Sub
    Private Sub proctoenable_Rebootcontrols()
        Call procto_show_commandspanel("System Reboot")
        ' All inputs are hidden first; the file type caption is then reused as the question text.
        Call procto_vis_commandcontrols(False)
        lblcommfiletype.Visible = True
        lblcommfiletype.Text = "Save the configuration before the controller reboots?"
        ' Both buttons are widened and moved left for their longer captions.
        butcommandclear.Visible = True
        butcommandclear.Text = "Save and Reboot"
        butcommandclear.Location = New Point(418, 20)
        butcommandclear.Size = New Size(120, 29)
        butcommanddownload.Visible = True
        butcommanddownload.Text = "Reboot Without Save"
        butcommanddownload.Location = New Point(544, 20)
        butcommanddownload.Size = New Size(130, 29)
    End Sub
    Private Sub proctoenable_configbootcontrols()
        Call procto_show_commandspanel("Config Boot Image")
        Call procto_vis_commandcontrols(False)
        lblcommfiletype.Visible = True
        ' The file type caption shows two fixed lines, one per image, padded so both version
        ' strings start after the same number of characters.
        lblcommfiletype.Text = "Primary Image" & Space(10) & "7.0.98.0 (default) (active)" & vbCrLf & "Backup Image" & Space(11) & "6.0.196.0"
        lblcommtransmode.Visible = True
        lblcommtransmode.Text = "Image"
        ' The transfer mode list is reused as the image choice; clearing it removes TFTP and FTP,
        ' which Download and Upload add back when they open.
        cbocommandtransfermode.Visible = True
        cbocommandtransfermode.Items.Clear()
        cbocommandtransfermode.Items.AddRange(New Object() {"Primary", "Backup"})
        cbocommandtransfermode.SelectedIndex = 0
        ' Only one button is shown, captioned Apply.
        butcommandclear.Visible = False
        butcommanddownload.Visible = True
        butcommanddownload.Text = "Apply"
    End Sub
    Private Sub proctoenable_factorydefault()
        Call procto_show_commandspanel("Reset to Factory Default")
        Call procto_vis_commandcontrols(False)
        lblcommfiletype.Visible = True
        ' The reset screen shows only a notice and the Reset button.
        lblcommfiletype.Text = "Resetting the controller erases its configuration and restores the factory defaults." & vbCrLf & "The controller then reboots."
        butcommandclear.Visible = False
        butcommanddownload.Visible = True
        butcommanddownload.Text = "Reset"
    End Sub
    Private Sub proctoenable_loginbanner()
        Call procto_show_commandspanel("Login Banner")
        Call procto_vis_commandcontrols(False)
        lblcommfiletype.Visible = True
        ' Only the Clear button is shown.
        lblcommfiletype.Text = "No login banner is set. A banner file is loaded with Download File" & vbCrLf & "(File Type Login Banner)."
        butcommandclear.Visible = True
        butcommandclear.Text = "Clear"
        butcommanddownload.Visible = False
    End Sub
    Private Sub proctoenable_coredump()
        Call procto_show_commandspanel("Core Dump")
        Call procto_vis_commandcontrols(True)
        ' The file type caption and list are reused as an on/off choice for the core dump
        ' transfer, with Disabled selected.
        lblcommfiletype.Text = "Core Dump Transfer"
        cbocommandfiletype.Items.Clear()
        cbocommandfiletype.Items.AddRange(New Object() {"Disabled", "Enabled"})
        cbocommandfiletype.SelectedIndex = 0
        ' A core dump goes to an FTP server only.
        cbocommandtransfermode.Items.Clear()
        cbocommandtransfermode.Items.Add("FTP")
        cbocommandtransfermode.SelectedIndex = 0
        ' With retries, timeout and path hidden, the IP address and file name boxes are the inputs
        ' left showing for the FTP server.
        lblcommmaxretries.Visible = False
        txtcommandmaxretries.Visible = False
        lblcommtimeout.Visible = False
        txtcommandtimeout.Visible = False
        lblcommfilepath.Visible = False
        txtcommandfilepath.Visible = False
        butcommandclear.Visible = False
        butcommanddownload.Visible = True
        butcommanddownload.Text = "Apply"
    End Sub

    ''' <summary>
    ''' Shows or hides every date, time and time zone input of panelcommsettime.
    ''' </summary>
    Private Sub procto_vis_commsettimecontrols(ByVal blnvisible As Boolean)
        ' The current time captions and both buttons are not switched here;
        ' procto_show_commsettimepanel sets them for each screen.
        lblcommdate.Visible = blnvisible
        lblcommmonth.Visible = blnvisible
        cbocommmonth.Visible = blnvisible
        lblcommday.Visible = blnvisible
        cbocommday.Visible = blnvisible
        lblcommyear.Visible = blnvisible
        txtcommyear.Visible = blnvisible
        lblcommtime.Visible = blnvisible
        lblcommhour.Visible = blnvisible
        cbocommhour.Visible = blnvisible
        lblcommminutes.Visible = blnvisible
        txtcommminutes.Visible = blnvisible
        lblcommseconds.Visible = blnvisible
        txtcommseconds.Visible = blnvisible
        lblcommtimezone.Visible = blnvisible
        lblcommdelta.Visible = blnvisible
        lblcommdeltahours.Visible = blnvisible
        txtcommdeltahours.Visible = blnvisible
        lblcommdeltamins.Visible = blnvisible
        txtcommdeltamins.Visible = blnvisible
    End Sub
    ''' <summary>
    ''' The mobility groups screen of Controller reuses panelcommsettime with other captions and
    ''' hides the current time, so the screens of this panel set them back.
    ''' </summary>
    Private Sub procto_show_commsettimepanel(ByVal strtitle As String)
        procto_vis_inviscontrols()
        panelcommsettime.Visible = True
        panelcommsettime.Location = New Point(3, 3)
        panelcommsettime.AutoScroll = True
        panelcommsettime.Dock = DockStyle.Fill
        lblcommsettime.Text = strtitle
        ' The current time captions are shown again here because Clear Reboot reuses them with
        ' other text.
        lblcommcurtime.Visible = True
        lblcommcurtime.Text = "Current Time"
        lblcommcurtime1.Visible = True
        ' The time is read once, when the screen opens, as a three-letter day and month, the day
        ' without a leading zero, 24-hour time and a four-digit year.
        lblcommcurtime1.Text = Format(Now, "ddd MMM d HH:mm:ss yyyy")
        lblcommdate.Text = "Date"
        ' Reboot In changes this caption to "Time Delay", so it is set back on every screen of
        ' this panel.
        lblcommtime.Text = "Time"
        butcommsetdatetime.Visible = True
        ' The time zone button is hidden here and shown again only by Set Time.
        butcommsettimezone.Visible = False
    End Sub
    Private Sub proctoenable_settimecontrols()
        Call procto_show_commsettimepanel("Set Time")
        Call procto_vis_commsettimecontrols(True)
        butcommsetdatetime.Text = "Set Date and Time"
        ' Set Time is the one screen with both buttons.
        butcommsettimezone.Visible = True
        butcommsettimezone.Text = "Set Timezone"
    End Sub
    Private Sub proctoenable_rebootatcontrols()
        Call procto_show_commsettimepanel("Scheduled Reboot > Reboot At")
        ' Month, day, hour and minutes give the time of the reboot.
        Call procto_vis_commsettimecontrols(True)
        ' Year, seconds and the time zone rows are hidden; month, day, hour and minutes stay
        ' shown.
        lblcommyear.Visible = False
        txtcommyear.Visible = False
        lblcommseconds.Visible = False
        txtcommseconds.Visible = False
        lblcommtimezone.Visible = False
        lblcommdelta.Visible = False
        lblcommdeltahours.Visible = False
        txtcommdeltahours.Visible = False
        lblcommdeltamins.Visible = False
        txtcommdeltamins.Visible = False
        ' The date and time button doubles as this screen's Apply.
        butcommsetdatetime.Text = "Apply"
    End Sub
    Private Sub proctoenable_rebootincontrols()
        Call procto_show_commsettimepanel("Scheduled Reboot > Reboot In")
        ' Only hours and minutes, counted from now.
        Call procto_vis_commsettimecontrols(False)
        ' The time caption is reused as "Time Delay" above the hour and minute inputs; the next
        ' screen of this panel sets it back to "Time".
        lblcommtime.Visible = True
        lblcommtime.Text = "Time Delay"
        lblcommhour.Visible = True
        cbocommhour.Visible = True
        lblcommminutes.Visible = True
        txtcommminutes.Visible = True
        butcommsetdatetime.Text = "Apply"
    End Sub
    Private Sub proctoenable_clearrebootcontrols()
        Call procto_show_commsettimepanel("Scheduled Reboot > Clear Reboot")
        Call procto_vis_commsettimecontrols(False)
        ' The current time captions are reused to show the reboot status;
        ' procto_show_commsettimepanel restores them when another screen opens.
        lblcommcurtime.Text = "Scheduled Reboot"
        lblcommcurtime1.Text = "No reboot is scheduled"
        ' The one button left shown is captioned for this screen.
        butcommsetdatetime.Text = "Clear Reboot"
    End Sub

End Class
