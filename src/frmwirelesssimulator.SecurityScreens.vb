Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the navigation tree to the Security section. procto_fetchsecurity_generaldetails is
    ''' called before the tree is touched; then the old nodes are removed and the Security nodes are
    ''' built.
    ''' </summary>
    Private Sub butsecurity_Click(sender As Object, e As EventArgs) Handles butsecurity.Click
        Call procto_fetchsecurity_generaldetails()
        ' add_securitylistto_treeview only adds nodes. Without this Clear, a second press, or a
        ' press from another section, would leave the old nodes in place and show every Security
        ' root twice.
        treDevices.Nodes.Clear()
        Call add_securitylistto_treeview()
    End Sub
    ''' <summary>
    ''' The node texts and their parents are the ones the Security Cases of
    ''' treDevices_NodeMouseClick test. No root node is named General: that Case opens the
    ''' Controller page.
    ''' </summary>
    Private Sub add_securitylistto_treeview()
        ' Called before any node is built. Index 1 goes to every node here that has children: the
        ' six roots, RADIUS, TACACS+, CIDs and Vendor Certs. Leaf nodes are never given an index
        ' and keep the tree's default image.
        Call adding_imageto_treeview()
        ' Each Add appends in display order and returns the new node, which is kept so its
        ' children can be attached further down. The six roots appear in the order of these six
        ' lines.
        Dim nodeaaa As TreeNode = treDevices.Nodes.Add("AAA")
        Dim nodelocaleap As TreeNode = treDevices.Nodes.Add("Local EAP")
        Dim nodepriorityorder As TreeNode = treDevices.Nodes.Add("Priority Order")
        Dim nodeacl As TreeNode = treDevices.Nodes.Add("Access Control Lists")
        Dim nodewpp As TreeNode = treDevices.Nodes.Add("Wireless Protection Policies")
        Dim nodewebauth As TreeNode = treDevices.Nodes.Add("Web Auth")
        nodeaaa.ImageIndex = 1
        nodeaaa.SelectedImageIndex = 1
        nodelocaleap.ImageIndex = 1
        nodelocaleap.SelectedImageIndex = 1
        nodepriorityorder.ImageIndex = 1
        nodepriorityorder.SelectedImageIndex = 1
        nodeacl.ImageIndex = 1
        nodeacl.SelectedImageIndex = 1
        nodewpp.ImageIndex = 1
        nodewpp.SelectedImageIndex = 1
        nodewebauth.ImageIndex = 1
        nodewebauth.SelectedImageIndex = 1

        ' Texts repeat under different parents: General under AAA and Local EAP, Authentication
        ' and Accounting under RADIUS and TACACS+, and Access Control Lists as both parent and
        ' child. Renaming or moving one of these without its Case leaves the node matching no
        ' screen, or the wrong one.
        nodeaaa.Nodes.Add("General")
        ' RADIUS and TACACS+ are the only AAA children with children of their own, three each.
        Dim noderadius As TreeNode = nodeaaa.Nodes.Add("RADIUS")
        noderadius.ImageIndex = 1
        noderadius.SelectedImageIndex = 1
        noderadius.Nodes.Add("Authentication")
        noderadius.Nodes.Add("Accounting")
        noderadius.Nodes.Add("Fallback")
        Dim nodetacacs As TreeNode = nodeaaa.Nodes.Add("TACACS+")
        nodetacacs.ImageIndex = 1
        nodetacacs.SelectedImageIndex = 1
        nodetacacs.Nodes.Add("Authentication")
        nodetacacs.Nodes.Add("Accounting")
        nodetacacs.Nodes.Add("Authorization")
        nodeaaa.Nodes.Add("LDAP")
        nodeaaa.Nodes.Add("Local Net Users")
        nodeaaa.Nodes.Add("MAC Filtering")
        nodeaaa.Nodes.Add("Disabled Clients")
        nodeaaa.Nodes.Add("User Login Policies")
        nodeaaa.Nodes.Add("AP Policies")
        nodeaaa.Nodes.Add("Password Policies")
        nodelocaleap.Nodes.Add("General")
        nodelocaleap.Nodes.Add("Profiles")
        nodelocaleap.Nodes.Add("EAP-Fast Parameters")
        nodelocaleap.Nodes.Add("Authentication Priority")
        nodepriorityorder.Nodes.Add("Management User")
        nodeacl.Nodes.Add("Access Control Lists")
        nodeacl.Nodes.Add("CPU Access Control Lists")
        ' Wireless Protection Policies is the one root whose two children both nest a further
        ' level, with two leaves each.
        Dim nodecids As TreeNode = nodewpp.Nodes.Add("CIDs")
        nodecids.ImageIndex = 1
        nodecids.SelectedImageIndex = 1
        nodecids.Nodes.Add("Sensors")
        nodecids.Nodes.Add("Shunned Clients")
        Dim nodevendorcerts As TreeNode = nodewpp.Nodes.Add("Vendor Certs")
        nodevendorcerts.ImageIndex = 1
        nodevendorcerts.SelectedImageIndex = 1
        nodevendorcerts.Nodes.Add("CA Certificate")
        nodevendorcerts.Nodes.Add("ID Certificate")
        nodewebauth.Nodes.Add("Web Login Page")
        nodewebauth.Nodes.Add("Certificate")
    End Sub

    ''' <summary>
    ''' The three server lists share panelradius. Each shows its own grid and hides the other two,
    ''' the entry fields of the New and Edit screens and Back. The label texts are the ones
    ''' butradiusapply_Click tests for the list screens.
    ''' </summary>
    Private Sub procto_visible_radiuscontrols()
        ' The authentication list sits at 19,191, below the station ID, MAC delimiter and key wrap
        ' rows. It is 620 wide: 100 wider than the accounting grid and 170 wider than the LDAP
        ' grid.
        lblradiusdescription.Text = "RADIUS Authentication Servers"
        panelradiusauthentication.Visible = False
        dgradiusacc.Visible = False
        dgldap.Visible = False
        dgradiusserver.Visible = True
        dgradiusserver.Location = New Point(19, 191)
        dgradiusserver.Size = New Size(620, 110)
        lblstationidtype.Visible = True
        cbostationidtype.Visible = True
        ' All three key wrap controls are shown here. The accounting and LDAP lists hide them, so
        ' this screen must turn them back on.
        lblaeskeywrap.Visible = True
        chkaeskeywrap.Visible = True
        lblaeskeywrap1.Visible = True
        lblmacdelimeter.Visible = True
        cbomacdelimeter.Visible = True
        lblstationidtype1.Visible = True
        butradiusnew.Visible = True
        butradiusapply.Visible = True
        butradiusback.Visible = False
        ' Filling comes last, after the other two grids are hidden and this one is placed, and it
        ' happens on every visit to the list.
        Call display_radiusserver_detailsingrid()
    End Sub
    Private Sub procto_visible_radiusacccontrols()
        lblradiusdescription.Text = "RADIUS Accounting Servers"
        panelradiusauthentication.Visible = False
        dgradiusserver.Visible = False
        dgldap.Visible = False
        dgradiusacc.Visible = True
        dgradiusacc.Location = New Point(19, 191)
        ' Same position as the authentication grid, because the station ID and MAC delimiter rows
        ' above it stay visible; only the width differs.
        dgradiusacc.Size = New Size(520, 110)
        ' AES key wrap belongs to the authentication servers only.
        lblstationidtype.Visible = True
        cbostationidtype.Visible = True
        lblaeskeywrap.Visible = False
        chkaeskeywrap.Visible = False
        lblaeskeywrap1.Visible = False
        lblmacdelimeter.Visible = True
        cbomacdelimeter.Visible = True
        lblstationidtype1.Visible = True
        butradiusnew.Visible = True
        butradiusapply.Visible = True
        butradiusback.Visible = False
        Call display_radiusaccserver_detailsingrid()
    End Sub
    Private Sub proctovisiblecontrolsfor_ldap()
        lblradiusdescription.Text = "LDAP Servers"
        panelradiusauthentication.Visible = False
        dgradiusserver.Visible = False
        dgradiusacc.Visible = False
        dgldap.Visible = True
        ' With every RADIUS option row hidden, the grid moves up to y 60, which is 131 px higher
        ' than the two RADIUS lists.
        dgldap.Location = New Point(19, 60)
        dgldap.Size = New Size(450, 110)
        lblstationidtype.Visible = False
        cbostationidtype.Visible = False
        lblaeskeywrap.Visible = False
        chkaeskeywrap.Visible = False
        lblaeskeywrap1.Visible = False
        lblmacdelimeter.Visible = False
        cbomacdelimeter.Visible = False
        lblstationidtype1.Visible = False
        butradiusnew.Visible = True
        butradiusapply.Visible = True
        butradiusback.Visible = False
        Call display_ldapserver_detailsingrid()
    End Sub
    Private Sub procto_enable_ldap_controls()
        ' Order matters: procto_vis_inviscontrols runs first, then panelradius is shown and
        ' filled, and only then is the LDAP variant applied. Calling proctovisiblecontrolsfor_ldap
        ' alone would change the panel's contents without showing the panel.
        Call procto_vis_inviscontrols()
        panelradius.Visible = True
        panelradius.Location = New Point(3, 3)
        ' With Dock set to Fill, the panel takes the container's whole client area, so the
        ' Location set just above does not decide where the panel ends up.
        panelradius.Dock = DockStyle.Fill
        Call proctovisiblecontrolsfor_ldap()
    End Sub

    ''' <summary>
    ''' Like the accounting list, this reads every row: tbl_ldap belongs to no question.
    ''' </summary>
    Private Sub display_ldapserver_detailsingrid()
        ' Columns are read by name, so the table's column order does not matter. serv_index,
        ' server_address, portnum, serverstatus and simple_bind fill cells 0 to 4.
        Dim cmdtoselectldapdetails As OleDbCommand = New OleDbCommand("select * from tbl_ldap", con)
        Dim drldapdetails As OleDbDataReader
        ' index starts at 0 and follows the row just added, because the grid is emptied first. For
        ' example, the third record read goes into Rows(2).
        Dim index As Integer
        dgldap.Rows.Clear()
        ' Needs con to be open. The reader is closed at the end so that con is free for the next
        ' command run on it.
        drldapdetails = cmdtoselectldapdetails.ExecuteReader
        While (drldapdetails.Read())
            dgldap.Rows.Add()
            dgldap.Rows(index).Cells(0).Value = drldapdetails("serv_index")
            dgldap.Rows(index).Cells(1).Value = drldapdetails("server_address")
            dgldap.Rows(index).Cells(2).Value = drldapdetails("portnum")
            ' The Boolean status column is shown as the words Enabled or Disabled. These are the
            ' same words cboserverstatus uses when the inserts turn the text back into a Boolean.
            If drldapdetails("serverstatus") = True Then
                dgldap.Rows(index).Cells(3).Value = "Enabled"
            Else
                dgldap.Rows(index).Cells(3).Value = "Disabled"
            End If
            ' simple_bind is copied as stored, with no text mapping like the status cell has.
            dgldap.Rows(index).Cells(4).Value = drldapdetails("simple_bind")
            index = index + 1
        End While
        drldapdetails.Close()
    End Sub

    ''' <summary>
    ''' The accounting counterpart of insert_radiusserver_details, from the same entry fields.
    ''' tbl_radiusaccounting has no key wrap, RFC support, management or qid column.
    ''' </summary>
    Private Sub insert_radiusaccserver_details()
        ' Status is True only for the exact text "Enabled"; any other text, including an empty
        ' box, stores False. The two check boxes map straight to their Boolean columns.
        Dim serverstatus, networkuser, ipsecv As Boolean
        If cboserverstatus.Text = "Enabled" Then
            serverstatus = True
        Else
            serverstatus = False
        End If
        If chknetworkuser.Checked = True Then
            networkuser = True
        Else
            networkuser = False
        End If
        If chkipsec.Checked = True Then
            ipsecv = True
        Else
            ipsecv = False
        End If
        ' OleDb binds ? markers by position, not by name. The @ names below are only labels, so
        ' the nine AddWithValue calls must stay in the order of the column list.
        Dim cmdtoinsertserver As OleDbCommand = New OleDbCommand("insert into tbl_radiusaccounting" _
            & "(serv_index,server_address,sharedsecretformat,sharedscrettext,portnum,serverstatus,servertimeout,networkuser,ipsec)" _
            & " values (?,?,?,?,?,?,?,?,?)", con)
        ' Val reads the leading number of a text and returns a Double. For example, "2" gives 2,
        ' "1813x" gives 1813, and an empty or non-numeric box gives 0, which is the value then
        ' stored. The port and timeout below behave the same way.
        cmdtoinsertserver.Parameters.AddWithValue("@serv_index", Val(cboserverindex.Text))
        cmdtoinsertserver.Parameters.AddWithValue("@server_address", txtserveripadd.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@sharedsecretformat", cbosharedsecretformat.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@sharedscrettext", txtsharedsecret.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@portnum", Val(txtportnum.Text))
        cmdtoinsertserver.Parameters.AddWithValue("@serverstatus", serverstatus)
        cmdtoinsertserver.Parameters.AddWithValue("@servertimeout", Val(txtservertimeout.Text))
        cmdtoinsertserver.Parameters.AddWithValue("@networkuser", networkuser)
        cmdtoinsertserver.Parameters.AddWithValue("@ipsec", ipsecv)
        ' Runs on the shared con with no handler here, so a database error, such as a value the
        ' table rejects, surfaces from this call to its caller.
        cmdtoinsertserver.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The accounting counterpart of update_radiusserver_authenticationdetails. The row is chosen by
    ''' serv_index alone, as update_radius_accdatagriddetails chooses it.
    ''' </summary>
    Private Sub update_radiusserver_accdetails()
        ' Server address and port are not in the SET list, so an edit can change only the secret,
        ' its format, status, timeout, network user and IPsec. Address and port keep the values
        ' they were inserted with.
        Dim serverstatus, networkuser, ipsecv As Boolean
        If cboserverstatus.Text = "Enabled" Then
            serverstatus = True
        Else
            serverstatus = False
        End If
        If chknetworkuser.Checked = True Then
            networkuser = True
        Else
            networkuser = False
        End If
        If chkipsec.Checked = True Then
            ipsecv = True
        Else
            ipsecv = False
        End If
        Dim cmdtoupdateserver As OleDbCommand = New OleDbCommand("update tbl_radiusaccounting" _
            & " set sharedsecretformat=?,sharedscrettext=?,serverstatus=?,servertimeout=?,networkuser=?,ipsec=?" _
            & " where serv_index=?", con)
        cmdtoupdateserver.Parameters.AddWithValue("@sharedsecretformat", cbosharedsecretformat.Text)
        cmdtoupdateserver.Parameters.AddWithValue("@sharedscrettext", txtsharedsecret.Text)
        cmdtoupdateserver.Parameters.AddWithValue("@serverstatus", serverstatus)
        cmdtoupdateserver.Parameters.AddWithValue("@servertimeout", Val(txtservertimeout.Text))
        cmdtoupdateserver.Parameters.AddWithValue("@networkuser", networkuser)
        cmdtoupdateserver.Parameters.AddWithValue("@ipsec", ipsecv)
        ' Added last because its ? is the last marker, after the six SET values. The value comes
        ' from lblserverind, not from cboserverindex as on insert. If no row has that index, the
        ' update changes nothing and raises no error.
        cmdtoupdateserver.Parameters.AddWithValue("@serv_index", Val(lblserverind.Text))
        cmdtoupdateserver.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Shows the Local EAP profiles of the current qid only. The grid is emptied, then one row is
    ''' added per record whose qid equals gcurqid, so no matching record leaves an empty grid. The
    ''' profile name fills cell 0, and the leap, eapfast, eaptls and peap columns are copied as
    ''' stored into cells 1 to 4.
    ''' </summary>
    Private Sub fetch_localeapdetails()
        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim reader As OleDbDataReader
        dglocaleap.Rows.Clear()
        cmd = New OleDbCommand("select * from tbl_localeap where qid=?", con)
        ' The single ? is bound by position; the name "?" given here plays no part.
        cmd.Parameters.AddWithValue("?", gcurqid)
        reader = cmd.ExecuteReader
        Do While reader.Read
            dglocaleap.Rows.Add()
            dglocaleap.Rows(i).Cells(0).Value = reader.Item("eapprofname")
            dglocaleap.Rows(i).Cells(1).Value = reader.Item("leap")
            dglocaleap.Rows(i).Cells(2).Value = reader.Item("eapfast")
            dglocaleap.Rows(i).Cells(3).Value = reader.Item("eaptls")
            dglocaleap.Rows(i).Cells(4).Value = reader.Item("peap")
            i = i + 1
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as fetch_localeapdetails, over tbl_localnetusers for the current gcurqid: user
    ''' name, WLAN profile, guest flag and description.
    ''' </summary>
    Private Sub fetch_localnetusersdetails()
        Dim i As Integer
        Dim cmd As OleDbCommand
        Dim reader As OleDbDataReader
        dglocalnetusers.Rows.Clear()
        cmd = New OleDbCommand("select * from tbl_localnetusers where qid=?", con)
        cmd.Parameters.AddWithValue("?", gcurqid)
        reader = cmd.ExecuteReader
        Do While reader.Read
            dglocalnetusers.Rows.Add()
            dglocalnetusers.Rows(i).Cells(0).Value = reader.Item("netusername")
            dglocalnetusers.Rows(i).Cells(1).Value = reader.Item("netwlanprofile")
            ' The Boolean guest column is shown as Yes or No; the other three cells are copied as
            ' stored.
            If reader.Item("netguestuser") = True Then
                dglocalnetusers.Rows(i).Cells(2).Value = "Yes"
            Else
                dglocalnetusers.Rows(i).Cells(2).Value = "No"
            End If
            dglocalnetusers.Rows(i).Cells(3).Value = reader.Item("netdescription")
            i = i + 1
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' strradiustext, set by the Case before the call, picks the list: "tauth", "tacc" or
    ''' "tauthor".
    ''' </summary>
    Private Sub proctoenable_tacacscontrols()
        Call procto_vis_inviscontrols()
        paneltacacs.Visible = True
        paneltacacs.Location = New Point(3, 3)
        paneltacacs.AutoScroll = True
        paneltacacs.Dock = DockStyle.Fill
        ' Only the caption depends on strradiustext. A value other than the three leaves
        ' lbltacacsdes with whatever text it had before.
        If strradiustext = "tauth" Then
            lbltacacsdes.Text = "TACACS+ Authentication Servers"
        ElseIf strradiustext = "tacc" Then
            lbltacacsdes.Text = "TACACS+ Accounting Servers"
        ElseIf strradiustext = "tauthor" Then
            lbltacacsdes.Text = "TACACS+ Authorization Servers"
        End If
        ' Each call puts the panel back in its list state, whatever the previous TACACS+ screen
        ' left: entry panel hidden, grid shown, New captioned "New" and Back hidden.
        paneltacacsnew.Visible = False
        dgtacacs.Visible = True
        dgtacacs.Size = New Size(450, 120)
        buttacacsnew.Visible = True
        buttacacsnew.Text = "New"
        buttacacsback.Visible = False
    End Sub

    ''' <summary>
    ''' MAC Filtering, Disabled Clients and User Login Policies share panelsecuritymacfilter. Each
    ''' sets every control of the panel, so they work in any order.
    ''' </summary>
    Private Sub proctoenable_macfiltering()
        Call procto_vis_inviscontrols()
        panelsecuritymacfilter.Visible = True
        panelsecuritymacfilter.Location = New Point(3, 3)
        panelsecuritymacfilter.AutoScroll = True
        panelsecuritymacfilter.Dock = DockStyle.Fill
        ' MAC Filtering shows both option rows, with each combo reset to its first item, plus the
        ' local filter caption, the grid, and the Apply and New buttons.
        lblsecmacfiltertext.Text = "MAC Filtering"
        lblsecmacfilter1.Visible = True
        lblsecmacfilter1.Text = "RADIUS Compatibility Mode"
        cbosecmacfilter1.Visible = True
        ' A SelectedIndex of 0 needs the combo to hold at least one item; on an empty list it
        ' throws ArgumentOutOfRangeException.
        cbosecmacfilter1.SelectedIndex = 0
        lblsecmacfilter3.Visible = True
        lblsecmacfilter2.Visible = True
        cbosecmacfilter2.Visible = True
        cbosecmacfilter2.SelectedIndex = 0
        chksecmacfilter1.Visible = False
        txtsecmacfiltersearch.Visible = False
        butsecmacfiltersearch.Visible = False
        lblseclocalmacfilters.Visible = True
        ' Disabled Clients hides the middle columns and moves the grid up.
        dgsecmacfilter.Visible = True
        ' The grid sits at y 158, below the two option rows, which is 101 px lower than on the
        ' Disabled Clients screen.
        dgsecmacfilter.Location = New Point(33, 158)
        ' Columns 1 to 3 are turned back on because Disabled Clients hides them. Column 0 is left
        ' alone by all three screens.
        dgsecmacfilter.Columns(1).Visible = True
        dgsecmacfilter.Columns(2).Visible = True
        dgsecmacfilter.Columns(3).Visible = True
        butsecmacfilterapply.Visible = True
        butsecmacfilterapply.Text = "Apply"
        butsecmacfilternew.Visible = True
        butsecmacfilternew.Text = "New..."
    End Sub
    Private Sub proctoenable_disabledclients()
        Call procto_vis_inviscontrols()
        panelsecuritymacfilter.Visible = True
        panelsecuritymacfilter.Location = New Point(3, 3)
        panelsecuritymacfilter.AutoScroll = True
        panelsecuritymacfilter.Dock = DockStyle.Fill
        ' Disabled Clients hides both option rows and every search control, leaving only the grid
        ' and New.
        lblsecmacfiltertext.Text = "Disabled Clients"
        lblsecmacfilter1.Visible = False
        cbosecmacfilter1.Visible = False
        lblsecmacfilter3.Visible = False
        lblsecmacfilter2.Visible = False
        cbosecmacfilter2.Visible = False
        chksecmacfilter1.Visible = False
        txtsecmacfiltersearch.Visible = False
        butsecmacfiltersearch.Visible = False
        lblseclocalmacfilters.Visible = False
        ' The list of disabled clients keeps only the MAC Address and Description columns.
        dgsecmacfilter.Visible = True
        dgsecmacfilter.Location = New Point(33, 57)
        dgsecmacfilter.Columns(1).Visible = False
        dgsecmacfilter.Columns(2).Visible = False
        dgsecmacfilter.Columns(3).Visible = False
        ' Of the three screens sharing this panel, only this one hides Apply.
        butsecmacfilterapply.Visible = False
        butsecmacfilternew.Visible = True
        butsecmacfilternew.Text = "New..."
    End Sub
    Private Sub proctoenable_userloginpolicies()
        Call procto_vis_inviscontrols()
        panelsecuritymacfilter.Visible = True
        panelsecuritymacfilter.Location = New Point(3, 3)
        panelsecuritymacfilter.AutoScroll = True
        panelsecuritymacfilter.Dock = DockStyle.Fill
        lblsecmacfiltertext.Text = "User Login Policies"
        lblsecmacfilter1.Visible = True
        lblsecmacfilter1.Text = "Maximum Number of Concurrent Logins for a single user name"
        cbosecmacfilter1.Visible = False
        lblsecmacfilter3.Visible = False
        lblsecmacfilter2.Visible = False
        cbosecmacfilter2.Visible = False
        chksecmacfilter1.Visible = False
        ' The search box serves as the number box, 10 px right of its caption.
        txtsecmacfiltersearch.Visible = True
        ' The box is reset to "0" on every visit, so a value typed earlier is not kept.
        txtsecmacfiltersearch.Text = "0"
        txtsecmacfiltersearch.Size = New Size(60, 20)
        ' Left is worked out from the caption's width, which is read after the long caption is set
        ' above. For example, a caption at Left 33 that is 380 px wide puts the box at 423. Moving
        ' the caption or changing its text moves the box with it.
        txtsecmacfiltersearch.Left = lblsecmacfilter1.Left + lblsecmacfilter1.Width + 10
        butsecmacfiltersearch.Visible = False
        lblseclocalmacfilters.Visible = False
        ' This screen has no grid and no New, only the number box and Apply.
        dgsecmacfilter.Visible = False
        butsecmacfilterapply.Visible = True
        butsecmacfilterapply.Text = "Apply"
        butsecmacfilternew.Visible = False
    End Sub

    ''' <summary>
    ''' AP Policies and Password Policies share panelappolicies: its policy rows take the caption,
    ''' check box and position of each screen.
    ''' </summary>
    Private Sub proctoenable_appolicies()
        Call procto_vis_inviscontrols()
        panelappolicies.Visible = True
        panelappolicies.Location = New Point(3, 3)
        panelappolicies.AutoScroll = True
        panelappolicies.Dock = DockStyle.Fill
        ' AP Policies uses five policy rows plus the search and add rows below them. Each check
        ' box's Checked is set here, so ticks made on an earlier visit are not kept.
        lblappolicies1.Text = "AP Policies"
        lblappolicies3.Visible = True
        lblappolicies4.Visible = True
        lblappolicies5.Visible = True
        lblappolicies6.Visible = True
        chkappolicies1.Visible = True
        chkappolicies2.Visible = True
        chkappolicies3.Visible = True
        chkappolicies4.Visible = True
        lblappolicies2.Visible = True
        lblappolicies3.Text = "Accept Self Signed Certificate (SSC)"
        lblappolicies4.Text = "Accept Manufactured Installed Certificate (MIC)"
        lblappolicies5.Text = "Accept Local Significant Certificate (LSC)"
        lblappolicies6.Text = "Authorize MIC APs against auth-list or AAA"
        lblappolicies7.Text = "Authorize LSC APs against auth-list"
        lblappolicies7.Visible = True
        ' All five check boxes sit at x 297 here. Password Policies moves four of them to 450 and
        ' hides the fifth, so each screen must set Left itself.
        chkappolicies1.Left = 297
        chkappolicies2.Left = 297
        chkappolicies3.Left = 297
        chkappolicies4.Left = 297
        chkappolicies5.Left = 297
        chkappolicies5.Visible = True
        chkappolicies1.Checked = False
        ' Only the second box, on the MIC row, starts ticked.
        chkappolicies2.Checked = True
        chkappolicies3.Checked = False
        chkappolicies4.Checked = False
        chkappolicies5.Checked = False
        lblappolicies8.Visible = True
        lblappolicies9.Visible = True
        lblappolicies10.Visible = True
        txtappolicy1.Visible = True
        butappolicysearch.Visible = True
        lblappolicies11.Visible = True
        ' lblappolicies12 is hidden on both screens.
        lblappolicies12.Visible = False
        butappolicyadd.Visible = True
        butappolicyapply.Visible = True
    End Sub
    Private Sub proctoenable_passwordpolicies()
        Call procto_vis_inviscontrols()
        panelappolicies.Visible = True
        panelappolicies.Location = New Point(3, 3)
        panelappolicies.AutoScroll = True
        panelappolicies.Dock = DockStyle.Fill
        lblappolicies1.Text = "Password Policies"
        lblappolicies3.Visible = True
        lblappolicies4.Visible = True
        lblappolicies5.Visible = True
        lblappolicies6.Visible = True
        chkappolicies1.Visible = True
        chkappolicies2.Visible = True
        chkappolicies3.Visible = True
        chkappolicies4.Visible = True
        ' Password Policies keeps four policy rows. It hides the fifth row, lblappolicies2, and
        ' the search and add rows, leaving only Apply.
        lblappolicies2.Visible = False
        lblappolicies3.Text = "Password must contain characters from at least 3 different classes"
        lblappolicies4.Text = "No character can be repeated more than 3 times consecutively"
        lblappolicies5.Text = "Password cannot be the default words like cisco, admin"
        lblappolicies6.Text = "Password cannot contain username or reverse of username"
        lblappolicies7.Visible = False
        ' The longer captions push the check boxes right.
        chkappolicies1.Left = 450
        chkappolicies2.Left = 450
        chkappolicies3.Left = 450
        chkappolicies4.Left = 450
        chkappolicies5.Visible = False
        ' All four rules start ticked on every visit.
        chkappolicies1.Checked = True
        chkappolicies2.Checked = True
        chkappolicies3.Checked = True
        chkappolicies4.Checked = True
        lblappolicies8.Visible = False
        lblappolicies9.Visible = False
        lblappolicies10.Visible = False
        txtappolicy1.Visible = False
        butappolicysearch.Visible = False
        lblappolicies11.Visible = False
        lblappolicies12.Visible = False
        butappolicyadd.Visible = False
        butappolicyapply.Visible = True
    End Sub

    ''' <summary>
    ''' Local EAP General and EAP-Fast Parameters share paneleapgeneral, with one caption and box per
    ''' row. Each sets every row, so they work in either order.
    ''' </summary>
    Private Sub proctoenable_eapgeneral()
        Call procto_vis_inviscontrols()
        paneleapgeneral.Visible = True
        paneleapgeneral.Location = New Point(3, 3)
        paneleapgeneral.AutoScroll = True
        paneleapgeneral.Dock = DockStyle.Fill
        ' Every row of the panel is set here, each caption with its default value, so the screen
        ' looks the same however it was left. The defaults are 100, 30, 20, 0, 30 and 2, then the
        ' combo at its first item, then 1 and 2 for the EAPOL-Key rows.
        lbllocaleapgeneral1.Text = "Local EAP > General"
        lbllocaleapgeneral2.Visible = True
        lbllocaleapgeneral3.Visible = True
        lbllocaleapgeneral4.Visible = True
        lbllocaleapgeneral5.Visible = True
        lbllocaleapgeneral6.Visible = True
        lbllocaleapgeneral7.Visible = True
        txteapgeneral1.Visible = True
        txteapgeneral2.Visible = True
        txteapgeneral3.Visible = True
        txteapgeneral4.Visible = True
        txteapgeneral5.Visible = True
        lbllocaleapgeneral2.Text = "Local Auth Active Timeout (in secs)"
        txteapgeneral1.Text = "100"
        lbllocaleapgeneral3.Text = "Identity Request Timeout (in secs)"
        txteapgeneral2.Text = "30"
        lbllocaleapgeneral4.Text = "Identity Request Max Retries"
        txteapgeneral3.Text = "20"
        lbllocaleapgeneral5.Text = "Dynamic WEP Key Index"
        txteapgeneral4.Text = "0"
        lbllocaleapgeneral6.Text = "Request Timeout (in secs)"
        txteapgeneral5.Text = "30"
        lbllocaleapgeneral7.Text = "Request Max Retries"
        ' txteapgeneral6 is shown here rather than with the five boxes above because EAP-Fast
        ' Parameters hides it; this line brings it back.
        txteapgeneral6.Visible = True
        txteapgeneral6.Text = "2"
        ' Hides the check box that EAP-Fast Parameters puts on the sixth row.
        chkeapgeneral1.Visible = False
        lbllocaleapgeneral8.Visible = True
        lbllocaleapgeneral8.Text = "Max-Login Ignore Identity Response"
        cboeapgeneral1.Visible = True
        ' Needs cboeapgeneral1 to hold at least one item, as with any SelectedIndex of 0.
        cboeapgeneral1.SelectedIndex = 0
        lbllocaleapgeneral9.Visible = True
        lbllocaleapgeneral9.Text = "EAPOL-Key Timeout (in secs)"
        txteapgeneral8.Visible = True
        txteapgeneral8.Text = "1"
        lbllocaleapgeneral10.Visible = True
        lbllocaleapgeneral10.Text = "EAPOL-Key Max Retries"
        txteapgeneral9.Visible = True
        txteapgeneral9.Text = "2"
        ' lbllocaleapgeneral11 is hidden on both screens.
        lbllocaleapgeneral11.Visible = False
        butlocaleapgeneral1.Visible = True
        butlocaleapgeneral1.Text = "Apply"
    End Sub
    Private Sub proctoenable_eapfastparameters()
        Call procto_vis_inviscontrols()
        paneleapgeneral.Visible = True
        paneleapgeneral.Location = New Point(3, 3)
        paneleapgeneral.AutoScroll = True
        paneleapgeneral.Dock = DockStyle.Fill
        lbllocaleapgeneral1.Text = "Local EAP > EAP-Fast Parameters"
        lbllocaleapgeneral2.Visible = True
        lbllocaleapgeneral3.Visible = True
        lbllocaleapgeneral4.Visible = True
        lbllocaleapgeneral5.Visible = True
        lbllocaleapgeneral6.Visible = True
        lbllocaleapgeneral7.Visible = True
        txteapgeneral1.Visible = True
        txteapgeneral2.Visible = True
        txteapgeneral3.Visible = True
        txteapgeneral4.Visible = True
        txteapgeneral5.Visible = True
        ' The same first six rows get new captions. Every value is a fixed string set on each
        ' visit, not read from the database.
        lbllocaleapgeneral2.Text = "Server Key (in hex)"
        txteapgeneral1.Text = "****"
        lbllocaleapgeneral3.Text = "Confirm Server Key"
        txteapgeneral2.Text = "****"
        lbllocaleapgeneral4.Text = "Time to live for the PAC (in days)"
        txteapgeneral3.Text = "10"
        lbllocaleapgeneral5.Text = "Authority ID (in hex)"
        txteapgeneral4.Text = "436973636f"
        lbllocaleapgeneral6.Text = "Authority ID Information"
        txteapgeneral5.Text = "Cisco A-ID"
        ' The check box takes the place of the sixth box on the same row.
        lbllocaleapgeneral7.Text = "Anonymous Provision"
        txteapgeneral6.Visible = False
        chkeapgeneral1.Visible = True
        chkeapgeneral1.Text = "Enabled"
        chkeapgeneral1.Checked = True
        ' The combo row and the two EAPOL-Key rows are hidden; proctoenable_eapgeneral shows them
        ' again.
        lbllocaleapgeneral8.Visible = False
        cboeapgeneral1.Visible = False
        lbllocaleapgeneral9.Visible = False
        txteapgeneral8.Visible = False
        lbllocaleapgeneral10.Visible = False
        txteapgeneral9.Visible = False
        lbllocaleapgeneral11.Visible = False
        butlocaleapgeneral1.Visible = True
        butlocaleapgeneral1.Text = "Apply"
    End Sub
    ''' <summary>
    ''' Reuses the priority order panel of the management user. That screen sets the captions and
    ''' lists changed here and shows its note again.
    ''' </summary>
    Private Sub proctoenable_eapauthpriority()
        Call procto_vis_inviscontrols()
        panelpriorityorder.Visible = True
        panelpriorityorder.Dock = DockStyle.Fill
        panelpriorityorder.Location = New Point(3, 3)
        lblpriorityorder.Text = "Local EAP > Authentication Priority"
        lblpriorityorderauthentication.Text = "User credentials"
        ' Both lists are cleared before the two entries are added, so a repeated visit does not
        ' duplicate them and no entry from the management screen stays behind. LOCAL is added
        ' before LDAP, so it appears first.
        lstpriorityorder1.Items.Clear()
        lstpriorityorder2.Items.Clear()
        lstpriorityorder2.Items.Add("LOCAL")
        lstpriorityorder2.Items.Add("LDAP")
        lblpriorityorder1.Visible = False
    End Sub

    ''' <summary>
    ''' The CIDs lists and the vendor certificates share panelmonitor with the ACL screens and the
    ''' screens of frmwirelesssimulator.MobilityMediaScreens.vb. "sensors", "shunned", "cacert" and
    ''' "idcert" pick the variant.
    ''' </summary>
    Private Sub proctoenable_cids(ByVal strtext As String)
        ' Each variant passes three things: a title, a fixed column header whose second line is a
        ' dashed rule, and a caption for the panel's button. Any other strtext changes nothing.
        If strtext = "sensors" Then
            ' The header lines are joined with vbCrLf and aligned with spaces, so the columns line
            ' up only in a fixed-width font.
            Call procto_showlist_inmonitorpanel("CIDs > Sensors", _
                "Index  Server Address   Port  Username  State    Query Interval  Last Query (count)" & vbCrLf & _
                "-------------------------------------------------------------------------------------", "New...")
        ElseIf strtext = "shunned" Then
            ' The shunned clients list gets a Re-sync button instead of New.
            Call procto_showlist_inmonitorpanel("CIDs > Shunned Clients", _
                "IP Address       Last MAC Address    Expire    Sensor IP / Index" & vbCrLf & _
                "------------------------------------------------------------------", "Re-sync")
        ElseIf strtext = "cacert" Then
            ' The two certificate lists share the layout and the Download button. Only the second
            ' column differs: Issuer for the CA list and Subject for the ID list.
            Call procto_showlist_inmonitorpanel("Vendor Certs > CA Certificate", _
                "CA Certificate Name     Issuer              Valid Until" & vbCrLf & _
                "--------------------------------------------------------", "Download")
        ElseIf strtext = "idcert" Then
            Call procto_showlist_inmonitorpanel("Vendor Certs > ID Certificate", _
                "ID Certificate Name     Subject             Valid Until" & vbCrLf & _
                "--------------------------------------------------------", "Download")
        End If
    End Sub
    ''' <summary>
    ''' "acl" shows the access control lists and "cacl" the CPU access control list.
    ''' </summary>
    Private Sub proctoenable_acls(ByVal strtext As String)
        ' Any other strtext changes nothing. In the "acl" text, the double vbCrLf leaves a blank
        ' line between the counters line and the Name heading.
        If strtext = "acl" Then
            Call procto_showlist_inmonitorpanel("Access Control Lists", _
                "Enable Counters     Disabled" & vbCrLf & vbCrLf & "Name" & vbCrLf & _
                "----------------------------------------", "New...")
        ElseIf strtext = "cacl" Then
            ' The CPU variant shows two status lines with no dashed rule and offers Apply instead
            ' of New.
            Call procto_showlist_inmonitorpanel("CPU Access Control Lists", _
                "Enable CPU ACL      Disabled" & vbCrLf & "ACL Name            none", "Apply")
        End If
    End Sub

End Class
