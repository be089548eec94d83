' Switches the form's main content area between the simulator's screens: management, monitor,
' security, local EAP, local net users, controller, wireless, RADIUS, web authentication and QoS.
' Nearly every screen method first calls procto_vis_inviscontrols and then shows one panel docked
' to fill the area. It then sets captions and toggles the sub-controls that the screen shares with
' sibling views of the same panel. The security, controller, wireless and web authentication
' panels are each reused by more than one method, so each of these methods must set every control
' it depends on, whichever view came before. The controller-interface and QoS lists are read
' through the shared OleDb connection con, filtered by gcurqid, into grids that are cleared first.
Imports System.Data.OleDb

Partial Public Class frmwirelesssimulator
    Inherits Form


    ''' <summary>
    ''' Reuses the security panel for the management summary. It hides the entry-count text box and
    ''' the extra count labels that the security General view shows, and puts a fixed multi-line
    ''' status text into lblsecmax.
    ''' </summary>
    Private Sub displaymanagement_summary()
        lbldisplay.Text = "Management"
        Call procto_vis_inviscontrols()
        panelsecurity.Visible = True
        panelsecurity.Location = New Point(3, 3)
        panelsecurity.Dock = DockStyle.Fill
        txtsecmaxdatabaseentries.Visible = False
        lblsecmax.Visible = True
        lblnumofentries.Visible = True
        lblnoofentries.Visible = False
        lblseccurmax.Visible = False
        lblsecgeneral.Text = "Summary"
        ' The text is constant, and tabs line up the values. None of it is read from the database.
        lblsecmax.Text = "SNMP Protocols" & vbTab & "v1:Disabled v2c:Enabled  v3:Enabled  " & vbNewLine & "Syslog Disabled" _
            & vbNewLine & "HTTP Mode Disabled" & vbNewLine & "HTTPS Mode Enabled" & vbNewLine & "New Telnet Sessions Allowed" & vbNewLine & "New SSH Sessions Allowed" & vbTab & "Yes" & vbNewLine & "Management via Wireless Disabled"

        ' Clearing first means the nodes added by add_managementlist_totreeview replace whatever
        ' tree the previous screen left, rather than adding to it.
        treDevices.Nodes.Clear()
        Call add_managementlist_totreeview()
    End Sub
    ''' <summary>
    ''' Shows the monitor panel and rebuilds the left tree with the monitor list, clearing it first
    ''' as the management screen does.
    ''' </summary>
    Private Sub procto_displaymonitorsummary()
        lbldisplay.Text = "Monitor"
        Call procto_vis_inviscontrols()
        panelmonitormain.Visible = True
        panelmonitormain.Dock = DockStyle.Fill
        panelmonitormain.Location = New Point(3, 3)
        treDevices.Nodes.Clear()
        Call add_listtomonitor_treview()
    End Sub
    ''' <summary>
    ''' Shares panelsecurity with the management summary. It turns back on every control that the
    ''' summary hides and restores the caption texts, so the panel looks right whichever of the two
    ''' views was shown last.
    ''' </summary>
    Private Sub procto_fetchsecurity_generaldetails()
        lbldisplay.Text = "Security"
        Call procto_vis_inviscontrols()
        panelsecurity.Visible = True
        panelsecurity.Location = New Point(3, 3)
        panelsecurity.Dock = DockStyle.Fill
        lblsecgeneral.Text = "General"
        lblsecmax.Text = ""
        lblsecmax.Text = "Maximum Local Database entries (on next reboot)"
        txtsecmaxdatabaseentries.Visible = True
        lblsecmax.Visible = True
        lblnumofentries.Visible = True
        lblseccurmax.Visible = True
        lblnoofentries.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the local EAP list. It hides the edit sub-panel paneleap1 and the profile-name fields,
    ''' then loads the rows through fetch_localeapdetails after the layout is set.
    ''' </summary>
    Private Sub proctofetch_localeapdetails()
        Call procto_vis_inviscontrols()
        paneleap1.Visible = False
        panellocaleap.Visible = True
        lbleapprofname.Visible = False
        txteapprofname.Visible = False
        ' The New and Edit screens hide the list and change the caption; the list puts them back.
        lbllocaleap.Text = "Local EAP Profiles"
        dglocaleap.Visible = True
        butlocaleapnew.Visible = True
        panellocaleap.Dock = DockStyle.Fill
        panellocaleap.Location = New Point(3, 3)
        Call fetch_localeapdetails()
    End Sub
    ''' <summary>
    ''' Returns the local net users panel to its list state: the sub-panel panellocalnetusers1 is
    ''' hidden, and the caption, grid and New button are restored before the rows are loaded.
    ''' </summary>
    Private Sub proctofetch_localnetusers()
        Call procto_vis_inviscontrols()
        panellocalnetusers1.Visible = False
        lbllocalnetusers.Text = "Local Net Users"
        dglocalnetusers.Visible = True
        butlocnetusernew.Visible = True
        panellocalnetusers.Visible = True
        panellocalnetusers.Dock = DockStyle.Fill
        panellocalnetusers.Location = New Point(3, 3)
        Call fetch_localnetusersdetails()
    End Sub

    ''' <summary>
    ''' General view of the controller panel. procto_visible_controlercontrols shows the general
    ''' fields, and the interface grid and the Back and Apply buttons are then hidden. This is the
    ''' reverse of procto_enable_controller_controls, which uses the same panel for the Interfaces
    ''' list.
    ''' </summary>
    Private Sub procto_fetch_controllergeneraldetails()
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
    End Sub

    ''' <summary>
    ''' All APs view of the wireless panel. It shows the AP grid and the filter labels, and hides
    ''' the timers box and both radio header labels that the other wireless views use.
    ''' </summary>
    Private Sub procto_fetch_accesspoints_nodes()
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
        lblwirelesscurfilter.Text = "Current Filter              None"
        lblwirelessglobalassignment.Visible = False
        lblwirelessgn.Visible = False
        lblwirelessan.Visible = False
    End Sub
    ''' <summary>
    ''' Timers view of the same wireless panel. lblwirelesscurfilter is reused as the caption of the
    ''' timeout field, and everything belonging to the AP list is hidden.
    ''' </summary>
    Private Sub procto_fetch_accesspoints_timernodes()
        Call procto_vis_inviscontrols()
        panelwireless.Visible = True
        panelwireless.Location = New Point(3, 3)
        panelwireless.Dock = DockStyle.Fill
        panelwireless.AutoScroll = True
        lblwirelessallaps.Text = "Timers"
        lblwirelesscurfilter.Visible = True
        lblwirelessnumofaps.Visible = False
        dgwirelssallaps.Visible = False
        lblwirelesschangefilter.Visible = False
        lblwirelessclearfilter.Visible = False
        lblwirelessentries.Visible = False
        txtwirelesstimers.Visible = True
        lblwirelessglobalassignment.Visible = False
        lblwirelessgn.Visible = False
        lblwirelessan.Visible = False
        lblwirelesscurfilter.Text = "802.11 Authentication Response Timeout (seconds)"
        ' The text box goes on the caption's row, 5 px past its right edge. For example, a caption
        ' at Left 11 with Width 300 puts the box at Left 316.
        txtwirelesstimers.Top = lblwirelesscurfilter.Top
        txtwirelesstimers.Left = lblwirelesscurfilter.Left + lblwirelesscurfilter.Width + 5
    End Sub

    ''' <summary>
    ''' stracctext chooses the band: "an" or "gn". Any other value leaves the caption and both
    ''' header labels as they were, and only the common part at the end runs.
    ''' </summary>
    Private Sub procto_fetch_accesspoints_radios(ByVal stracctext As String)

        If stracctext = "an" Then
            lblwirelessallaps.Text = "802.11a/n Radios"
            lblwirelessgn.Visible = False
            lblwirelessan.Visible = True
            lblwirelessan.Location = New Point(11, 116)
            ' A monospaced font is needed because the column headers are lined up by counting
            ' spaces in the text.
            lblwirelessan.Font = New Font("Courier New", 10, FontStyle.Regular)
            lblwirelessan.Text = "AP      Radio   Base Radio  Sub  Operational  Load    Radio   Noise   Interference  Coverage  Clean Air Admin  Clean Air Oper  " & vbNewLine & _
            "Name    Slot#   MAC         Band Status       Profile Role    Profile Profile       Profile   Status           Status          " & vbNewLine & _
            "-------------------------------------------------------------------------------------------------------------------------------"
            lblwirelessglobalassignment.Visible = True

            ' The global assignment label is stacked 10 px under the header label. With Top 116
            ' and a header Height of 50, it lands at Top 176.
            lblwirelessglobalassignment.Top = lblwirelessan.Top + lblwirelessan.Height + 10
            lblwirelessglobalassignment.Left = lblwirelessan.Left

        ElseIf stracctext = "gn" Then
            lblwirelessallaps.Text = "802.11b/g/n Radios"
            lblwirelessgn.Visible = True
            lblwirelessgn.Location = New Point(11, 116)
            lblwirelessgn.Font = New Font("Courier New", 10, FontStyle.Regular)
            lblwirelessgn.Text = "AP      Radio   Base Radio  Operational  Load    Noise   Interference  Coverage  Clean Air Admin  Clean Air Oper  " & vbNewLine & _
            "Name    Slot#   MAC         Status       Profile Profile Profile       Profile   Status           Status          " & vbNewLine & _
            "---------------------------------------------------------------------------------------------------------------------"
            lblwirelessan.Visible = False

            lblwirelessglobalassignment.Visible = True
            lblwirelessglobalassignment.Top = lblwirelessgn.Top + lblwirelessgn.Height + 10
            lblwirelessglobalassignment.Left = lblwirelessgn.Left

        End If

        ' Both bands share this part. The AP grid stays hidden because the radio table is drawn as
        ' label text, while the filter labels stay visible.
        Call procto_vis_inviscontrols()
        panelwireless.Visible = True
        panelwireless.Location = New Point(3, 3)
        panelwireless.Dock = DockStyle.Fill
        panelwireless.AutoScroll = True
        lblwirelesscurfilter.Visible = True
        lblwirelessnumofaps.Visible = False
        dgwirelssallaps.Visible = False
        lblwirelesschangefilter.Visible = True
        lblwirelessclearfilter.Visible = True
        lblwirelessentries.Visible = True
        txtwirelesstimers.Visible = False
        lblwirelesscurfilter.Text = "Current Filter              None"
    End Sub

    ''' <summary>
    ''' Shows the RADIUS server view and explicitly hides each other top-level panel. SelectedIndex
    ''' 0 and 1 need at least one and two items in those combo boxes, or the assignment throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub procto_enable_radius_server_controls()
        Call procto_vis_inviscontrols()
        panelradius.Visible = True
        panelradius.Location = New Point(3, 3)
        panelradius.Dock = DockStyle.Fill
        tblwlans.Visible = False
        panelmonitormain.Visible = False
        panelcontroller.Visible = False

        panelsecurity.Visible = False
        panelqosprofiles.Visible = False
        panelwlannew.Visible = False
        panelinterfaceedit.Visible = False
        panelwireless.Visible = False
        panelcommands.Visible = False
        panellocaleap.Visible = False
        panellocalnetusers.Visible = False
        panelwebauth.Visible = False
        paneltacacs.Visible = False
        panelcommsettime.Visible = False
        panelmgmtserialport.Visible = False
        panelmediastream.Visible = False
        panelsyslog.Visible = False
        panelsnmpsyssummary.Visible = False
        panelpriorityorder.Visible = False
        panelappolicies.Visible = False
        cbostationidtype.SelectedIndex = 0
        cbomacdelimeter.SelectedIndex = 1
        Call procto_visible_radiuscontrols()
    End Sub
    ''' <summary>
    ''' Like the server view, this starts from the shared reset, so no panel of an earlier screen
    ''' stays over the accounting list.
    ''' </summary>
    Private Sub procto_enable_radius_serveracc_controls()
        Call procto_vis_inviscontrols()
        panelradius.Visible = True
        panelradius.Location = New Point(3, 3)
        panelradius.Dock = DockStyle.Fill
        tblwlans.Visible = False
        panelmonitormain.Visible = False
        panelcontroller.Visible = False
        panelsecurity.Visible = False
        panelqosprofiles.Visible = False
        panelwlannew.Visible = False
        panelinterfaceedit.Visible = False
        panelwireless.Visible = False
        panelcommands.Visible = False
        panellocaleap.Visible = False
        panellocalnetusers.Visible = False
        panelwebauth.Visible = False

        ' The same combo defaults as in the server view are applied, so cbomacdelimeter again
        ' needs at least two items.
        Call procto_visible_radiusacccontrols()
        cbostationidtype.SelectedIndex = 0
        cbomacdelimeter.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' strwebtext chooses one of three layouts of one shared panel: "weblogin", "certificate" or
    ''' "fallback". Controls are relabeled per mode; for example, butwebauthpreview reads "Apply" in
    ''' the certificate and fallback modes, and lblredirecturl reads "Username" in fallback. Any
    ''' other value only shows the panel.
    ''' </summary>
    Private Sub procto_enable_webloginpage(ByVal strwebtext As String)
        Call procto_vis_inviscontrols()
        panelwebauth.Visible = True
        panelwebauth.Location = New Point(3, 3)
        panelwebauth.Dock = DockStyle.Fill
        If strwebtext = "weblogin" Then
            lblwebloginpage.Text = "Web Login Page"
            lblwebauthtype.Text = "Web Authentication Type"
            lblredirecturl.Text = "Redirect URL after Login"
            lblwebauthtype.Font = New Font("Times New Roman", 10, FontStyle.Regular)
            txtwebcertificatetext.Visible = False
            lblcontcertificate.Visible = False
            chksslcertificate.Visible = False
            butwebauthpreview.Text = "Preview"
            butwebauthapply.Text = "Apply"
            butwebauthapply.Visible = True
            butwebauthapply.Size = New Size(86, 29)
            ' The fallback mode makes this box read-only, so the login view must clear that flag
            ' again.
            txtredirecturl.ReadOnly = False

            ' The combo is rebuilt on each visit because the fallback mode fills it with different
            ' items. Without Clear, the items from both modes would pile up.
            cbowebauthtype.Items.Clear()
            cbowebauthtype.Items.Add("Internal (Default)")
            cbowebauthtype.Items.Add("Customized(downloaded)")
            cbowebauthtype.Items.Add("External (Redirect to external server)")
            cbowebauthtype.SelectedIndex = 0
            ' Re-shows the login-page controls that the certificate mode hides and hides the
            ' fallback interval row.
            Call procto_viswebauthcontrols()
        ElseIf strwebtext = "certificate" Then
            lblwebloginpage.Text = "Web Authentication Certificate"
            lblwebauthtype.Text = "Current Certificate"
            lblwebauthtype.Font = New Font("Times New Roman", 12, FontStyle.Regular)
            txtwebcertificatetext.Visible = True
            txtwebcertificatetext.BorderStyle = BorderStyle.None
            txtwebcertificatetext.Size = New Size(514, 240)
            txtwebcertificatetext.Location = New Point(18, 85)
            chksslcertificate.Visible = True
            ' The controls are stacked 10 px apart under the certificate box: 85 + 240 + 10 puts
            ' the check box at Top 335, and the label below it goes at 335 plus the check box
            ' height plus 10.
            chksslcertificate.Top = txtwebcertificatetext.Top + txtwebcertificatetext.Height + 10
            chksslcertificate.Left = txtwebcertificatetext.Left
            lblcontcertificate.Visible = True
            lblcontcertificate.Left = chksslcertificate.Left
            lblcontcertificate.Top = chksslcertificate.Top + chksslcertificate.Height + 10
            butwebauthpreview.Text = "Apply"
            butwebauthapply.Visible = True
            butwebauthapply.Text = "Regenerate Certificate"
            butwebauthapply.Size = New Size(133, 29)
            Call procto_inviswebauthcontrols()
        ElseIf strwebtext = "fallback" Then
            lblwebloginpage.Text = "RADIUS > Fallback Parameters"
            lblwebauthtype.Text = "Fallback Mode"
            lblredirecturl.Text = "Username"
            lblredirecturl.Visible = True
            txtredirecturl.Visible = True
            lblwebauthtype.Font = New Font("Times New Roman", 10, FontStyle.Regular)
            txtredirecturl.Text = ""
            txtredirecturl.ReadOnly = True

            lblfallbackinterval.Visible = True
            ' The interval row goes under the username row: its label aligns with the username
            ' label and its text box with txtredirecturl.
            lblfallbackinterval.Left = lblredirecturl.Left
            lblfallbackinterval.Top = lblredirecturl.Top + lblredirecturl.Height + 10
            txtfallbackinterval.Visible = True
            txtfallbackinterval.Top = lblfallbackinterval.Top
            txtfallbackinterval.Left = txtredirecturl.Left

            cbowebauthtype.Items.Clear()
            cbowebauthtype.Items.Add("off")
            cbowebauthtype.Items.Add("passive")
            cbowebauthtype.Items.Add("active")

            butwebauthpreview.Text = "Apply"
            cbowebauthtype.Visible = True
            cbowebauthtype.SelectedIndex = 0
            butwebauthapply.Visible = False
            ' Login-page controls are hidden one by one here, not through
            ' procto_inviswebauthcontrols, because that routine would also hide the mode combo and
            ' the username row that this view uses.
            lblloginsuccpagetype.Visible = False
            lblciscologo.Visible = False
            rdowebauthshow.Visible = False
            rdowebauthhide.Visible = False
            lblwebauthheadline.Visible = False
            lblwebauthmessage.Visible = False
            lblwebauthmessage1.Visible = False
            lblwebauthwelcome.Visible = False
            chksslcertificate.Visible = False
            lblcontcertificate.Visible = False
            txtwebcertificatetext.Visible = False
        End If

    End Sub

    Private Sub procto_viswebauthcontrols()
        cbowebauthtype.Visible = True
        lblredirecturl.Visible = True
        txtredirecturl.Visible = True
        lblloginsuccpagetype.Visible = True
        lblciscologo.Visible = True
        rdowebauthshow.Visible = True
        rdowebauthhide.Visible = True
        lblwebauthheadline.Visible = True
        lblwebauthmessage.Visible = True
        lblwebauthmessage1.Visible = True
        lblwebauthwelcome.Visible = True
        lblfallbackinterval.Visible = False
        txtfallbackinterval.Visible = False

    End Sub
    ''' <summary>
    ''' Used by the certificate mode. It hides every login-page and fallback control, including the
    ''' mode combo.
    ''' </summary>
    Private Sub procto_inviswebauthcontrols()
        cbowebauthtype.Visible = False
        lblredirecturl.Visible = False
        txtredirecturl.Visible = False
        lblloginsuccpagetype.Visible = False
        lblciscologo.Visible = False
        rdowebauthshow.Visible = False
        rdowebauthhide.Visible = False
        lblwebauthheadline.Visible = False
        lblwebauthmessage.Visible = False
        lblwebauthmessage1.Visible = False
        lblwebauthwelcome.Visible = False
        lblfallbackinterval.Visible = False
        txtfallbackinterval.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the Interfaces grid with the current user's rows, where userstatus is the Access true
    ''' literal. The positional "?" parameter takes gcurqid. con must already be open, since the
    ''' method never opens it.
    ''' </summary>
    Private Sub display_controller_interface_details()
        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim reader As OleDbDataReader
        Dim strip As String = ""
        ' The grid is emptied first, so i, counting from 0, always matches the index of the row
        ' that Rows.Add just appended.
        dgcontrollerinterface.Rows.Clear()

        cmd = New OleDbCommand("select * from tbl_controller_interfacedetails where qid=? and userstatus=yes", con)
        cmd.Parameters.AddWithValue("?", gcurqid)
        reader = cmd.ExecuteReader
        Do While reader.Read
            dgcontrollerinterface.Rows.Add()
            dgcontrollerinterface.Rows(i).Cells(0).Value = reader.Item("int_name")
            dgcontrollerinterface.Rows(i).Cells(1).Value = reader.Item("vlan_identifier")
            ' CStr throws on a DBNull, so ip_add must hold a value. The stored "NA" is shown as
            ' 0.0.0.0.
            strip = CStr(reader.Item("ip_add"))
            If strip = "NA" Then
                strip = "0.0.0.0"
            End If
            dgcontrollerinterface.Rows(i).Cells(2).Value = strip
            ' The type column is always "Static". It is not read from the table.
            dgcontrollerinterface.Rows(i).Cells(3).Value = "Static"
            i = i + 1
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Interfaces view of the controller panel. The grid is placed 15 px under the caption, and
    ''' vis_inviscontroller_controls then hides the General fields.
    ''' </summary>
    Private Sub procto_enable_controller_controls()
        Call procto_vis_inviscontrols()
        lbldisplay.Text = "Controller"
        panelcontroller.Visible = True
        panelcontroller.Location = New Point(3, 3)
        panelcontroller.Dock = DockStyle.Fill
        panelcontroller.AutoScroll = True
        lblcontrollergeneral.Text = "Interfaces"
        dgcontrollerinterface.Visible = True
        dgcontrollerinterface.Left = lblcontrollergeneral.Left
        dgcontrollerinterface.Top = lblcontrollergeneral.Top + lblcontrollergeneral.Height + 15
        Call vis_inviscontroller_controls()
    End Sub

    ''' <summary>
    ''' QoS list view. The editing controls are hidden, and the grid is rebuilt from tbl_qosprofile
    ''' for gcurqid.
    ''' </summary>
    Private Sub procto_visinvisible_qoscontrols()

        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim reader As OleDbDataReader
        Dim strqosname As String = ""
        Dim strqosprotocol As String = ""
        Dim strqosdescription As String = ""

        Call procto_vis_inviscontrols()
        lblqosprofileedit.Text = "QoS Profiles"
        butqosback.Visible = False
        butqosapply.Visible = False
        butqosreset.Visible = False
        lblqosprofname.Visible = False
        lblqosprofilename.Visible = False
        lblqosdescp.Visible = False
        txtqosprofdescription.Visible = False
        lblqosprotocol.Visible = False
        cboqosprotocol.Visible = False
        dgqosprofile.Visible = True
        panelqosprofiles.Visible = True
        panelqosprofiles.Location = New Point(3, 3)
        panelqosprofiles.AutoScroll = True
        panelqosprofiles.Dock = DockStyle.Fill

        dgqosprofile.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select * from tbl_qosprofile where qid=? and userstatus=yes", con)
        cmd.Parameters.AddWithValue("?", gcurqid)
        reader = cmd.ExecuteReader

        Do While reader.Read
            dgqosprofile.Rows.Add()

            ' Columns are read by position, 1 to 3, so the grid depends on the table's column
            ' order: name, description, protocol.
            strqosname = CStr(reader.Item(1))
            strqosdescription = CStr(reader.Item(2))
            strqosprotocol = CStr(reader.Item(3))
            If strqosprotocol = "NA" Then
                strqosprotocol = "None"
            End If
            dgqosprofile.Rows(i).Cells(0).Value = strqosname
            dgqosprofile.Rows(i).Cells(1).Value = strqosdescription
            ' The protocol is not displayed. It is kept in the cell's Tag, with "NA" stored as
            ' "None".
            dgqosprofile.Rows(i).Cells(1).Tag = strqosprotocol
            i = i + 1
        Loop
        reader.Close()
        ' Resets the protocol combo, which the edit view shows, and needs at least one item.
        cboqosprotocol.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Hides each General field of the controller panel for the Interfaces list. The Back button is
    ''' relabeled "New", so the same button serves as the list's New action.
    ''' </summary>
    Private Sub vis_inviscontroller_controls()

        lblcontrollername.Visible = False
        txtcontrollernmae.Visible = False
        lblflowcontrolmode.Visible = False
        cboflowcontrolmode.Visible = False
        lblcontrollerbroadcast.Visible = False
        cbobroadcastforwarding.Visible = False
        lblmulticastmode.Visible = False
        cboapmulticastmode.Visible = False
        txtapmulticastmode.Visible = False
        lblapmulticastgroupadd.Visible = False
        lblapfallback.Visible = False
        cboapfallback.Visible = False
        lblfastssidchange.Visible = False
        cbofastssidchange.Visible = False
        lbldefmobilitydomname.Visible = False
        txtdefmobdomname.Visible = False
        lblrfgroupname.Visible = False
        txtrfgroupname.Visible = False

        lbluserideltimeout.Visible = False
        txtuseridletimeout.Visible = False
        lblarptimeout.Visible = False
        txtarptimeout.Visible = False
        lblwebradiusauthentication.Visible = False
        cbowebradiusauth.Visible = False
        lblopenv.Visible = False
        lblcommercial.Visible = False
        lblinttempalarm.Visible = False
        lblinttempalarm1.Visible = False
        lblwebauthproxyredmode.Visible = False
        cbowebauthproxyredmode.Visible = False
        lblwebauthproxyredport.Visible = False
        txtwebauthproxyredport.Visible = False
        ButcontrollerBack.Visible = True
        ButcontrollerBack.Text = "New"
        butcontrollerapply.Visible = False
        panelinterfaceedit.Visible = False
        ' The grid is sized to the panel less 100 px: an 800 px panel gives a 700 px grid. It is
        ' not resized when the panel resizes later.
        dgcontrollerinterface.Width = panelcontroller.Width - 100

    End Sub

End Class
