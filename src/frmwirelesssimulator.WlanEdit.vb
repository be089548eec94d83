' Runs the WLANs screen's create, edit, enable, disable and remove actions. Each action writes to
' the question's rows of tbl_wlans and tbl_layer3sec through the shared OleDb connection con, and
' gcurqid selects the question. butgo_Click dispatches on the action combo: "Create New" shows the
' entry panel, fills the free WLAN IDs and sets strwlanmode to "n". The first Apply then validates
' the profile, inserts a tbl_wlans row and a matching tbl_layer3sec row, and switches strwlanmode
' to "e", so later Applies update those rows keyed by the name held in lblwlanprofname. When
' gblnuserres is True, most screen changes still happen but no row is written and update_userans
' is not called.
Imports System.Data.OleDb
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the action named in cbowlans on the selected row of dgwlans; cells 2 and 3 of a row are
    ''' read as profile name and SSID, and cell 4 takes the status text.
    ''' </summary>
    Private Sub butgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butgo.Click
        Dim cmd As OleDbCommand
        Dim i, idx As Integer
        Dim strusrans As String = ""
        Dim strprofname As String = ""
        Dim strssid As String = ""
        Dim blnwlanstatus As Boolean
        Dim blnanscor As Boolean
        blnanscor = True
        ' Create New hides the table and the other panels, makes the entry panel fill the area,
        ' clears the name and SSID, and offers only WLAN IDs not yet used.
        If cbowlans.Text = "Create New" Then
            lbldisplay.Text = "WLANs"
            lblwlannew.Text = "WLAN > New"
            tblwlans.Visible = False
            panelmonitormain.Visible = False
            panelsecurity.Visible = False
            panelwlannew.Visible = True
            panelwlannew.Location = New Point(3, 3)
            panelwlannew.Dock = DockStyle.Fill
            tabwlan.Visible = False
            txtwlanprofname.Text = ""
            txtwlanssid.Text = ""

            procto_vis_wlannewcontrols()

            fillwlanidcombobox()
            cbowlantype.SelectedIndex = 0
            ' Mode "n" tells butwlansapply_Click that the next Apply inserts a new WLAN rather
            ' than updating an existing one.
            strwlanmode = "n"
        ElseIf cbowlans.Text = "Disable Selected" Then
            ' With an empty grid the selection scan below would find nothing, so the method leaves
            ' with its own message.
            If dgwlans.Rows.Count = 0 Then
                MsgBox("No WLAN entry")
                Exit Sub
            End If
            idx = -1
            ' Takes the first selected row; Exit For leaves i equal to idx, and the lines below
            ' index the grid with i. Example: rows 0 to 3 with row 2 selected stops at i = 2.
            For i = 0 To dgwlans.Rows.Count - 1
                If dgwlans.Rows(i).Selected = True Then
                    idx = i
                    Exit For
                End If
            Next
            If idx = -1 Then
                MsgBox("No entry selected,please select a wlan from a table and try")
            Else

                If MsgBox("Are you sure want to disable selected wlan?", MsgBoxStyle.OkCancel, "Confirmation") = MsgBoxResult.Ok Then
                    ' The grid shows Disabled even when gblnuserres is True and nothing is
                    ' written.
                    dgwlans.Rows(i).Cells(4).Value = "Disabled"
                    blnwlanstatus = False
                    If gblnuserres = False Then
                        ' The Boolean is concatenated into the SQL and so appears as the literal
                        ' False, the question id is concatenated too, and only the profile name is
                        ' bound to the placeholder.
                        cmd = New OleDbCommand("update tbl_wlans set wlanstatus=" & blnwlanstatus & " where wlanprofname=? and qid=" & gcurqid, con)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(dgwlans.Rows(i).Cells(2).Value))
                        cmd.ExecuteNonQuery()
                    End If
                End If
            End If
        ElseIf cbowlans.Text = "Enable Selected" Then
            If dgwlans.Rows.Count = 0 Then
                MsgBox("No WLAN entry")
                Exit Sub
            End If
            idx = -1
            For i = 0 To dgwlans.Rows.Count - 1
                If dgwlans.Rows(i).Selected = True Then
                    idx = i
                    Exit For
                End If
            Next
            If idx = -1 Then
                MsgBox("No entry selected,please select a wlan from a table and try")
            Else

                If MsgBox("Are you sure want to enable selected wlan?", MsgBoxStyle.OkCancel, "Confirmation") = MsgBoxResult.Ok Then
                    dgwlans.Rows(i).Cells(4).Value = "Enabled"
                    strprofname = dgwlans.Rows(i).Cells(2).Value
                    strssid = dgwlans.Rows(i).Cells(3).Value
                    strprofname = Trim(strprofname)
                    strssid = Trim(strssid)
                    blnwlanstatus = True
                    ' The answer joins the trimmed profile name, SSID and status with #, so Corp,
                    ' CorpNet and True give "Corp#CorpNet#True".
                    strusrans = strprofname & "#" & strssid & "#" & blnwlanstatus
                    If gblnuserres = False Then
                        Call update_userans(strusrans)
                        ' blnanscor is always True here, so enabling also sets AnsCor to True.
                        cmd = New OleDbCommand("update tbl_wlans set wlanstatus=" & blnwlanstatus & ",AnsCor=" & blnanscor & " where wlanprofname=? and qid=" & gcurqid, con)
                        ' The row is found by the untrimmed cell text, while the answer string
                        ' uses the trimmed one.
                        cmd.Parameters.AddWithValue("?", Convert.ToString(dgwlans.Rows(i).Cells(2).Value))
                        cmd.ExecuteNonQuery()
                    End If
                End If
            End If
        ElseIf cbowlans.Text = "Remove Selected" Then
            If dgwlans.Rows.Count = 0 Then
                MsgBox("No WLAN entry")
                Exit Sub
            End If
            idx = -1
            For i = 0 To dgwlans.Rows.Count - 1
                If dgwlans.Rows(i).Selected = True Then
                    idx = i
                    Exit For
                End If
            Next
            If idx = -1 Then
                MsgBox("No entry selected,please select a wlan from a table and try")
            Else

                If MsgBox("Are you sure want to remove selected wlan?", MsgBoxStyle.OkCancel, "Confirmation") = MsgBoxResult.Ok Then
                    dgwlans.Rows(i).Cells(4).Value = "Enabled"
                    blnwlanstatus = True
                    strprofname = dgwlans.Rows(i).Cells(2).Value
                    strssid = dgwlans.Rows(i).Cells(3).Value
                    strprofname = Trim(strprofname)
                    strssid = Trim(strssid)
                    ' A removal is recorded as "name#ssid#remove", e.g. "Corp#CorpNet#remove",
                    ' with the word remove where Enable puts the status.
                    strusrans = strprofname & "#" & strssid & "#remove"
                    If gblnuserres = False Then
                        Call update_userans(strusrans)
                        ' Deletes the question's row by the trimmed profile name; this statement
                        ' touches only tbl_wlans.
                        cmd = New OleDbCommand("delete * from tbl_wlans where wlanprofname=? and qid=" & gcurqid, con)
                        cmd.Parameters.AddWithValue("?", strprofname)
                        cmd.ExecuteNonQuery()
                        ' The grid row is removed only after the delete and only when gblnuserres
                        ' is False, so with gblnuserres True the row stays on screen.
                        dgwlans.Rows.RemoveAt(i)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Offers the WLAN IDs above the question's highest stored one, up to 16. Example: a maximum of
    ''' 5 gives 6 to 16; no rows give 1 to 16; a maximum of 16 gives an empty list with nothing
    ''' selected.
    ''' </summary>
    Private Sub fillwlanidcombobox()
        Dim i, c As Integer
        Dim cmdwlanid As New OleDbCommand("select max(wlanid) from tbl_wlans where qid=" & gcurqid, con)
        Dim drwlanid As OleDbDataReader = cmdwlanid.ExecuteReader
        If drwlanid.HasRows Then
            drwlanid.Read()
            ' MAX returns one row even when no row matches, holding NULL, and IIf turns that NULL
            ' into 0.
            c = IIf(IsDBNull(drwlanid.Item(0)), 0, drwlanid.Item(0))
        End If
        drwlanid.Close()
        ' A stored maximum of 0 is treated like no WLAN at all, so the IDs start at 1 in both
        ' cases.
        If c = 0 Then
            c = 1
        Else
            c = c + 1
        End If
        cbowlanid.Items.Clear()
        ' When c is above 16 the loop adds nothing.
        For i = c To 16
            cbowlanid.Items.Add(i)
        Next
        If cbowlanid.Items.Count > 0 Then cbowlanid.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Apply has two roles chosen by strwlanmode: in "n" it creates the WLAN and moves to edit
    ''' mode, in "e" it writes the tabs back. In both modes it then hides the entry fields and shows
    ''' the settings tabs.
    ''' </summary>
    Private Sub butwlansapply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butwlansapply.Click
        Dim strssid As String
        If strwlanmode = "n" Then ''===nothing but store configuration and turning into edit mode
            If gblnuserres = False Then
                ' A failed validation leaves strwlanmode at "n" and the entry fields shown, so the
                ' user can correct them and Apply again.
                If validate_wlanprofile() = False Then Exit Sub
                ' The save runs before lblwlanprofname is set; later updates key on that label, so
                ' it must hold the name just inserted.
                call save_wlandetails()
            End If
            lblwlanprofname.Text = txtwlanprofname.Text
            lblwlantype1.Text = "WLAN"
            strssid = txtwlanssid.Text
            ' The SSID label falls back to the profile name, as save_wlandetails does for the
            ' stored SSID.
            If strssid = "" Then strssid = txtwlanprofname.Text
            lblwlannew.Text = "WLANs  > Edit " & txtwlanprofname.Text
            lblssid.Text = strssid
            chkwlanstatus.Checked = False
            ' From here on Apply updates instead of inserting; with gblnuserres True the mode
            ' switches even though nothing was saved.
            strwlanmode = "e"
        ElseIf strwlanmode = "e" Then
            If gblnuserres = False Then
                Call update_wlans_details()
            End If
        End If
        lblwlantype.Visible = False
        lblwlanprfname.Visible = False
        lblwlanssid.Visible = False
        lblwlanid.Visible = False
        cbowlantype.Visible = False
        txtwlanprofname.Visible = False
        txtwlanssid.Visible = False
        cbowlanid.Visible = False
        tabwlan.Visible = True
        ' The tab control is placed below the header and sized to the new-WLAN panel.
        tabwlan.Location = New Point(6, 43)
        tabwlan.Width = panelwlannew.Width
        tabwlan.Height = panelwlannew.Height
        panelwlansadvanced.Dock = DockStyle.Fill
        ' The lists are refilled after any save, so the values just stored were read from the
        ' combos before these lists were cleared.
        Call fill_wlan_interface_group()
        Call fill_radiusserver_details()
    End Sub
    Private Sub fill_wlan_interface_group()
        cbointerfacegroup.Items.Clear()
        cbointerfacegroup.Items.Add("Management")
        ' Lists Management first, then column 1 of each interface row of the question whose
        ' userstatus is Yes, using the Access Yes literal.
        Dim cmdinf As New OleDbCommand("select * from tbl_controller_interfacedetails  where qid=" & gcurqid & " and userstatus=yes", con)
        Dim drinf As OleDbDataReader = cmdinf.ExecuteReader
        Do While drinf.Read = True
            cbointerfacegroup.Items.Add(drinf.Item(1))
        Loop
        drinf.Close()
    End Sub
    ''' <summary>
    ''' Each server list gets "None" plus at most one server. Row 0 of a table goes to slot 1, row 1
    ''' to slot 2, row 2 to slot 3, and later rows are ignored. Column 2 holds the server text.
    ''' The EAP profile list gets the question's local EAP profiles.
    ''' </summary>
    Private Sub fill_radiusserver_details()
        ' i starts at 0 by Integer default and is reset before each table, so each table's rows
        ' count from slot 1 again.
        Dim i As Integer
        Dim strserver As String

        cboradiusauthserv1.Items.Clear()
        cboradiusauthserv2.Items.Clear()
        cboradiusauthserv3.Items.Clear()

        cboradiusaccserv1.Items.Clear()
        cboradiusaccserv2.Items.Clear()
        cboradiusaccserv3.Items.Clear()

        cboldapserv1.Items.Clear()
        cboldapserv2.Items.Clear()
        cboldapserv3.Items.Clear()

        cboradiusauthserv1.Items.Add("None")
        cboradiusauthserv2.Items.Add("None")
        cboradiusauthserv3.Items.Add("None")

        cboradiusaccserv1.Items.Add("None")
        cboradiusaccserv2.Items.Add("None")
        cboradiusaccserv3.Items.Add("None")

        cboldapserv1.Items.Add("None")
        cboldapserv2.Items.Add("None")
        cboldapserv3.Items.Add("None")
        ' The three server tables are read without a question filter, while the EAP profiles below
        ' are filtered by question.
        Dim cmdserv As New OleDbCommand("select * from tbl_radiusauthentication", con)
        Dim drserv As OleDbDataReader = cmdserv.ExecuteReader
        Do While drserv.Read = True
            strserver = drserv.Item(2)
            If i = 0 Then
                cboradiusauthserv1.Items.Add(strserver)
            ElseIf i = 1 Then
                cboradiusauthserv2.Items.Add(strserver)
            ElseIf i = 2 Then
                cboradiusauthserv3.Items.Add(strserver)
            End If
            i = i + 1
        Loop
        drserv.Close()
        i = 0
        cmdserv = New OleDbCommand("select * from tbl_radiusaccounting", con)
        drserv = cmdserv.ExecuteReader
        Do While drserv.Read = True
            strserver = drserv.Item(2)
            If i = 0 Then
                cboradiusaccserv1.Items.Add(strserver)
            ElseIf i = 1 Then
                cboradiusaccserv2.Items.Add(strserver)
            ElseIf i = 2 Then
                cboradiusaccserv3.Items.Add(strserver)
            End If
            i = i + 1
        Loop
        drserv.Close()
        i = 0
        cmdserv = New OleDbCommand("select * from tbl_ldap", con)
        drserv = cmdserv.ExecuteReader
        Do While drserv.Read = True
            strserver = drserv.Item(2)
            If i = 0 Then
                cboldapserv1.Items.Add(strserver)
            ElseIf i = 1 Then
                cboldapserv2.Items.Add(strserver)
            ElseIf i = 2 Then
                cboldapserv3.Items.Add(strserver)
            End If
            i = i + 1
        Loop
        drserv.Close()
        cboeapprofname.Items.Clear()
        ' Profiles are matched on the question id bound as a parameter and listed by their
        ' eapprofname column.
        cmdserv = New OleDbCommand("select * from tbl_localeap where qid=?", con)
        cmdserv.Parameters.AddWithValue("?", gcurqid)
        drserv = cmdserv.ExecuteReader
        Do While drserv.Read = True
            cboeapprofname.Items.Add(drserv.Item("eapprofname"))
        Loop
        drserv.Close()
    End Sub
    ''' <summary>
    ''' Inserts the new WLAN from the entry fields and every settings tab, then inserts its layer 3
    ''' row under the same profile name.
    ''' </summary>
    Private Sub save_wlandetails()
        Dim strauthcypher As String = ""
        Dim strssid As String = txtwlanssid.Text
        Dim streapprofname As String
        Dim cmdinswlans As OleDbCommand
        Dim blnmcastvlanfeature As Boolean
        Dim blnbroadcastssid As Boolean
        Dim blnapcac As Boolean
        Dim blnclientcac As Boolean
        Dim blnmacfilter As Boolean
        Dim blnwpapolicy As Boolean
        Dim blnwpa2policy As Boolean
        Dim blnradiusauthserver As Boolean
        Dim blnradiusaccserver As Boolean
        Dim blnlocaleap As Boolean
        ' An empty SSID is stored as the profile name.
        If strssid = "" Then strssid = txtwlanprofname.Text
        If chkvlanfeature.Checked = True Then
            blnmcastvlanfeature = True
        Else
            blnmcastvlanfeature = False
        End If
        If chkbroadcastssid.Checked = True Then
            blnbroadcastssid = True
        Else
            blnbroadcastssid = False
        End If
        If chkmacfiltering.Checked = True Then
            blnmacfilter = True
        Else
            blnmacfilter = False
        End If
        If chkwpapolicy.Checked = True Then
            blnwpapolicy = True
        Else
            blnwpapolicy = False
        End If
        If chkwpa2policy.Checked = True Then
            blnwpa2policy = True
        Else
            blnwpa2policy = False
        End If
        ' The two cipher boxes fold into one value: AES alone, TKIP alone, Both, or NA when
        ' neither is ticked.
        If chkwpaaes.Checked = True And chkwpatkip.Checked = False Then
            strauthcypher = "AES"
        ElseIf chkwpaaes.Checked = False And chkwpatkip.Checked = True Then
            strauthcypher = "TKIP"
        ElseIf chkwpaaes.Checked = True And chkwpatkip.Checked = True Then
            strauthcypher = "Both"
        Else
            strauthcypher = "NA"
        End If
        If chkapcac.Checked = True Then
            blnapcac = True
        Else
            blnapcac = False
        End If
        If chkclientcac.Checked = True Then
            blnclientcac = True
        Else
            blnclientcac = False
        End If
        ' An empty key is replaced in the text box itself, so the screen then shows NA too.
        If txtpskformat.Text = "" Then txtpskformat.Text = "NA"
        If chkradiusaccserver.Checked = True Then
            blnradiusaccserver = True
        Else
            blnradiusaccserver = False
        End If
        If chkradiusauthserver.Checked = True Then
            blnradiusauthserver = True
        Else
            blnradiusauthserver = False
        End If
        If chklocaleap.Checked = True Then
            blnlocaleap = True
        Else
            blnlocaleap = False
        End If
        streapprofname = cboeapprofname.Text
        ' An empty EAP profile choice is stored as NA.
        If streapprofname = "" Then streapprofname = "NA"

        ' Booleans, the two numeric fields, the question id, userstatus and Anscor are
        ' concatenated into the SQL, with the last two always True. The rest are bound by
        ' position, so the 24 AddWithValue calls below must follow the order of the 24 ? marks.
        ' Val keeps the leading number of the text, so "25x" gives 25 and "" gives 0.
        cmdinswlans = New OleDbCommand("insert into tbl_wlans(wlantype,wlanprofname,wlanSSID,wlanid,radiopolicy,interfacegroup,mcastvlanfeature,broadcastssid,layer2security,macfiltering,wpapolicy,wpa2policy,wpa2encryption,authkeymgmt,pskformat,pskvalue,qosvalue,WMMpolicy,apcac,clientcac,maxallowclient,layer3security,radiusauthserv1,radiusauthserv2,radiusauthserv3,radiusaccserv1,radiusaccserv2,radiusaccserv3,ldapserv1,ldapserv2,ldapserv3,radiusauth,radiusacc,qid,userstatus,Anscor,localeap,localeapprofname,sessiontimeout) values(?,?,?,?,?,?," & blnmcastvlanfeature & "," & blnbroadcastssid & ",?," & blnmacfilter & "," & blnwpapolicy & "," & blnwpa2policy & ",?,?,?,?,?,?," & blnapcac & "," & blnclientcac & "," & Val(txtwlanmaxallowedclients.Text) & ",?,?,?,?,?,?,?,?,?,?," & blnradiusauthserver & "," & blnradiusaccserver & "," & gcurqid & "," & True & "," & True & "," & blnlocaleap & ",?," & Val(txtwlanensessiontimeout.Text) & ")", con)
        ' The bound values follow the column list: type, name, SSID, ID, radio policy and
        ' interface group fill the first six marks.
        cmdinswlans.Parameters.AddWithValue("?", cbowlantype.Text)
        cmdinswlans.Parameters.AddWithValue("?", txtwlanprofname.Text)
        cmdinswlans.Parameters.AddWithValue("?", strssid)
        cmdinswlans.Parameters.AddWithValue("?", cbowlanid.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiopolicy.Text)
        cmdinswlans.Parameters.AddWithValue("?", cbointerfacegroup.Text)
        cmdinswlans.Parameters.AddWithValue("?", cbolayer2security.Text)
        cmdinswlans.Parameters.AddWithValue("?", strauthcypher)
        cmdinswlans.Parameters.AddWithValue("?", cboauthkeymgmt.Text)
        cmdinswlans.Parameters.AddWithValue("?", cbopskformat.Text)
        cmdinswlans.Parameters.AddWithValue("?", txtpskformat.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboqos.Text)
        cmdinswlans.Parameters.AddWithValue("?", cbowmmpolicy.Text)
        cmdinswlans.Parameters.AddWithValue("?", cbolayer3sec.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiusauthserv1.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiusauthserv2.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiusauthserv3.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiusaccserv1.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiusaccserv2.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboradiusaccserv3.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboldapserv1.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboldapserv2.Text)
        cmdinswlans.Parameters.AddWithValue("?", cboldapserv3.Text)
        ' The EAP profile name is stored with a leading space, so NA becomes " NA";
        ' update_wlans_details stores it the same way.
        cmdinswlans.Parameters.AddWithValue("?", " " & streapprofname)
        cmdinswlans.ExecuteNonQuery()

        ' The layer 3 row must carry the same profile name, since update_wlans_details finds both
        ' rows by it.
        Call proctoinsert_layer3sectable(txtwlanprofname.Text)

    End Sub
    ''' <summary>
    ''' Inserts the question's tbl_layer3sec row for the given profile name from the layer 3 tab;
    ''' each radio flag is read separately, so each column holds its own button's state.
    ''' </summary>
    Private Sub proctoinsert_layer3sectable(ByVal strwlanprofname As String)

        Dim cmdins As OleDbCommand
        Dim blnwebpolicy As Boolean
        Dim blnlayer3auth As Boolean
        Dim blnlayer3passthru As Boolean
        Dim blncondwebreq As Boolean
        Dim blnsplashwebreq As Boolean
        Dim blnoverrglobalconfig As Boolean

        If Me.chkwebpolicy.Checked = True Then
            blnwebpolicy = True
        Else
            blnwebpolicy = False
        End If
        If Me.rdolayer3authentication.Checked = True Then
            blnlayer3auth = True
        Else
            blnlayer3auth = False
        End If
        If Me.rdolayer3passthrough.Checked = True Then
            blnlayer3passthru = True
        Else
            blnlayer3passthru = False
        End If
        If Me.rdoconditionalwebreq.Checked = True Then
            blncondwebreq = True
        Else
            blncondwebreq = False
        End If
        If Me.rdosplashwebreq.Checked = True Then
            blnsplashwebreq = True
        Else
            blnsplashwebreq = False
        End If
        If Me.chkoverrideglobalconfig.Checked = True Then
            blnoverrglobalconfig = True
        Else
            blnoverrglobalconfig = False
        End If

        ' The three ? marks take, in order, the profile name, the layer 3 security choice and the
        ' pre-auth ACL. The flags, the question id, userstatus and AnsCor are concatenated, with
        ' the last two always True.
        cmdins = New OleDbCommand("insert into tbl_layer3sec(wlanprofname,layer3sec,webpolicy,layer3authentication,layer3passthrough,layer3condwebrequest,layer3splashwebrequest,preauthacl,overrideglobalconfig,qid,userstatus,AnsCor) values(?,?," & blnwebpolicy & "," & blnlayer3auth & "," & blnlayer3passthru & "," & blncondwebreq & "," & blnsplashwebreq & ",?," & blnoverrglobalconfig & "," & gcurqid & "," & True & "," & True & ")", con)
        cmdins.Parameters.AddWithValue("?", strwlanprofname)
        cmdins.Parameters.AddWithValue("?", cbolayer3sec.Text)
        cmdins.Parameters.AddWithValue("?", cbopreauthacl.Text)
        cmdins.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Shows the WLAN > New entry: type, profile name, SSID, WLAN ID, Apply and Back.
    ''' </summary>
    Private Sub procto_vis_wlannewcontrols()
        lblwlantype.Visible = True
        cbowlantype.Visible = True
        lblwlanprfname.Visible = True
        txtwlanprofname.Visible = True
        lblwlanssid.Visible = True
        txtwlanssid.Visible = True
        lblwlanid.Visible = True
        cbowlanid.Visible = True
        butwlansapply.Visible = True
        butwlansback.Visible = True
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure. The profile name is the key of the
    ''' question's WLAN and layer 3 rows, so it must be given and not be held already; the insert
    ''' also needs a WLAN ID.
    ''' </summary>
    Private Function validate_wlanprofile() As Boolean
        validate_wlanprofile = True
        If txtwlanprofname.Text = "" Then
            MsgBox("Please enter profile name")
            validate_wlanprofile = False
            Exit Function
        End If
        ' The duplicate check binds both name and question id, so the same name may still exist
        ' under another question.
        Dim cmdprofname As New OleDbCommand("select * from tbl_wlans where wlanprofname=? and qid=?", con)
        cmdprofname.Parameters.AddWithValue("?", txtwlanprofname.Text)
        cmdprofname.Parameters.AddWithValue("?", gcurqid)
        Dim drprofname As OleDbDataReader = cmdprofname.ExecuteReader
        If drprofname.HasRows = True Then
            MsgBox("Wlan with same profile name already exists")
            validate_wlanprofile = False
            drprofname.Close()
            Exit Function
        End If
        drprofname.Close()
        ' The ID list is empty once the question holds WLAN ID 16.
        If cbowlanid.Text = "" Then
            MsgBox("Please select wlan id")
            validate_wlanprofile = False
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Writes the edit tabs back to the question's tbl_wlans and tbl_layer3sec rows of the
    ''' profile, with the values worked out as save_wlandetails works them out.
    ''' </summary>
    Private Sub update_wlans_details()
        Dim strauthcypher As String
        Dim streapprofname As String
        Dim cmdupd As OleDbCommand
        If chkwpaaes.Checked = True And chkwpatkip.Checked = False Then
            strauthcypher = "AES"
        ElseIf chkwpaaes.Checked = False And chkwpatkip.Checked = True Then
            strauthcypher = "TKIP"
        ElseIf chkwpaaes.Checked = True And chkwpatkip.Checked = True Then
            strauthcypher = "Both"
        Else
            strauthcypher = "NA"
        End If
        If txtpskformat.Text = "" Then txtpskformat.Text = "NA"
        streapprofname = cboeapprofname.Text
        If streapprofname = "" Then streapprofname = "NA"

        ' All 35 values are bound by position, Booleans included, so the AddWithValue calls must
        ' follow the SET list and then the two WHERE keys. userstatus and AnsCor are not part of
        ' this update.
        cmdupd = New OleDbCommand("update tbl_wlans set wlanstatus=?,radiopolicy=?,interfacegroup=?,mcastvlanfeature=?,broadcastssid=?,layer2security=?,macfiltering=?,wpapolicy=?,wpa2policy=?,wpa2encryption=?,authkeymgmt=?,pskformat=?,pskvalue=?,qosvalue=?,WMMpolicy=?,apcac=?,clientcac=?,maxallowclient=?,layer3security=?,radiusauthserv1=?,radiusauthserv2=?,radiusauthserv3=?,radiusaccserv1=?,radiusaccserv2=?,radiusaccserv3=?,ldapserv1=?,ldapserv2=?,ldapserv3=?,radiusauth=?,radiusacc=?,localeap=?,localeapprofname=?,sessiontimeout=? where wlanprofname=? and qid=?", con)
        ' wlanstatus follows the status box, which Apply cleared when the WLAN was created.
        cmdupd.Parameters.AddWithValue("?", chkwlanstatus.Checked)
        cmdupd.Parameters.AddWithValue("?", cboradiopolicy.Text)
        cmdupd.Parameters.AddWithValue("?", cbointerfacegroup.Text)
        cmdupd.Parameters.AddWithValue("?", chkvlanfeature.Checked)
        cmdupd.Parameters.AddWithValue("?", chkbroadcastssid.Checked)
        cmdupd.Parameters.AddWithValue("?", cbolayer2security.Text)
        cmdupd.Parameters.AddWithValue("?", chkmacfiltering.Checked)
        cmdupd.Parameters.AddWithValue("?", chkwpapolicy.Checked)
        cmdupd.Parameters.AddWithValue("?", chkwpa2policy.Checked)
        cmdupd.Parameters.AddWithValue("?", strauthcypher)
        cmdupd.Parameters.AddWithValue("?", cboauthkeymgmt.Text)
        cmdupd.Parameters.AddWithValue("?", cbopskformat.Text)
        cmdupd.Parameters.AddWithValue("?", txtpskformat.Text)
        cmdupd.Parameters.AddWithValue("?", cboqos.Text)
        cmdupd.Parameters.AddWithValue("?", cbowmmpolicy.Text)
        cmdupd.Parameters.AddWithValue("?", chkapcac.Checked)
        cmdupd.Parameters.AddWithValue("?", chkclientcac.Checked)
        ' Val gives 0 for an empty or non-numeric client limit, as on insert.
        cmdupd.Parameters.AddWithValue("?", Val(txtwlanmaxallowedclients.Text))
        cmdupd.Parameters.AddWithValue("?", cbolayer3sec.Text)
        cmdupd.Parameters.AddWithValue("?", cboradiusauthserv1.Text)
        cmdupd.Parameters.AddWithValue("?", cboradiusauthserv2.Text)
        cmdupd.Parameters.AddWithValue("?", cboradiusauthserv3.Text)
        cmdupd.Parameters.AddWithValue("?", cboradiusaccserv1.Text)
        cmdupd.Parameters.AddWithValue("?", cboradiusaccserv2.Text)
        cmdupd.Parameters.AddWithValue("?", cboradiusaccserv3.Text)
        cmdupd.Parameters.AddWithValue("?", cboldapserv1.Text)
        cmdupd.Parameters.AddWithValue("?", cboldapserv2.Text)
        cmdupd.Parameters.AddWithValue("?", cboldapserv3.Text)
        cmdupd.Parameters.AddWithValue("?", chkradiusauthserver.Checked)
        cmdupd.Parameters.AddWithValue("?", chkradiusaccserver.Checked)
        cmdupd.Parameters.AddWithValue("?", chklocaleap.Checked)
        cmdupd.Parameters.AddWithValue("?", " " & streapprofname)
        cmdupd.Parameters.AddWithValue("?", Val(txtwlanensessiontimeout.Text))
        ' The key is the label set on the first Apply, not the name text box, so the row found is
        ' the one that Apply inserted.
        cmdupd.Parameters.AddWithValue("?", lblwlanprofname.Text)
        cmdupd.Parameters.AddWithValue("?", gcurqid)
        cmdupd.ExecuteNonQuery()

        ' The layer 3 row is found by the same name and question, so it matches only if
        ' proctoinsert_layer3sectable inserted it under that name.
        cmdupd = New OleDbCommand("update tbl_layer3sec set layer3sec=?,webpolicy=?,layer3authentication=?,layer3passthrough=?,layer3condwebrequest=?,layer3splashwebrequest=?,preauthacl=?,overrideglobalconfig=? where wlanprofname=? and qid=?", con)
        cmdupd.Parameters.AddWithValue("?", cbolayer3sec.Text)
        cmdupd.Parameters.AddWithValue("?", chkwebpolicy.Checked)
        cmdupd.Parameters.AddWithValue("?", rdolayer3authentication.Checked)
        cmdupd.Parameters.AddWithValue("?", rdolayer3passthrough.Checked)
        cmdupd.Parameters.AddWithValue("?", rdoconditionalwebreq.Checked)
        cmdupd.Parameters.AddWithValue("?", rdosplashwebreq.Checked)
        cmdupd.Parameters.AddWithValue("?", cbopreauthacl.Text)
        cmdupd.Parameters.AddWithValue("?", chkoverrideglobalconfig.Checked)
        cmdupd.Parameters.AddWithValue("?", lblwlanprofname.Text)
        cmdupd.Parameters.AddWithValue("?", gcurqid)
        cmdupd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' The PSK format and key, which the WLANs screen hides, are asked for when PSK is the key
    ''' management.
    ''' </summary>
    Private Sub cboauthkeymgmt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboauthkeymgmt.SelectedIndexChanged
        ' The match is on the exact text PSK; any other choice hides all three controls.
        If cboauthkeymgmt.Text = "PSK" Then
            lblpskformat.Visible = True
            cbopskformat.Visible = True
            txtpskformat.Visible = True
        Else
            lblpskformat.Visible = False
            cbopskformat.Visible = False
            txtpskformat.Visible = False
        End If
    End Sub
    Private Sub butwlansback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butwlansback.Click
        ' Back saves nothing itself and hands over to proctodosplay_wlans.
        Call proctodosplay_wlans()
    End Sub
End Class
