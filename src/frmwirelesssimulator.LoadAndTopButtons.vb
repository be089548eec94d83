' Handles form start-up and the top row of view buttons for a simulated wireless controller
' console. Each view switch runs the same steps. It sets the caption in lbldisplay, hides every
' content panel through procto_vis_inviscontrols, then shows and docks one panel. It resets that
' view's default values, clears treDevices and rebuilds the view's navigation tree on a shared
' image list. WLAN and QoS data come from the shared connection con and are filtered by the
' current question id gcurqid. The global flag gblnuserres switches the form into a read-only
' review mode.
Imports System.Data.OleDb
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the learner's QoS answer from the first active tbl_qosprofile row marked AnsCor=yes
    ''' for this question, then stores it through update_userans. The answer is the trimmed profile
    ''' name, the description and the protocol joined by '#'. For example, a name of " gold ", a
    ''' description of "Voice" and a protocol of "802.1p" give "gold#Voice#802.1p". The result is
    ''' "UA" when no row matches or when the protocol is "NA" or blank.
    ''' </summary>
    Private Sub procto_update_qosdetails()
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        Dim strprofname As String = ""
        Dim strqbrief As String = ""
        Dim strprotocol As String = ""
        Dim strres As String = ""
        cmd = New OleDbCommand("select * from tbl_qosprofile where qid=" & gcurqid & " and userstatus=yes and AnsCor =yes", con)
        rdr = cmd.ExecuteReader

        If rdr.HasRows Then
            ' Only the first matching row is read, and any further rows are ignored.
            rdr.Read()
            strprofname = rdr("qos_profname")
            strprofname = Trim(strprofname)
            strqbrief = rdr("qos_description")
            strprotocol = rdr("qos_prottype")

            ' A row with no usable protocol is stored as "UA" even though a profile name exists.
            If strprotocol <> "NA" And strprotocol <> "" Then

                strres = strprofname & "#" & strqbrief & "#" & strprotocol

            Else
                strres = "UA"
            End If

        End If
        rdr.Close()
        ' This covers the case with no rows, so update_userans never receives an empty answer from
        ' this method.
        If strres = "" Then strres = "UA"
        Call update_userans(strres)

    End Sub
    ''' <summary>
    ''' Overwrites userans on every answer row for the current question. When no row has that qid,
    ''' nothing is updated and no error is raised.
    ''' </summary>
    Private Sub update_userans(ByVal strres As String)
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand("update tbl_wirelesscontroller_qusans set userans=? where qid=" & gcurqid, con)
        ' OleDb binds parameters by position to the ? markers and ignores the name, so this must
        ' stay the only parameter in the statement.
        cmd.Parameters.AddWithValue("@userans", strres)
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Saving happens only outside review mode, and the form closes in either case.
    ''' </summary>
    Private Sub butsaveandexit_Click(sender As Object, e As EventArgs) Handles butsaveandexit.Click
        If gblnuserres = False Then Call save_wireles_simulator_ans()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The order matters here. procto_vis_inviscontrols also hides panelmonitormain, so it must run
    ''' before the Monitor panel is shown again below. Button states are settled before any view
    ''' appears.
    ''' </summary>
    Private Sub frmwirelesssimulator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call procto_endisbuttons()
        Call procto_vis_inviscontrols()
        If gblnuserres = False Then Call procto_keep_wireless_details()

        panelmonitormain.Visible = True
        panelmonitormain.Dock = DockStyle.Fill
        panelmonitormain.Location = New Point(3, 3)
        ' The Monitor view is the starting view, so its summary text and tree are built here
        ' without waiting for a button click.
        Call addcontentsto_controller_summary()
        Call add_listtomonitor_treview()
    End Sub
    ''' <summary>
    ''' Builds the Monitor navigation tree. Nodes that have children get image index 1, the right
    ''' arrow, to mark them as expandable. Leaves and childless top nodes such as Summary, Clients
    ''' and Multicast fall back to the tree default of index 0. The method only appends nodes, so
    ''' callers must clear treDevices first. At load the tree is still empty, and butmonitor_Click
    ''' clears it before calling this.
    ''' </summary>
    Private Sub add_listtomonitor_treview()
        Call adding_imageto_treeview()
        Dim nodesummary As TreeNode = treDevices.Nodes.Add("Summary")
        Dim nodeaccesspoints As TreeNode = treDevices.Nodes.Add("AccessPoints")
        Dim nodeciscocleanair As TreeNode = treDevices.Nodes.Add("Cisco CleanAir")
        Dim nodestatistics As TreeNode = treDevices.Nodes.Add("Statistics")
        Dim nodecdp As TreeNode = treDevices.Nodes.Add("CDP")
        Dim noderogues As TreeNode = treDevices.Nodes.Add("Rogues")
        Dim nodeclients As TreeNode = treDevices.Nodes.Add("Clients")
        Dim nodemulticast As TreeNode = treDevices.Nodes.Add("Multicast")
        nodeaccesspoints.ImageIndex = 1
        nodeaccesspoints.SelectedImageIndex = 1
        nodeciscocleanair.ImageIndex = 1
        nodeciscocleanair.SelectedImageIndex = 1
        nodestatistics.ImageIndex = 1
        nodestatistics.SelectedImageIndex = 1
        nodecdp.ImageIndex = 1
        nodecdp.SelectedImageIndex = 1
        noderogues.ImageIndex = 1
        noderogues.SelectedImageIndex = 1

        Dim noderadios As TreeNode = nodeaccesspoints.Nodes.Add("Radios")
        noderadios.ImageIndex = 1
        noderadios.SelectedImageIndex = 1

        ' These leaves set no image index, so they show the blank placeholder image.
        noderadios.Nodes.Add("802.11a/n")
        noderadios.Nodes.Add("802.11b/g/n")
        Dim nodecleanair1 As TreeNode = nodeciscocleanair.Nodes.Add("802.11a/n")
        nodecleanair1.ImageIndex = 1
        nodecleanair1.SelectedImageIndex = 1
        nodecleanair1.Nodes.Add("Interference Devices")
        nodecleanair1.Nodes.Add("Air Quality Report")
        Dim nodecleanair2 As TreeNode = nodeciscocleanair.Nodes.Add("802.11b/g/n")
        nodecleanair2.ImageIndex = 1
        nodecleanair2.SelectedImageIndex = 1
        nodecleanair2.Nodes.Add("Interference Devices")
        nodecleanair2.Nodes.Add("Air Quality Report")
        nodestatistics.Nodes.Add("Controller")
        nodestatistics.Nodes.Add("AP Join")
        nodestatistics.Nodes.Add("Ports")
        nodestatistics.Nodes.Add("Radius Servers")
        nodestatistics.Nodes.Add("Mobility Statistics")
        nodecdp.Nodes.Add("Interface Neighbors")
        nodecdp.Nodes.Add("AP Neighbors")
        nodecdp.Nodes.Add("Traffic Metrics")
        noderogues.Nodes.Add("Friendly APs")
        noderogues.Nodes.Add("Malicious APs")
        noderogues.Nodes.Add("Unclassified APs")
        noderogues.Nodes.Add("Rogue clients")
        noderogues.Nodes.Add("Adhoc Rogues")
        noderogues.Nodes.Add("Rogue AP ignore list")


    End Sub
    ''' <summary>
    ''' Sets up the image list that every tree builder here relies on. Index 0 is a blank bitmap,
    ''' index 1 is the right arrow and index 2 is the down arrow. The indexes are fixed by the order
    ''' in which the images are added.
    ''' </summary>
    Private Sub adding_imageto_treeview()
        ' The list is built once and kept for every later view switch.
        If treDevices.ImageList IsNot Nothing Then Exit Sub
        Dim objimglist As ImageList = New ImageList()
        ' The 1x1 bitmap goes in first so that index 0 is the blank picture. Once an ImageList is
        ' set, TreeView reserves an image slot for every node, and nodes without their own index
        ' draw this blank one.
        objimglist.Images.Add(New Bitmap(1, 1))
        ' Both pictures must sit beside the executable, since Image.FromFile throws if a file is
        ' missing.
        objimglist.Images.Add(Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "img_rightarrow.jpg")))
        objimglist.Images.Add(Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "img_downarrow.jpg")))
        treDevices.ImageList = objimglist
        ' These tree-level defaults apply to every node that does not set its own ImageIndex or
        ' SelectedImageIndex.
        treDevices.ImageIndex = 0
        treDevices.SelectedImageIndex = 0

    End Sub
    ''' <summary>
    ''' Fills the controller summary label with fixed text. It then stacks Label4 and TextBox2 under
    ''' that label with 10-pixel gaps. For example, a label with Top 20 and Height 180 puts Label4
    ''' at Top 210. If Label4 is 15 high, TextBox2 lands at Top 235. The layout follows the label's
    ''' Height at this moment, so the text must already be assigned.
    ''' </summary>
    Private Sub addcontentsto_controller_summary()
        lblcontrollersummary.Text = "Management IP Address 192.168.1.1" & vbNewLine & "Software Version 7.0" & vbNewLine & "Emergency Image version N/A" & vbNewLine & _
            "System Name Cisco_37" & vbNewLine & "Up Time 0 days,0 hours,10minutes" & vbNewLine & "Internal Temperature +45c" & vbNewLine & _
            "802.11a Network state Disabled" & vbNewLine & "802.11b/g Network state Disabled" & vbNewLine & "Local mobility group mygrp" & vbNewLine & _
            "CPU usage 0%" & vbNewLine & "Memory usage 56%"


        Label4.Left = lblcontrollersummary.Left
        Label4.Top = lblcontrollersummary.Top + lblcontrollersummary.Height + 10
        TextBox2.Left = Label4.Left
        TextBox2.Top = Label4.Top + Label4.Height + 10


    End Sub
    ''' <summary>
    ''' Sets button states from two global flags. When gblnuserres is True (review mode), Save and
    ''' Reset are disabled, the cancel button becomes "Close" and the configuration apply buttons
    ''' are disabled. The answer button is enabled exactly when gblnusercorans is True. Its text is
    ''' "View Correct Answer" in review mode and "Show Answer" otherwise. The four branches below
    ''' cover all four flag combinations.
    ''' </summary>
    Private Sub procto_endisbuttons()
        If gblnuserres = True Then
            butsaveandexit.Enabled = False
            butcancelandexit.Text = "Close"
            butreset.Enabled = False
            Call procto_enabledisablecontrollerbuttonsinresmode()

        Else
            butsaveandexit.Enabled = True
            butreset.Enabled = True
            ' The doubled ampersand displays one literal '&', because a single '&' in button text
            ' marks a mnemonic key.
            butcancelandexit.Text = "Cancel && Exit"

        End If
        ' The button is hidden first, so it appears only when gstrflashcard holds text.
        butflashcard.Visible = False
        If gstrflashcard <> "" Then butflashcard.Visible = True
        If gblnusercorans = True And gblnuserres = False Then
            butshowans.Enabled = True
            butshowans.Text = "Show Answer"
        ElseIf gblnusercorans = True And gblnuserres = True Then
            butshowans.Enabled = True
            butshowans.Text = "View Correct Answer"
        ElseIf gblnusercorans = False And gblnuserres = False Then
            butshowans.Enabled = False
            butshowans.Text = "Show Answer"
        ElseIf gblnusercorans = False And gblnuserres = True Then
            butshowans.Enabled = False
            butshowans.Text = "View Correct Answer"

        End If

    End Sub
    ''' <summary>
    ''' In review mode these buttons are disabled, so the configuration panels can still be viewed
    ''' but cannot be changed through them.
    ''' </summary>
    Private Sub procto_enabledisablecontrollerbuttonsinresmode()
        butgo.Enabled = False
        butwlansapply.Enabled = False
        butcontrollerapply.Enabled = False
        butradiusnew.Enabled = False
        butqosapply.Enabled = False
        ButcontrollerBack.Enabled = False
        butqosreset.Enabled = False

    End Sub
    ''' <summary>
    ''' Hides every content panel, the Monitor panel included, so each view switch starts with an
    ''' empty content area. A new panel added to the form must be listed here. Otherwise it stays
    ''' visible underneath or over other views.
    ''' </summary>
    Private Sub procto_vis_inviscontrols()
        tblwlans.Visible = False
        panelcontroller.Visible = False
        panelsecurity.Visible = False
        panelqosprofiles.Visible = False
        panelwlannew.Visible = False
        panelinterfaceedit.Visible = False
        panelwireless.Visible = False
        panelcommands.Visible = False
        panelradius.Visible = False
        panellocaleap.Visible = False
        panellocalnetusers.Visible = False
        panelwebauth.Visible = False
        paneltacacs.Visible = False
        panelsecuritymacfilter.Visible = False
        paneleapgeneral.Visible = False
        panelmonitor.Visible = False
        panelmanagment.Visible = False
        panelcommsettime.Visible = False
        panelmgmtserialport.Visible = False
        panelsyslog.Visible = False
        panelsnmpsyssummary.Visible = False
        panelmediastream.Visible = False
        panelpriorityorder.Visible = False
        panelappolicies.Visible = False
        panelmonitormain.Visible = False

    End Sub
    ''' <summary>
    ''' Follows the shared view-switch steps. The tree is cleared because add_listtomonitor_treview
    ''' only appends nodes.
    ''' </summary>
    Private Sub butmonitor_Click(sender As Object, e As EventArgs) Handles butmonitor.Click
        lbldisplay.Text = "Monitor"
        Call procto_vis_inviscontrols()
        panelmonitormain.Visible = True
        panelmonitormain.Dock = DockStyle.Fill
        panelmonitormain.Location = New Point(3, 3)
        treDevices.Nodes.Clear()
        Call add_listtomonitor_treview()

    End Sub

    ''' <summary>
    ''' Opens the WLANs view. It hides the PSK format controls, resets the combo defaults, ticks the
    ''' WPA2 policy and AES boxes, then fills the grid from the database. Its body matches
    ''' proctodosplay_wlans, so a change in one needs the same change in the other.
    ''' </summary>
    Private Sub butwlans_Click(sender As Object, e As EventArgs) Handles butwlans.Click
        lbldisplay.Text = "WLANs"
        Call procto_vis_inviscontrols()
        cbopskformat.Visible = False
        lblpskformat.Visible = False
        txtpskformat.Visible = False
        panelqosprofiles.Visible = False
        txtpskformat.Text = ""
        ' The defaults are set before display_wlan_details runs, because that method may overwrite
        ' cbolayer3sec and cbopreauthacl with saved layer-3 values. Swapping the order would wipe
        ' out the loaded values.
        Call procto_sel_defcombotext()
        chkwpa2policy.Checked = True
        chkwpaaes.Checked = True

        tblwlans.Visible = True
        tblwlans.Dock = DockStyle.Fill
        tblwlans.Location = New Point(3, 3)
        Call display_wlan_details()
        treDevices.Nodes.Clear()
        Call add_listtowlans_treview()

    End Sub
    ''' <summary>
    ''' Performs the same steps as the WLANs button handler in a method that takes no event
    ''' arguments, so it can be called directly from code.
    ''' </summary>
    Private Sub proctodosplay_wlans()
        lbldisplay.Text = "WLANs"
        Call procto_vis_inviscontrols()
        cbopskformat.Visible = False
        lblpskformat.Visible = False
        txtpskformat.Visible = False
        panelqosprofiles.Visible = False
        txtpskformat.Text = ""
        Call procto_sel_defcombotext()
        chkwpa2policy.Checked = True
        chkwpaaes.Checked = True

        tblwlans.Visible = True
        tblwlans.Dock = DockStyle.Fill
        tblwlans.Location = New Point(3, 3)
        Call display_wlan_details()
        treDevices.Nodes.Clear()
        Call add_listtowlans_treview()

    End Sub
    ''' <summary>
    ''' Builds the WLANs tree. It has two top nodes, each with one child, and both tops carry the
    ''' arrow image.
    ''' </summary>
    Private Sub add_listtowlans_treview()
        Call adding_imageto_treeview()
        Dim nodewlans As TreeNode = treDevices.Nodes.Add("WLANs")
        Dim nodeadvanced As TreeNode = treDevices.Nodes.Add("Advanced")

        nodeadvanced.ImageIndex = 1
        nodeadvanced.SelectedImageIndex = 1
        nodewlans.ImageIndex = 1
        nodewlans.SelectedImageIndex = 1

        Dim nodewlanslist As TreeNode = nodewlans.Nodes.Add("WLANs")
        Dim nodeapgroups As TreeNode = nodeadvanced.Nodes.Add("AP Groups")
    End Sub
    ''' <summary>
    ''' Resets the WLAN editor combos. The guarded assignments skip empty combos. The unguarded
    ''' SelectedIndex = 0 assignments require the combo to already hold at least one item, because
    ''' setting an index on an empty list throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub procto_sel_defcombotext()

        If cboauthkeymgmt.Items.Count > 0 Then cboauthkeymgmt.SelectedIndex = 0
        If cbopskformat.Items.Count > 0 Then cbopskformat.SelectedIndex = 0
        If cboradiopolicy.Items.Count > 0 Then cboradiopolicy.SelectedIndex = 0
        If cboradiopolicy.Items.Count > 0 Then cboradiopolicy.SelectedIndex = 0
        If cbointerfacegroup.Items.Count > 0 Then cboradiopolicy.SelectedIndex = 0
        ' Layer-2 security defaults to the second item in its list rather than the first.
        If cbolayer2security.Items.Count > 0 Then cbolayer2security.SelectedIndex = 1
        If cboqos.Items.Count > 0 Then cboqos.SelectedIndex = 0
        If cbowmmpolicy.Items.Count > 0 Then cbowmmpolicy.SelectedIndex = 0

        cbointerfacegroup.SelectedIndex = 0
        If cbolayer2security.Items.Count > 0 Then cbolayer2security.SelectedIndex = 1
        If cboqos.Items.Count > 0 Then cboqos.SelectedIndex = 0
        If cbowmmpolicy.Items.Count > 0 Then cbowmmpolicy.SelectedIndex = 0

        If cbolayer3sec.Items.Count > 0 Then cbolayer3sec.SelectedIndex = 0
        If cbopreauthacl.Items.Count > 0 Then cbopreauthacl.SelectedIndex = 0

        cboldapserv1.SelectedIndex = 0
        cboldapserv2.SelectedIndex = 0
        cboldapserv3.SelectedIndex = 0

        cboradiusauthserv1.SelectedIndex = 0
        cboradiusauthserv2.SelectedIndex = 0
        cboradiusauthserv3.SelectedIndex = 0

        cboradiusaccserv1.SelectedIndex = 0
        cboradiusaccserv2.SelectedIndex = 0
        cboradiusaccserv3.SelectedIndex = 0
        cbointerfacegroup.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Clears the grid and lists the learner's WLAN rows, writing six columns per row. The security
    ''' column is "[WPA+WPA2]", "[WPA]" or "[WPA2]" followed by the auth text when layer2security is
    ''' "WPA+WPA2". That choice depends on which of wpapolicy and wpa2policy are set. "None" maps to
    ''' "None", and every other combination leaves the cell empty. Layer-3 details are then loaded
    ''' for the profile name of the last row read.
    ''' </summary>
    Private Sub display_wlan_details()
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        Dim wlanid As Integer
        Dim authkeymgmt As String
        Dim layer2security As String
        Dim wpa2policy, wpapolicy, blnwlanenable As Boolean
        Dim intrindex As Integer
        Dim strprofname As String = ""
        Dim strqssid As String, strsecpolicy As String
        Dim strstatus As String = ""
        layer2security = ""
        dgwlans.Rows.Clear()
        ' Lists the learner's own saved WLAN rows for this question (AnsCor=No). When there are
        ' none, display_wlan_corans_details shows the rows marked as the correct answer instead.
        cmd = New OleDbCommand("select * from tbl_wlans where qid=" & gcurqid & " and userstatus=yes and AnsCor=No", con)
        rdr = cmd.ExecuteReader
        If rdr.HasRows Then

            ' intrindex starts at 0 and always points at the row just added. This holds only
            ' because the grid was cleared before the query.
            Do While rdr.Read()
                strsecpolicy = ""
                strprofname = rdr("wlanprofname")
                wlanid = rdr("wlanid")
                strqssid = rdr("wlanSSID")


                ' Each field must be non-null, because converting DBNull to Boolean or String
                ' raises InvalidCastException.
                blnwlanenable = rdr("wlanstatus")
                wpapolicy = rdr("wpapolicy")
                wpa2policy = rdr("wpa2policy")
                authkeymgmt = rdr("authkeymgmt")
                layer2security = rdr("layer2security")
                If blnwlanenable = True Then
                    strstatus = "Enabled"
                Else
                    strstatus = "Disabled"
                End If
                ' For example, "WPA+WPA2" with wpapolicy False, wpa2policy True and authkeymgmt
                ' "PSK" gives "[WPA2] [ Auth (PSK)]". With both policies False, no branch matches
                ' and the cell stays empty.
                If layer2security = "WPA+WPA2" And wpapolicy = True And wpa2policy = True Then
                    strsecpolicy = "[WPA+WPA2]"
                    strsecpolicy = strsecpolicy & " [ Auth (" & authkeymgmt & ")]"
                ElseIf layer2security = "WPA+WPA2" And wpapolicy = True And wpa2policy = False Then
                    strsecpolicy = "[WPA]"
                    strsecpolicy = strsecpolicy & " [ Auth (" & authkeymgmt & ")]"
                ElseIf layer2security = "WPA+WPA2" And wpapolicy = False And wpa2policy = True Then
                    strsecpolicy = "[WPA2]"
                    strsecpolicy = strsecpolicy & " [ Auth (" & authkeymgmt & ")]"
                ElseIf layer2security = "None" Then
                    strsecpolicy = "None"

                End If
                dgwlans.Rows.Add()
                dgwlans.Rows(intrindex).Cells(0).Value = wlanid
                dgwlans.Rows(intrindex).Cells(1).Value = "WLAN"
                dgwlans.Rows(intrindex).Cells(2).Value = strprofname
                dgwlans.Rows(intrindex).Cells(3).Value = strqssid
                dgwlans.Rows(intrindex).Cells(4).Value = strstatus
                dgwlans.Rows(intrindex).Cells(5).Value = strsecpolicy
                intrindex = intrindex + 1
            Loop
            ' The reader is closed before the next query runs on the same connection. Only the
            ' last row's profile name is passed on, so with several WLANs the layer-3 controls
            ' show that last WLAN's settings.
            rdr.Close()
            Call display_layer3secdetails(strprofname)

        ElseIf rdr.HasRows = False Then
            rdr.Close()
            Call display_wlan_corans_details()
        End If

    End Sub
    ''' <summary>
    ''' Copies the first tbl_layer3sec row matching this profile and question into the layer-3
    ''' controls. The two combo texts are set, along with five check box or radio button states.
    ''' When no row matches, every control keeps its earlier value, such as the defaults set by
    ''' procto_sel_defcombotext.
    ''' </summary>
    Private Sub display_layer3secdetails(ByVal strtmpprofname As String)
        Dim cmd1 As OleDbCommand
        Dim rdr1 As OleDbDataReader
        cmd1 = New OleDbCommand("select * from tbl_layer3sec where wlanprofname=? and Qid=" & gcurqid, con)
        ' The profile name is bound to the single ? marker, while the question id is concatenated
        ' into the SQL text.
        cmd1.Parameters.AddWithValue("@wlanprofname", strtmpprofname)
        rdr1 = cmd1.ExecuteReader
        If rdr1.HasRows Then
            rdr1.Read()
            cbolayer3sec.Text = rdr1("layer3sec")
            Dim webpolicy As Boolean = rdr1("webpolicy")
            If webpolicy = True Then
                chkwebpolicy.Checked = True
            Else
                chkwebpolicy.Checked = False
            End If
            Dim layer3authentication As Boolean = rdr1("layer3authentication")
            If layer3authentication = True Then
                ' The four radio buttons are each set from their own column. If they share a
                ' container, checking one unchecks the others, so among the True values the one
                ' set last stays checked.
                rdolayer3authentication.Checked = True
            Else
                rdolayer3authentication.Checked = False
            End If
            Dim layer3passthrough As Boolean = rdr1("layer3passthrough")
            If layer3passthrough = True Then
                rdolayer3passthrough.Checked = True
            Else
                rdolayer3passthrough.Checked = False
            End If
            Dim layer3condwebrequest As Boolean = rdr1("layer3condwebrequest")
            If layer3condwebrequest = True Then
                rdoconditionalwebreq.Checked = True
            Else
                rdoconditionalwebreq.Checked = False
            End If
            Dim layer3splashwebrequest As Boolean = rdr1("layer3splashwebrequest")
            If layer3splashwebrequest = True Then
                rdosplashwebreq.Checked = True
            Else
                rdosplashwebreq.Checked = False
            End If
            cbopreauthacl.Text = rdr1("preauthacl")
            Dim overrideglobalconfig As Boolean = rdr1("overrideglobalconfig")
            If overrideglobalconfig = True Then
                chkoverrideglobalconfig.Checked = True
            Else
                chkoverrideglobalconfig.Checked = False
            End If

        End If
        rdr1.Close()

    End Sub
    ''' <summary>
    ''' Uses the same row mapping as display_wlan_details but reads the rows marked as the correct
    ''' answer. It loops without a HasRows check, so an empty result leaves the grid empty. In that
    ''' case display_layer3secdetails is called with strprofname still empty.
    ''' </summary>
    Private Sub display_wlan_corans_details()
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        Dim wlanid As Integer
        Dim authkeymgmt As String
        Dim layer2security As String
        Dim wpa2policy, wpapolicy, blnwlanenable As Boolean
        Dim intrindex As Integer
        Dim strprofname As String = ""
        Dim strqssid As String, strsecpolicy As String
        Dim strstatus As String = ""
        layer2security = ""
        dgwlans.Rows.Clear()
        cmd = New OleDbCommand("select * from tbl_wlans where qid=" & gcurqid & " and userstatus=yes and AnsCor=yes", con)
        rdr = cmd.ExecuteReader
        Do While rdr.Read()
            strsecpolicy = ""
            strprofname = rdr("wlanprofname")
            wlanid = rdr("wlanid")
            strqssid = rdr("wlanSSID")
            blnwlanenable = rdr("wlanstatus")
            wpapolicy = rdr("wpapolicy")
            wpa2policy = rdr("wpa2policy")
            authkeymgmt = rdr("authkeymgmt")
            layer2security = rdr("layer2security")
            If blnwlanenable = True Then
                strstatus = "Enabled"
            Else
                strstatus = "Disabled"
            End If
            If layer2security = "WPA+WPA2" And wpapolicy = True And wpa2policy = True Then
                strsecpolicy = "[WPA+WPA2]"
                strsecpolicy = strsecpolicy & " [ Auth (" & authkeymgmt & ")]"
            ElseIf layer2security = "WPA+WPA2" And wpapolicy = True And wpa2policy = False Then
                strsecpolicy = "[WPA]"
                strsecpolicy = strsecpolicy & " [ Auth (" & authkeymgmt & ")]"
            ElseIf layer2security = "WPA+WPA2" And wpapolicy = False And wpa2policy = True Then
                strsecpolicy = "[WPA2]"
                strsecpolicy = strsecpolicy & " [ Auth (" & authkeymgmt & ")]"
            ElseIf layer2security = "None" Then
                strsecpolicy = "None"

            End If
            dgwlans.Rows.Add()
            dgwlans.Rows(intrindex).Cells(0).Value = wlanid
            dgwlans.Rows(intrindex).Cells(1).Value = "WLAN"
            dgwlans.Rows(intrindex).Cells(2).Value = strprofname
            dgwlans.Rows(intrindex).Cells(3).Value = strqssid
            dgwlans.Rows(intrindex).Cells(4).Value = strstatus
            dgwlans.Rows(intrindex).Cells(5).Value = strsecpolicy
            intrindex = intrindex + 1
        Loop
        rdr.Close()
        Call display_layer3secdetails(strprofname)
    End Sub
    ''' <summary>
    ''' Opens the Controller view on its General page. The panel scrolls because the General
    ''' controls can overflow it. The interface grid and the Back and Apply buttons are hidden on
    ''' this page.
    ''' </summary>
    Private Sub butcontroller_Click(sender As Object, e As EventArgs) Handles butcontroller.Click
        lbldisplay.Text = "Controller"

        Call procto_vis_inviscontrols()
        panelcontroller.Visible = True
        panelcontroller.Location = New Point(3, 3)
        panelcontroller.Dock = DockStyle.Fill
        panelcontroller.AutoScroll = True
        lblcontrollergeneral.Text = "General"
        Call procto_visible_controlercontrols()
        dgcontrollerinterface.Visible = False
        ButcontrollerBack.Visible = False
        butcontrollerapply.Visible = False
        Call procto_sel_defcombotext_forcontroller()
        treDevices.Nodes.Clear()
        Call add_contollerlistto_treeview()
    End Sub
    ''' <summary>
    ''' Resets the controller General fields. Combos go to their first item, and each of these
    ''' combos must already contain items. The proxy port box is set to 0, and the idle and ARP
    ''' timeout boxes are set to 300.
    ''' </summary>
    Private Sub procto_sel_defcombotext_forcontroller()
        cboflowcontrolmode.SelectedIndex = 0
        cbobroadcastforwarding.SelectedIndex = 0
        cboapmulticastmode.SelectedIndex = 0
        cboapfallback.SelectedIndex = 0
        cbofastssidchange.SelectedIndex = 0
        cbointeditaclname.SelectedIndex = 0
        cbowebauthproxyredmode.SelectedIndex = 0
        cbowebradiusauth.SelectedIndex = 0
        txtwebauthproxyredport.Text = "0"
        txtapmulticastmode.Text = "0.0.0.0"
        txtuseridletimeout.Text = "300"
        txtarptimeout.Text = "300"

    End Sub
    ''' <summary>
    ''' Makes every General-page control visible, so the page is complete each time the Controller
    ''' button is pressed.
    ''' </summary>
    Private Sub procto_visible_controlercontrols()
        lblcontrollername.Visible = True
        txtcontrollernmae.Visible = True
        lblflowcontrolmode.Visible = True
        cboflowcontrolmode.Visible = True
        lblcontrollerbroadcast.Visible = True
        cbobroadcastforwarding.Visible = True
        lblmulticastmode.Visible = True
        cboapmulticastmode.Visible = True
        txtapmulticastmode.Visible = True
        lblapmulticastgroupadd.Visible = True
        lblapfallback.Visible = True
        cboapfallback.Visible = True
        lblfastssidchange.Visible = True
        cbofastssidchange.Visible = True
        lbldefmobilitydomname.Visible = True
        txtdefmobdomname.Visible = True
        lblrfgroupname.Visible = True
        txtrfgroupname.Visible = True
        lbluserideltimeout.Visible = True
        txtuseridletimeout.Visible = True
        lblarptimeout.Visible = True
        txtarptimeout.Visible = True
        lblwebradiusauthentication.Visible = True
        cbowebradiusauth.Visible = True
        lblopenv.Visible = True
        lblcommercial.Visible = True
        lblinttempalarm.Visible = True
        lblinttempalarm1.Visible = True
        lblwebauthproxyredmode.Visible = True
        cbowebauthproxyredmode.Visible = True
        lblwebauthproxyredport.Visible = True
        txtwebauthproxyredport.Visible = True

    End Sub
    ''' <summary>
    ''' Builds the Controller tree. Top nodes with children get the arrow image, and childless top
    ''' nodes keep the blank default.
    ''' </summary>
    Private Sub add_contollerlistto_treeview()
        Call adding_imageto_treeview()
        Dim nodegeneral As TreeNode = treDevices.Nodes.Add("General")
        Dim nodeinventory As TreeNode = treDevices.Nodes.Add("Inventory")
        Dim nodeinterface As TreeNode = treDevices.Nodes.Add("Interfaces")
        Dim nodeinterfacegroup As TreeNode = treDevices.Nodes.Add("Interface Groups")
        Dim nodemulticast As TreeNode = treDevices.Nodes.Add("Multicast")
        Dim nodedhcp As TreeNode = treDevices.Nodes.Add("Internal DHCP server")
        nodedhcp.Nodes.Add("DHCP Scope")
        nodedhcp.Nodes.Add("DHCP Allocated leases")
        nodedhcp.ImageIndex = 1
        nodedhcp.SelectedImageIndex = 1
        Dim nodemobmgmt As TreeNode = treDevices.Nodes.Add("Mobility Management")
        nodemobmgmt.ImageIndex = 1
        nodemobmgmt.SelectedImageIndex = 1
        nodemobmgmt.Nodes.Add("Mobility Groups")
        nodemobmgmt.Nodes.Add("Mobility Anchor config")
        nodemobmgmt.Nodes.Add("Multicast Messaging")
        Dim nodeports As TreeNode = treDevices.Nodes.Add("Ports")
        Dim nodentp As TreeNode = treDevices.Nodes.Add("NTP")
        nodentp.ImageIndex = 1
        nodentp.SelectedImageIndex = 1
        nodentp.Nodes.Add("Server")
        nodentp.Nodes.Add("Keys")
        Dim nodecdp As TreeNode = treDevices.Nodes.Add("CDP")
        nodecdp.ImageIndex = 1
        nodecdp.SelectedImageIndex = 1
        nodecdp.Nodes.Add("Controller Configuration")
        Dim nodeadvanced As TreeNode = treDevices.Nodes.Add("Advanced")
        nodeadvanced.ImageIndex = 1
        nodeadvanced.SelectedImageIndex = 1
        nodeadvanced.Nodes.Add("DHCP")
        nodeadvanced.Nodes.Add("Master Controller Mode")

    End Sub
    ''' <summary>
    ''' Opens the Wireless view on its All APs listing. The timers box and the global assignment
    ''' labels are hidden because they do not belong to that listing.
    ''' </summary>
    Private Sub butwireless_Click(sender As Object, e As EventArgs) Handles butwireless.Click
        lbldisplay.Text = "Wireless"


        Call procto_vis_inviscontrols()
        panelwireless.Visible = True
        panelwireless.Location = New Point(3, 3)
        panelwireless.Dock = DockStyle.Fill
        panelwireless.AutoScroll = True
        lblwirelessallaps.Text = "All APs"
        lblwirelesscurfilter.Visible = True
        lblwirelessnumofaps.Visible = True
        dgwirelssallaps.Visible = True
        lblwirelesschangefilter.Visible = True
        lblwirelessclearfilter.Visible = True
        lblwirelessentries.Visible = True
        txtwirelesstimers.Visible = False
        ' The run of spaces pads the filter value away from its caption within the one label.
        lblwirelesscurfilter.Text = "Current Filter              None"
        lblwirelessglobalassignment.Visible = False
        lblwirelessgn.Visible = False
        lblwirelessan.Visible = False

        treDevices.Nodes.Clear()
        Call add_wirelesslistto_treeview()
    End Sub
    ''' <summary>
    ''' Builds the Wireless tree in the same way as the other tree builders. Mesh and Global
    ''' Configuration are grayed out and tagged "Disablenode". TreeNode has no Enabled property, so
    ''' the gray color only changes their look, and the Tag string is what any node-handling code
    ''' has to test.
    ''' </summary>
    Private Sub add_wirelesslistto_treeview()
        Call adding_imageto_treeview()

        Dim nodeaccesspoints As TreeNode = treDevices.Nodes.Add("Access Points")
        Dim nodeadvaced As TreeNode = treDevices.Nodes.Add("Advanced")
        Dim nodemesh As TreeNode = treDevices.Nodes.Add("Mesh")
        Dim nodehreapgroups As TreeNode = treDevices.Nodes.Add("HREAP Groups")
        Dim nodemediastream As TreeNode = treDevices.Nodes.Add("Media Stream")
        Dim nodecountry As TreeNode = treDevices.Nodes.Add("Country")
        Dim nodetimers As TreeNode = treDevices.Nodes.Add("Timers")
        Dim nodeQOS As TreeNode = treDevices.Nodes.Add("QoS")

        nodeaccesspoints.ImageIndex = 1
        nodeaccesspoints.SelectedImageIndex = 1
        nodeaccesspoints.Nodes.Add("All APs")
        Dim noderadios As TreeNode = nodeaccesspoints.Nodes.Add("Radios")
        noderadios.ImageIndex = 1
        noderadios.SelectedImageIndex = 1
        noderadios.Nodes.Add("802.11a/n")
        noderadios.Nodes.Add("802.11b/g/n")
        Dim nodeglobalcfg As TreeNode = noderadios.Nodes.Add("Global Configuration")
        nodeadvaced.ImageIndex = 1
        nodeadvaced.SelectedImageIndex = 1
        nodeadvaced.Nodes.Add("Load Balancing")
        nodeadvaced.Nodes.Add("Band Select")
        nodeadvaced.Nodes.Add("Preferred calls")
        nodemediastream.ImageIndex = 1
        nodemediastream.SelectedImageIndex = 1
        nodemediastream.Nodes.Add("General")
        nodemediastream.Nodes.Add("Streams")
        nodeQOS.ImageIndex = 1
        nodeQOS.SelectedImageIndex = 1
        nodeQOS.Nodes.Add("Profiles")

        ' ForeColor alone does not block selection, so the Tag is the only marker that code can
        ' read back.
        nodemesh.Tag = "Disablenode"
        nodemesh.ForeColor = Color.DarkGray


        nodeglobalcfg.Tag = "Disablenode"
        nodeglobalcfg.ForeColor = Color.DarkGray

    End Sub

End Class
