Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caption lbllocaleap tells butlocaleapapply_Click which screen of panellocaleap shows:
    ''' "Local EAP Profiles > New" takes a profile name, "Local EAP Profiles > Edit" the methods of
    ''' the profile named in lbllocaleapprofilename1.
    ''' </summary>
    Private Sub butlocaleapnew_Click(sender As Object, e As EventArgs) Handles butlocaleapnew.Click
        lbllocaleap.Text = "Local EAP Profiles > New"
        dglocaleap.Visible = False
        butlocaleapnew.Visible = False
        paneleap1.Visible = False
        lbleapprofname.Visible = True
        lbleapprofname.Location = New Point(27, 62)
        txteapprofname.Visible = True
        txteapprofname.Location = New Point(140, 60)
        txteapprofname.Text = ""
    End Sub
    Private Sub dglocaleap_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dglocaleap.CellContentClick
        If e.ColumnIndex <> 0 Or e.RowIndex < 0 Then Exit Sub
        lbllocaleap.Text = "Local EAP Profiles > Edit"
        dglocaleap.Visible = False
        butlocaleapnew.Visible = False
        paneleap1.Visible = True
        paneleap1.Location = New Point(27, 52)
        lbllocaleapprofilename1.Text = dglocaleap.Rows(e.RowIndex).Cells(0).Value
        chkleap.Checked = dglocaleap.Rows(e.RowIndex).Cells(1).Value
        chkeapfast.Checked = dglocaleap.Rows(e.RowIndex).Cells(2).Value
        chkeaptls.Checked = dglocaleap.Rows(e.RowIndex).Cells(3).Value
        chkpeap.Checked = dglocaleap.Rows(e.RowIndex).Cells(4).Value
    End Sub
    ''' <summary>
    ''' On the New and Edit screens the database changes only when gblnuserres is False; then the
    ''' list shows again. A name that fails the check leaves the New screen as it is.
    ''' </summary>
    Private Sub butlocaleapapply_Click(sender As Object, e As EventArgs) Handles butlocaleapapply.Click
        Dim cmd As OleDbCommand
        If lbllocaleap.Text = "Local EAP Profiles > New" Then
            If gblnuserres = False Then
                If validate_localeapprofname() = False Then Exit Sub
                cmd = New OleDbCommand("insert into tbl_localeap(eapprofname,leap,eapfast,eaptls,peap,qid) values(?,?,?,?,?,?)", con)
                cmd.Parameters.AddWithValue("?", txteapprofname.Text)
                cmd.Parameters.AddWithValue("?", False)
                cmd.Parameters.AddWithValue("?", False)
                cmd.Parameters.AddWithValue("?", False)
                cmd.Parameters.AddWithValue("?", False)
                cmd.Parameters.AddWithValue("?", gcurqid)
                cmd.ExecuteNonQuery()
            End If
            Call proctofetch_localeapdetails()
        ElseIf lbllocaleap.Text = "Local EAP Profiles > Edit" Then
            If gblnuserres = False Then
                cmd = New OleDbCommand("update tbl_localeap set leap=?,eapfast=?,eaptls=?,peap=? where eapprofname=? and qid=?", con)
                cmd.Parameters.AddWithValue("?", chkleap.Checked)
                cmd.Parameters.AddWithValue("?", chkeapfast.Checked)
                cmd.Parameters.AddWithValue("?", chkeaptls.Checked)
                cmd.Parameters.AddWithValue("?", chkpeap.Checked)
                cmd.Parameters.AddWithValue("?", lbllocaleapprofilename1.Text)
                cmd.Parameters.AddWithValue("?", gcurqid)
                cmd.ExecuteNonQuery()
            End If
            Call proctofetch_localeapdetails()
        End If
    End Sub
    Private Function validate_localeapprofname() As Boolean
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        validate_localeapprofname = True
        If txteapprofname.Text = "" Then
            MsgBox("Please enter profile name")
            validate_localeapprofname = False
            Exit Function
        End If
        cmd = New OleDbCommand("select * from tbl_localeap where eapprofname=? and qid=?", con)
        cmd.Parameters.AddWithValue("?", txteapprofname.Text)
        cmd.Parameters.AddWithValue("?", gcurqid)
        rdr = cmd.ExecuteReader
        If rdr.HasRows = True Then
            MsgBox("Profile with same name already exists")
            validate_localeapprofname = False
        End If
        rdr.Close()
    End Function

    ''' <summary>
    ''' The caption lbllocalnetusers tells butlocnetuserapply_Click that the New screen shows. The
    ''' WLAN profiles offered are "Any WLAN" and the question's WLANs.
    ''' </summary>
    Private Sub butlocnetusernew_Click(sender As Object, e As EventArgs) Handles butlocnetusernew.Click
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        lbllocalnetusers.Text = "Local Net Users > New"
        dglocalnetusers.Visible = False
        butlocnetusernew.Visible = False
        panellocalnetusers1.Visible = True
        panellocalnetusers1.Location = New Point(20, 62)
        txtnetusername.Text = ""
        txtnetpassword.Text = ""
        txtnetconfirmpassword.Text = ""
        chknetguestuser.Checked = False
        txtnetdescription.Text = ""
        cbonetwanprofile.Items.Clear()
        cbonetwanprofile.Items.Add("Any WLAN")
        cmd = New OleDbCommand("select wlanprofname from tbl_wlans where qid=?", con)
        cmd.Parameters.AddWithValue("?", gcurqid)
        rdr = cmd.ExecuteReader
        Do While rdr.Read
            cbonetwanprofile.Items.Add(rdr.Item("wlanprofname"))
        Loop
        rdr.Close()
        cbonetwanprofile.SelectedIndex = 0
    End Sub
    Private Sub butlocnetuserapply_Click(sender As Object, e As EventArgs) Handles butlocnetuserapply.Click
        Dim cmd As OleDbCommand
        If lbllocalnetusers.Text = "Local Net Users > New" Then
            If gblnuserres = False Then
                If validate_localnetuser_controls() = False Then Exit Sub
                cmd = New OleDbCommand("insert into tbl_localnetusers(netusername,netpassword,netwlanprofile,netguestuser,netdescription,qid) values(?,?,?,?,?,?)", con)
                cmd.Parameters.AddWithValue("?", txtnetusername.Text)
                cmd.Parameters.AddWithValue("?", txtnetpassword.Text)
                cmd.Parameters.AddWithValue("?", cbonetwanprofile.Text)
                cmd.Parameters.AddWithValue("?", chknetguestuser.Checked)
                cmd.Parameters.AddWithValue("?", txtnetdescription.Text)
                cmd.Parameters.AddWithValue("?", gcurqid)
                cmd.ExecuteNonQuery()
            End If
            Call proctofetch_localnetusers()
        End If
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, as validate_radius_server_controls does.
    ''' </summary>
    Private Function validate_localnetuser_controls() As Boolean
        validate_localnetuser_controls = True
        If txtnetusername.Text = "" Then
            MsgBox("User name is mandatory,please specify it")
            validate_localnetuser_controls = False
            Exit Function
        End If
        If txtnetpassword.Text = "" Then
            MsgBox("Password is mandatory,please specify it")
            validate_localnetuser_controls = False
            Exit Function
        End If
        If txtnetpassword.Text <> txtnetconfirmpassword.Text Then
            MsgBox("Password doesn't match with confirm password")
            validate_localnetuser_controls = False
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Telnet-SSH, Mgmt Via Wireless and the Controller screens of panelmanagment share this Apply.
    ''' The message names the screen by its caption and each row shown with its value; nothing is
    ''' stored, the screen keeps the values.
    ''' </summary>
    Private Sub buttelnetsshapply_Click(sender As Object, e As EventArgs) Handles buttelnetsshapply.Click
        If gblnuserres = True Then Exit Sub
        MsgBox(lblmanagementtelnetssh.Text & " applied" _
            & telnetssh_setting(lbltelnetlogintime, txttelnetlogintime, chkmulticast1) _
            & telnetssh_setting(lblmaxtelnetsessions, cbomaxtelnetsession, chkmulticast2) _
            & telnetssh_setting(lblallowtelnetsession, cboallowtelnetsesion, txtmulticast1) _
            & telnetssh_setting(lblallowsshsession, cboallowsshsession, txtmulticast2))
    End Sub
    ''' <summary>
    ''' A new line with the label's text, its line breaks and padding made single spaces, and the value
    ''' of the control shown on its row: Enabled or Disabled for a check box. A hidden label gives nothing.
    ''' </summary>
    Private Function telnetssh_setting(ByVal lbl As Label, ByVal ParamArray ctls() As Control) As String
        If lbl.Visible = False Then Return ""
        telnetssh_setting = vbNewLine & System.Text.RegularExpressions.Regex.Replace(lbl.Text, "\s+", " ")
        For Each ctl As Control In ctls
            If ctl.Visible = True And TypeOf ctl Is CheckBox Then
                If CType(ctl, CheckBox).Checked = True Then
                    telnetssh_setting = telnetssh_setting & ": Enabled"
                Else
                    telnetssh_setting = telnetssh_setting & ": Disabled"
                End If
            ElseIf ctl.Visible = True Then
                telnetssh_setting = telnetssh_setting & ": " & ctl.Text
            End If
        Next
    End Function
End Class
