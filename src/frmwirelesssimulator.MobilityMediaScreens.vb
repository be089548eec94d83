' Builds the simulator form's mobility, monitoring, media stream, country and priority-order
' screens by reusing a few shared panels and relabeling their controls, and keeps many drop-down
' boxes selection-only. Each screen method first calls procto_vis_inviscontrols. It then shows one
' panel docked to fill the form and sets the text, size, font and visibility of the reused
' controls it needs, since another screen may have changed them. panelcommsettime,
' panelsnmpsyssummary, panelmonitor and panelmediastream each serve more than one screen, so a
' change to a control for one screen can show up on another. The key handlers suppress typing and
' deletion, so a value can only be picked from a list.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both branches set Handled, so every typed character, Backspace included, is discarded. This
    ''' box is also in the shared Delete handler below, so its value can change only by picking from
    ''' the list.
    ''' </summary>
    Private Sub cbosnmpv2cmode_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbosnmpv2cmode.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then e.Handled = True Else e.Handled = True
    End Sub

    ''' <summary>
    ''' Shared by every drop-down box listed here. Marking Delete as handled stops the key from
    ''' erasing the selected text, and with the KeyPress handlers the boxes become pick-only.
    ''' </summary>
    Private Sub cbosnmpv3mode_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cbosnmpv3mode.KeyDown,
        cboallowsshsession.KeyDown, cboallowtelnetsesion.KeyDown, cboapfallback.KeyDown, cboapmulticastmode.KeyDown,
        cboauthkeymgmt.KeyDown, cbobaudrate.KeyDown, cbobroadcastforwarding.KeyDown, cbobufloglevel.KeyDown, cbocommandfiletype.KeyDown,
        cbocommandtransfermode.KeyDown, cbocommday.KeyDown, cbocommhour.KeyDown, cbocommmonth.KeyDown, cboconsoleloglevel.KeyDown,
        cboeapcertissuer.KeyDown, cboeapprofname.KeyDown, cbofastssidchange.KeyDown, cboflowcontrolmode.KeyDown,
        cbointeditaclname.KeyDown, cbointerfacegroup.KeyDown, cbolayer2security.KeyDown, cbolayer3sec.KeyDown,
        cboldapserv1.KeyDown, cboldapserv2.KeyDown, cboldapserv3.KeyDown, cbomacdelimeter.KeyDown, cbomaxtelnetsession.KeyDown,
        cbonetwanprofile.KeyDown, cbopreauthacl.KeyDown, cbopskformat.KeyDown, cboqos.KeyDown, cboqosprotocol.KeyDown,
        cboradiopolicy.KeyDown, cboradiusaccserv1.KeyDown, cboradiusaccserv2.KeyDown, cboradiusaccserv3.KeyDown,
        cboradiusauthserv1.KeyDown, cboradiusauthserv2.KeyDown, cboradiusauthserv3.KeyDown, cbosecmacfilter1.KeyDown,
        cbosecmacfilter2.KeyDown, cboserverindex.KeyDown, cboserverrfcsupport.KeyDown, cboserverstatus.KeyDown,
        cbosharedsecretformat.KeyDown, cbosnmpv1mode.KeyDown, cbostationidtype.KeyDown, cbosyslogfacility.KeyDown,
        cbosysloglevel.KeyDown, cbotacacssecretformat.KeyDown, cbotacacsserverstatus.KeyDown, cbotacacsservindex.KeyDown,
        cbowebauthproxyredmode.KeyDown, cbowebauthtype.KeyDown, cbowebradiusauth.KeyDown, cbowlanid.KeyDown, cbowlans.KeyDown,
        cbowlantype.KeyDown, cbowmmpolicy.KeyDown, cbosnmpv2cmode.KeyDown
        If e.KeyCode = Keys.Delete Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Same rule for typed characters as the cbosnmpv2cmode handler: both branches mark the key
    ''' handled, so no character reaches the box. cbosnmpv2cmode is not listed here because its own
    ''' KeyPress handler already does this.
    ''' </summary>
    Private Sub cbosnmpv3mode_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbosnmpv3mode.KeyPress,
        cboallowsshsession.KeyPress, cboallowtelnetsesion.KeyPress, cboapfallback.KeyPress, cboapmulticastmode.KeyPress,
        cboauthkeymgmt.KeyPress, cbobaudrate.KeyPress, cbobroadcastforwarding.KeyPress, cbobufloglevel.KeyPress,
        cbocommandfiletype.KeyPress, cbocommandtransfermode.KeyPress, cbocommday.KeyPress, cbocommhour.KeyPress,
        cbocommmonth.KeyPress, cboconsoleloglevel.KeyPress, cboeapcertissuer.KeyPress, cboeapprofname.KeyPress,
        cbofastssidchange.KeyPress, cboflowcontrolmode.KeyPress, cbointeditaclname.KeyPress, cbointerfacegroup.KeyPress,
        cbolayer2security.KeyPress, cbolayer3sec.KeyPress, cboldapserv1.KeyPress, cboldapserv2.KeyPress, cboldapserv3.KeyPress,
        cbomacdelimeter.KeyPress, cbomaxtelnetsession.KeyPress, cbonetwanprofile.KeyPress, cbopreauthacl.KeyPress,
        cbopskformat.KeyPress, cboqos.KeyPress, cboqosprotocol.KeyPress, cboradiopolicy.KeyPress, cboradiusaccserv1.KeyPress,
        cboradiusaccserv2.KeyPress, cboradiusaccserv3.KeyPress, cboradiusauthserv1.KeyPress, cboradiusauthserv2.KeyPress,
        cboradiusauthserv3.KeyPress, cbosecmacfilter1.KeyPress, cbosecmacfilter2.KeyPress, cboserverindex.KeyPress,
        cboserverrfcsupport.KeyPress, cboserverstatus.KeyPress, cbosharedsecretformat.KeyPress, cbosnmpv1mode.KeyPress,
        cbostationidtype.KeyPress, cbosyslogfacility.KeyPress, cbosysloglevel.KeyPress, cbotacacssecretformat.KeyPress,
        cbotacacsserverstatus.KeyPress, cbotacacsservindex.KeyPress, cbowebauthproxyredmode.KeyPress, cbowebauthtype.KeyPress,
        cbowebradiusauth.KeyPress, cbowlanid.KeyPress, cbowlans.KeyPress, cbowlantype.KeyPress, cbowmmpolicy.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then e.Handled = True Else e.Handled = True
    End Sub

    ''' <summary>
    ''' Turns the date and time panel into the static mobility group members list. The member table
    ''' is only a fixed column header, and the local group name shown is the literal "mygrp".
    ''' </summary>
    Private Sub proctoenable_mobilitygroups()
        procto_vis_inviscontrols()
        panelcommsettime.Visible = True
        panelcommsettime.Location = New Point(3, 3)
        panelcommsettime.AutoScroll = True
        panelcommsettime.Dock = DockStyle.Fill
        lblcommsettime.Text = "Static Mobility Group Members"
        lblcommcurtime.Visible = True
        ' Space(5) puts a fixed gap between the caption and the group name, and the dash line
        ' underlines the heading inside the same label.
        lblcommcurtime.Text = "Local Mobility Group" + Space(5) + "mygrp" & vbCrLf & "-----------------------------------------"
        lblcommcurtime1.Visible = False
        lblcommdate.Visible = True
        lblcommdate.Text = "MAC Address     IP Address     Group Name     Multicast IP     Status"


        ' These date, time and time-zone inputs belong to the time-setting screen that shares this
        ' panel. They are hidden so only the group header and the two buttons remain.
        lblcommmonth.Visible = False
        cbocommmonth.Visible = False
        lblcommday.Visible = False
        cbocommday.Visible = False
        lblcommyear.Visible = False
        txtcommyear.Visible = False
        lblcommtime.Visible = False
        lblcommhour.Visible = False
        cbocommhour.Visible = False
        lblcommminutes.Visible = False
        txtcommminutes.Visible = False
        lblcommseconds.Visible = False
        txtcommseconds.Visible = False
        lblcommtimezone.Visible = False
        lblcommdelta.Visible = False
        lblcommdeltahours.Visible = False
        txtcommdeltahours.Visible = False
        lblcommdeltamins.Visible = False
        txtcommdeltamins.Visible = False
        ' The two time-setting buttons stay visible but are relabeled New and EditAll, so any
        ' screen that shows them with other captions has to set its own text again.
        butcommsetdatetime.Visible = True
        butcommsetdatetime.Text = "New"
        butcommsettimezone.Visible = True
        butcommsettimezone.Text = "EditAll"
    End Sub
    ''' <summary>
    ''' Anchor config and multicast messaging share panelsnmpsyssummary. Each screen sets the size,
    ''' text and visibility of the controls the other one changes, so they work in either order.
    ''' </summary>
    Private Sub proctoenable_mobilityanchorconfig()
        procto_vis_inviscontrols()
        panelsnmpsyssummary.Visible = True
        panelsnmpsyssummary.Dock = DockStyle.Fill
        panelsnmpsyssummary.Location = New Point(3, 3)
        panelsnmpsyssummary.AutoScroll = True
        lblsnmpsyssummary.Text = "Mobility Anchor Config"
        lblsnmpname.Text = "Keepalive count"
        txtsnmpname.Visible = True
        ' A 31-pixel width fits the short keepalive defaults 3 and 10. It is set again here
        ' because the multicast screen widens txtsnmplocation to 206.
        txtsnmpname.Size = New Size(31, 22)
        txtsnmpname.Text = "3"
        lblsnmploc.Text = "Keepalive interval"
        txtsnmplocation.Size = New Size(31, 22)
        txtsnmplocation.Text = "10"

        ' Shown only on this screen; the multicast screen hides it because that row holds an IP
        ' address. Its position follows the box: a box at x 200 and 31 wide has Right 231, which
        ' puts the label at x 237 and 7 pixels lower.
        lblcontkeepaliveinterval.Visible = True
        ' The unit label sits beside the keepalive interval box.
        lblcontkeepaliveinterval.Location = New Point(txtsnmplocation.Right + 6, txtsnmplocation.Top + 7)
        ' The tunneling mode is fixed text in the label, with no control to change it.
        lblsnmpcontact.Text = "Symmetric Mobility Tunneling mode       Enabled"
        lblsnmpsysdescription.Visible = True
        lblsnmpsysdescription.Text = "DSCP value"
        txtsnmpcontact.Visible = True
        txtsnmpcontact.Size = New Size(206, 22)
        ' The DSCP box takes the keepalive count box's left edge so the column lines up, and sits
        ' 3 pixels above its label so the text centres beside it.
        txtsnmpcontact.Location = New Point(txtsnmpname.Left, lblsnmpsysdescription.Top - 3)
        txtsnmpcontact.Text = "0"
        ' The SNMP summary rows that share this panel, and the checkbox the multicast screen
        ' shows, are hidden so only the anchor settings appear.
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
        chkmulticastmessaging.Visible = False

    End Sub
    Private Sub proctoenable_multicastmessaging()
        procto_vis_inviscontrols()
        panelsnmpsyssummary.Visible = True
        panelsnmpsyssummary.Dock = DockStyle.Fill
        panelsnmpsyssummary.Location = New Point(3, 3)
        panelsnmpsyssummary.AutoScroll = True
        lblsnmpsyssummary.Text = "Mobility Multicast Messaging"
        lblsnmpname.Text = "Enable Multicast Messaging"
        chkmulticastmessaging.Visible = True
        txtsnmpname.Visible = False
        lblsnmploc.Text = "Local group Multicast IP Address"
        txtsnmplocation.Size = New Size(206, 22)
        txtsnmplocation.Text = "0.0.0.0"
        lblcontkeepaliveinterval.Visible = False
        ' Below the fields, a plain heading with a dash underline stands where a mobility group
        ' list would be. It lists no entries.
        lblsnmpcontact.Text = "Mobility Group" & vbCrLf & "-------------------------"
        lblsnmpsysdescription.Visible = False
        txtsnmpcontact.Visible = False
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


    End Sub

    ''' <summary>
    ''' Shows controller statistics as one multi-line label of fixed sample counters, and relabels
    ''' butaddgroup as Clear Counters.
    ''' </summary>
    Private Sub proctoenable_monitor_controller()
        procto_vis_inviscontrols()
        panelmonitor.Visible = True
        panelmonitor.Dock = DockStyle.Fill
        panelmonitor.Location = New Point(3, 3)
        panelmonitor.AutoScroll = True
        lblmonitortext.Visible = True
        lblmonitortext1.Visible = False
        lblmonitortext2.Visible = True
        lblmonitortext3.Visible = False
        lblmonitortext.Text = "Controller Statistics"
        lblmonitortext4.Visible = False
        lblmonitortext5.Visible = False
        ' A monospaced font is needed because the columns are built with Space padding. Every
        ' caption plus its padding is 39 characters: "Octets Received" is 15 plus 24, and "Packets
        ' Received without Error" is 30 plus 9. So each value starts in column 40.
        lblmonitortext2.Font = New Font("Courier New", 10, FontStyle.Regular)
        lblmonitortext2.Text = "Octets Received" & Space(24) & "1730354" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Packets Received without Error" & Space(9) & "6114" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Unicast Packets" & Space(24) & "3390" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Multicast Packets" & Space(22) & "2561" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Broadcast packets" & Space(22) & "163" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Receive Packets Discarded" & Space(14) & "0" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Octets Packets Transmitted" & Space(13) & "2200277" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Packets Transmitted without Errors" & Space(5) & "4256" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Unicast Packets Transmitted" & Space(12) & "0" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Multicast Packets Transmitted" & Space(10) & "0" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Broadcast Packets Transmitted" & Space(10) & "0" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Transmit Packet Discarded" & Space(14) & "0" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Most Address Entries Ever Used" & Space(9) & "8" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Address Entries in use" & Space(17) & "8" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Maximum VLAN Entries" & Space(19) & "128" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Most VLAN entries ever used" & Space(12) & "1" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Static VLAN Entries" & Space(20) & "1" & vbCrLf & "--------------------------------------------------------------------" & vbCrLf & "Time Since Counters Last Cleared" & Space(7) & "0 day 1 hr 57 min 55 sec"


        ' butaddgroup is shared with the media streams screen, so each screen sets both caption
        ' and width. 145 pixels fits Clear Counters here.
        butaddgroup.Visible = True
        butaddgroup.Text = "Clear Counters"
        butaddgroup.Size = New Size(145, 29)

    End Sub
    ''' <summary>
    ''' Reuses panelmonitor for the media stream list, which shows only a column header and an
    ''' AddNew.. button.
    ''' </summary>
    Private Sub proctoenable_mediastreams()
        procto_vis_inviscontrols()
        panelmonitor.Visible = True
        panelmonitor.Dock = DockStyle.Fill
        panelmonitor.Location = New Point(3, 3)
        panelmonitor.AutoScroll = True
        lblmonitortext.Visible = True
        lblmonitortext1.Visible = False
        lblmonitortext2.Visible = True
        lblmonitortext3.Visible = False
        lblmonitortext.Text = "Media Streams"
        lblmonitortext2.Text = ""
        ' The font is set explicitly because the controller statistics screen switches this shared
        ' label to Courier New. Without it, the header would keep that font after that screen has
        ' been visited.
        lblmonitortext2.Font = New Font("Times New Roman", 10, FontStyle.Regular)
        lblmonitortext2.Text = "Stream Name     Start IP Address     End IP Address     Operation Status" & vbCrLf & "-------------------------------------------------------------------------------------------------------"
        lblmonitortext4.Visible = False
        lblmonitortext5.Visible = False
        ' The button is narrowed to 86 pixels because the statistics screen widens it for its
        ' longer caption.
        butaddgroup.Visible = True
        butaddgroup.Text = "AddNew.."
        butaddgroup.Size = New Size(86, 29)
    End Sub
    ''' <summary>
    ''' Shows the Media Stream General form: the multicast direct checkbox, four session
    ''' announcement fields with labels, and an Apply button. The country screen hides the same
    ''' session controls, so each one is made visible here.
    ''' </summary>
    Private Sub proctoenable_mediastreams_general()
        procto_vis_inviscontrols()
        panelmediastream.Visible = True
        panelmediastream.Location = New Point(3, 3)
        panelmediastream.AutoScroll = True
        panelmediastream.Dock = DockStyle.Fill

        lblmediastreamgeneral.Text = "Media Stream > General"
        lblmulticastdirectfeature.Text = "Multicast Direct feature"
        chkmulticastdirectfeature.Visible = True
        lblsessionmessage.Visible = True
        lblsessionmessage.Text = "Session Message Config" & vbCrLf & "-----------------------------------------------------------"
        lblsessionannstate.Visible = True
        lblsessionannstate.Text = "Session announcement State"
        chksessionannstate.Visible = True
        chksessionannstate.Text = "Enabled"
        lblsessionannurl.Visible = True
        lblsessionannurl.Text = "Session announcement URL"
        lblsessionannemail.Visible = True
        lblsessionannemail.Text = "Session announcement Email"
        lblsessionannphone.Visible = True
        lblsessionannphone.Text = "Session announcement Phone"
        lblsessionannnote.Visible = True
        lblsessionannnote.Text = "Session announcement Note"
        txtsessionannurl.Visible = True
        txtsessionannemail.Visible = True
        txtsessionannphone.Visible = True
        txtsessionannnote.Visible = True
        butmediastreamgeneral.Visible = True
        butmediastreamgeneral.Text = "Apply"
    End Sub
    ''' <summary>
    ''' Reuses panelmediastream for the country screen. The multicast and session labels become
    ''' multi-line headers, and the checkboxes, session labels and text boxes are hidden, leaving
    ''' only Apply.
    ''' </summary>
    Private Sub proctoenable_wireless_country()
        procto_vis_inviscontrols()
        panelmediastream.Visible = True
        panelmediastream.Location = New Point(3, 3)
        panelmediastream.AutoScroll = True
        panelmediastream.Dock = DockStyle.Fill

        lblmediastreamgeneral.Text = "Country"
        lblmulticastdirectfeature.Text = "List of access point models and protocols supported per" & vbCrLf & "-----------------------------------------------------------------------------" & vbCrLf & "country and regulatory domain" & vbCrLf & "-------------------------------------------"
        chkmulticastdirectfeature.Visible = False
        lblsessionmessage.Visible = True
        ' Space(8) separates the domain caption from its value, and the doubled vbCrLf leaves an
        ' empty line before the column header.
        lblsessionmessage.Text = "Configured Country Code(s)" & vbCrLf & "Regulatory Domain" & Space(8) & "802.11a: -A" & vbCrLf & vbCrLf & "Select          Country Code          Name" & vbCrLf & "------------------------------------------------------------------------"
        lblsessionannstate.Visible = False
        chksessionannstate.Visible = False
        lblsessionannurl.Visible = False
        lblsessionannemail.Visible = False
        lblsessionannphone.Visible = False
        lblsessionannnote.Visible = False
        txtsessionannurl.Visible = False
        txtsessionannemail.Visible = False
        txtsessionannphone.Visible = False
        txtsessionannnote.Visible = False
        butmediastreamgeneral.Visible = True
        butmediastreamgeneral.Text = "Apply"
    End Sub
    ''' <summary>
    ''' Fills two list boxes for the management user authentication order: TACACS+ in the first, and
    ''' LOCAL and RADIUS in the second.
    ''' </summary>
    Private Sub proctoenable_priorityorder_managementuser()
        procto_vis_inviscontrols()
        panelpriorityorder.Visible = True
        panelpriorityorder.Dock = DockStyle.Fill
        panelpriorityorder.Location = New Point(3, 3)

        lblpriorityorder.Text = "Priority Order > Management User"
        lblpriorityorderauthentication.Text = "Authentication"
        ' Each list is cleared before it is filled, so returning to this screen does not add the
        ' entries twice.
        lstpriorityorder1.Items.Clear()
        lstpriorityorder1.Items.Add("TACACS+")
        lstpriorityorder2.Items.Clear()
        lstpriorityorder2.Items.Add("LOCAL")
        lstpriorityorder2.Items.Add("RADIUS")
        lblpriorityorder1.Visible = True

    End Sub

    ''' <summary>
    ''' cboeapgeneral1 gets the same pick-only handling as the shared handlers: Delete is swallowed
    ''' here, and every typed character is swallowed in the KeyPress handler below.
    ''' </summary>
    Private Sub cboeapgeneral1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cboeapgeneral1.KeyDown
        If e.KeyCode = Keys.Delete Then e.Handled = True
    End Sub

    Private Sub cboeapgeneral1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboeapgeneral1.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then e.Handled = True Else e.Handled = True
    End Sub


    ''' <summary>
    ''' Click is raised after the checkbox has toggled, so Checked already holds the new state.
    ''' Checking shows the timeout box and its seconds label, and unchecking hides them.
    ''' </summary>
    Private Sub chkwlanensessiontimeout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkwlanensessiontimeout.Click
        If chkwlanensessiontimeout.Checked = True Then
            txtwlanensessiontimeout.Visible = True
            lblwlanensessiontimeoutsec.Visible = True
        ElseIf chkwlanensessiontimeout.Checked = False Then
            txtwlanensessiontimeout.Visible = False
            lblwlanensessiontimeoutsec.Visible = False
            ' Resetting to "0" means a hidden timeout never keeps an old value, and checking the
            ' box again shows 0 until the user types another value.
            txtwlanensessiontimeout.Text = "0"
        End If
    End Sub

End Class
