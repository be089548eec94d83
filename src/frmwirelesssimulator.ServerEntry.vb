Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The New and Edit screens of the RADIUS authentication, RADIUS accounting and LDAP servers
    ''' (strradiustext "auth", "acc", "ldap") on panelradiusauthentication, under the label texts
    ''' butradiusapply_Click tests. For LDAP the shared secret boxes hold the User Base DN and the
    ''' User Attribute and the format list the bind, as the LDAP save routines read them.
    ''' </summary>
    Private Sub procto_visible_radiusentrycontrols(ByVal strscreen As String)
        Dim blnauth As Boolean = (strradiustext = "auth")
        Dim blnldap As Boolean = (strradiustext = "ldap")
        If blnauth Then
            lblradiusdescription.Text = "RADIUS Authentication Servers > " & strscreen
        ElseIf blnldap Then
            lblradiusdescription.Text = "LDAP Servers > " & strscreen
        Else
            lblradiusdescription.Text = "RADIUS Accounting Servers > " & strscreen
        End If
        dgradiusserver.Visible = False
        dgradiusacc.Visible = False
        dgldap.Visible = False
        lblstationidtype.Visible = False
        cbostationidtype.Visible = False
        lblaeskeywrap.Visible = False
        chkaeskeywrap.Visible = False
        lblaeskeywrap1.Visible = False
        lblmacdelimeter.Visible = False
        cbomacdelimeter.Visible = False
        lblstationidtype1.Visible = False
        butradiusnew.Visible = False
        butradiusapply.Visible = True
        butradiusback.Visible = True
        panelradiusauthentication.Visible = True
        panelradiusauthentication.Location = New Point(11, 45)
        ' As high as the screen leaves, so its own scroll bar reaches the lower rows.
        panelradiusauthentication.Size = New Size(640, panelradius.ClientSize.Height - 50)
        ' New offers a free index in the list; Edit shows the server's index, and its address, fixed.
        cboserverindex.Visible = (strscreen = "New")
        lblserverind.Visible = (strscreen = "Edit")
        txtserveripadd.ReadOnly = (strscreen = "Edit")
        cbosharedsecretformat.Items.Clear()
        If blnldap Then
            lblsharedsecretformat.Text = "Simple Bind"
            lblsharedsecret.Text = "User Base DN"
            lblconfirmsharedsecret.Text = "User Attribute"
            cbosharedsecretformat.Items.AddRange(New Object() {"Anonymous", "Authenticated"})
            txtsharedsecret.PasswordChar = Nothing
            txtconfirmsharedsecret.PasswordChar = Nothing
        Else
            lblsharedsecretformat.Text = "Shared Secret Format"
            lblsharedsecret.Text = "Shared Secret"
            lblconfirmsharedsecret.Text = "Confirm Shared Secret"
            cbosharedsecretformat.Items.AddRange(New Object() {"ASCII", "Hex"})
            txtsharedsecret.PasswordChar = "*"c
            txtconfirmsharedsecret.PasswordChar = "*"c
        End If
        ' Key wrap, RFC 3576 and management are authentication fields; the object type is LDAP's.
        lblkeywrap1.Visible = blnauth
        chkkeywrap1.Visible = blnauth
        lblkeywrap2.Visible = blnauth
        lblsupportedrfc.Visible = blnauth
        cboserverrfcsupport.Visible = blnauth
        lblradiusmanagement.Visible = blnauth
        chkmanagement.Visible = blnauth
        lblnetworkuser.Visible = Not blnldap
        chknetworkuser.Visible = Not blnldap
        lblipsec.Visible = Not blnldap
        chkipsec.Visible = Not blnldap
        lbluserobjecttype.Visible = blnldap
        txtuserobjecttype.Visible = blnldap
        ' The object type takes the key wrap row, under the User Attribute.
        lbluserobjecttype.Location = lblkeywrap1.Location
        txtuserobjecttype.Location = New Point(txtsharedsecret.Left, lblkeywrap1.Top - 3)
    End Sub

    Private Sub butradiusnew_Click(sender As Object, e As EventArgs) Handles butradiusnew.Click
        Dim cmd As OleDbCommand
        Dim rd As OleDbDataReader
        Dim lstused As New List(Of Integer)
        If strradiustext = "auth" Then
            cmd = New OleDbCommand("select serv_index from tbl_radiusauthentication where qid=?", con)
            cmd.Parameters.AddWithValue("?", gcurqid)
            txtportnum.Text = "1812"
        ElseIf strradiustext = "acc" Then
            cmd = New OleDbCommand("select serv_index from tbl_radiusaccounting", con)
            txtportnum.Text = "1813"
        ElseIf strradiustext = "ldap" Then
            cmd = New OleDbCommand("select serv_index from tbl_ldap", con)
            txtportnum.Text = "389"
        Else
            Exit Sub
        End If
        rd = cmd.ExecuteReader
        Do While rd.Read
            lstused.Add(rd("serv_index"))
        Loop
        rd.Close()
        Call procto_visible_radiusentrycontrols("New")
        Call procto_fill_freeserverindexes(cboserverindex, lstused, 17)
        txtserveripadd.Text = ""
        cbosharedsecretformat.SelectedIndex = 0
        txtsharedsecret.Text = ""
        txtconfirmsharedsecret.Text = ""
        txtuserobjecttype.Text = ""
        chkkeywrap1.Checked = False
        cboserverstatus.SelectedIndex = 0
        cboserverrfcsupport.SelectedIndex = 0
        txtservertimeout.Text = "2"
        chknetworkuser.Checked = True
        chkmanagement.Checked = True
        chkipsec.Checked = False
    End Sub

    ''' <summary>
    ''' Offers the indexes from 1 to intmax that lstused does not hold, the first one chosen.
    ''' </summary>
    Private Sub procto_fill_freeserverindexes(ByVal cbo As ComboBox, ByVal lstused As List(Of Integer), ByVal intmax As Integer)
        cbo.Items.Clear()
        cbo.Text = ""
        For i As Integer = 1 To intmax
            If Not lstused.Contains(i) Then cbo.Items.Add(CStr(i))
        Next
        If cbo.Items.Count > 0 Then cbo.SelectedIndex = 0
    End Sub

    Private Sub butradiusback_Click(sender As Object, e As EventArgs) Handles butradiusback.Click
        If strradiustext = "auth" Then
            procto_visible_radiuscontrols()
        ElseIf strradiustext = "acc" Then
            procto_visible_radiusacccontrols()
        ElseIf strradiustext = "ldap" Then
            proctovisiblecontrolsfor_ldap()
        End If
    End Sub

    ''' <summary>
    ''' A click on a server's index (the link column of each list) opens its Edit screen.
    ''' </summary>
    Private Sub dgradiusservers_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgradiusserver.CellContentClick,
        dgradiusacc.CellContentClick, dgldap.CellContentClick
        Dim dgservers As DataGridView = sender
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If TypeOf dgservers.Columns(e.ColumnIndex) Is DataGridViewLinkColumn Then
            Call procto_edit_radiusserver(dgservers.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        End If
    End Sub

    ''' <summary>
    ''' Shows the server's stored values; the confirm box gets the shared secret, so Apply passes
    ''' validation unless the user changes one of them.
    ''' </summary>
    Private Sub procto_edit_radiusserver(ByVal intindex As Integer)
        Dim cmd As OleDbCommand
        Dim rd As OleDbDataReader
        If strradiustext = "auth" Then
            cmd = New OleDbCommand("select * from tbl_radiusauthentication where qid=? and serv_index=?", con)
            cmd.Parameters.AddWithValue("?", gcurqid)
        ElseIf strradiustext = "acc" Then
            cmd = New OleDbCommand("select * from tbl_radiusaccounting where serv_index=?", con)
        ElseIf strradiustext = "ldap" Then
            cmd = New OleDbCommand("select * from tbl_ldap where serv_index=?", con)
        Else
            Exit Sub
        End If
        cmd.Parameters.AddWithValue("?", intindex)
        rd = cmd.ExecuteReader
        If rd.Read Then
            Call procto_visible_radiusentrycontrols("Edit")
            lblserverind.Text = CStr(rd("serv_index"))
            txtserveripadd.Text = rd("server_address")
            txtportnum.Text = CStr(rd("portnum"))
            txtservertimeout.Text = CStr(rd("servertimeout"))
            cboserverstatus.Text = If(CBool(rd("serverstatus")), "Enabled", "Disabled")
            If strradiustext = "ldap" Then
                cbosharedsecretformat.Text = rd("simple_bind")
                txtsharedsecret.Text = rd("user_basedn")
                txtconfirmsharedsecret.Text = rd("user_attribute")
                txtuserobjecttype.Text = rd("user_object_type")
            Else
                cbosharedsecretformat.Text = rd("sharedsecretformat")
                txtsharedsecret.Text = rd("sharedscrettext")
                txtconfirmsharedsecret.Text = rd("sharedscrettext")
                chknetworkuser.Checked = CBool(rd("networkuser"))
                chkipsec.Checked = CBool(rd("ipsec"))
            End If
            If strradiustext = "auth" Then
                chkkeywrap1.Checked = CBool(rd("keywrap"))
                cboserverrfcsupport.Text = If(CBool(rd("supportrfc")), "Enabled", "Disabled")
                chkmanagement.Checked = CBool(rd("management"))
            End If
        End If
        rd.Close()
    End Sub

    ''' <summary>
    ''' TACACS+ New shows paneltacacsnew over the list, with a free index of the three a list holds.
    ''' Nothing stores a TACACS+ server, so the screen has no Apply.
    ''' </summary>
    Private Sub buttacacsnew_Click(sender As Object, e As EventArgs) Handles buttacacsnew.Click
        Dim lstused As New List(Of Integer)
        For Each dgrow As DataGridViewRow In dgtacacs.Rows
            lstused.Add(Val(dgrow.Cells(0).Value))
        Next
        lbltacacsdes.Text = lbltacacsdes.Text & " > New"
        dgtacacs.Visible = False
        buttacacsnew.Visible = False
        buttacacsback.Visible = True
        paneltacacsnew.Visible = True
        paneltacacsnew.Location = dgtacacs.Location
        lbltacacsserverind.Visible = False
        cbotacacsservindex.Visible = True
        Call procto_fill_freeserverindexes(cbotacacsservindex, lstused, 3)
        txttacacsserveradd.Text = ""
        cbotacacssecretformat.SelectedIndex = 0
        txttacacssharedsecret.Text = ""
        txttacacsconfirmsharedsecret.Text = ""
        txttacacsportnum.Text = "49"
        cbotacacsserverstatus.SelectedIndex = 0
        txttacacsservertimeout.Text = "5"
    End Sub

    Private Sub buttacacsback_Click(sender As Object, e As EventArgs) Handles buttacacsback.Click
        Call proctoenable_tacacscontrols()
    End Sub

End Class
