' Manages the RADIUS authentication, RADIUS accounting and LDAP server lists on the form: it loads
' table rows into the dgradiusserver and dgradiusacc grids, checks the entry fields, and inserts
' or updates rows. butradiusapply_Click is the entry point. It branches on strradiustext ("auth",
' "acc" or "ldap") and on the heading text in lblradiusdescription, which tells whether the list,
' New or Edit screen is showing. Every query runs on the shared connection con, and authentication
' rows are scoped by gcurqid. Writes happen only while gblnuserres is False, and New and Edit
' saves pass validate_radius_server_controls first.
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Text
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds dgradiusserver from the tbl_radiusauthentication rows that match gcurqid and have
    ''' userstatus set. Rows added by insert_radiusserver_details always store userstatus True, so
    ''' they appear here. The column layout is: 0 network user, 1 management, 2 server index, 3
    ''' address, 4 port, 5 IPSec, 6 status. update_radius_datagriddetails reads columns 0 to 2 back,
    ''' so these positions must stay in step with it.
    ''' </summary>
    Private Sub display_radiusserver_detailsingrid()

        Dim cmdtoselectradiusdetails As OleDbCommand = New OleDbCommand("select * from tbl_radiusauthentication where qid=" & gcurqid & " and userstatus=yes", con)
        Dim drradiusdetails As OleDbDataReader
        drradiusdetails = cmdtoselectradiusdetails.ExecuteReader
        Dim index As Integer
        ' Clearing before the read loop lets index, which starts at 0, match the row that each
        ' Rows.Add creates; for example, the third record read is written to row 2.
        dgradiusserver.Rows.Clear()

        While (drradiusdetails.Read())
            Dim _serverind As Integer
            Dim ipsec As Boolean
            Dim networkuser As Boolean
            Dim management As Boolean
            Dim serveraddress As String

            dgradiusserver.Rows.Add()
            ' Each field is assigned to a typed local, so the Integer and Boolean conversions
            ' happen here, one record at a time.
            _serverind = drradiusdetails("serv_index")
            ipsec = drradiusdetails("ipsec")
            networkuser = drradiusdetails("networkuser")
            management = drradiusdetails("management")
            serveraddress = drradiusdetails("server_address")
            If networkuser = True Then
                dgradiusserver.Rows(index).Cells(0).Value = True
            Else
                dgradiusserver.Rows(index).Cells(0).Value = False
            End If
            If management = True Then
                dgradiusserver.Rows(index).Cells(1).Value = True
            Else
                dgradiusserver.Rows(index).Cells(1).Value = False
            End If

            dgradiusserver.Rows(index).Cells(2).Value = _serverind
            dgradiusserver.Rows(index).Cells(3).Value = serveraddress
            ' The port cell always shows the fixed text 1812; the stored portnum column is not
            ' read for the grid.
            dgradiusserver.Rows(index).Cells(4).Value = "1812"
            If ipsec = True Then
                dgradiusserver.Rows(index).Cells(5).Value = "Enabled"
            Else
                dgradiusserver.Rows(index).Cells(5).Value = "Disabled"
            End If

            ' Column 6 shows the stored serverstatus.
            If drradiusdetails("serverstatus") = True Then
                dgradiusserver.Rows(index).Cells(6).Value = "Enabled"
            Else
                dgradiusserver.Rows(index).Cells(6).Value = "Disabled"
            End If

            index = index + 1
        End While
        drradiusdetails.Close()
    End Sub

    ''' <summary>
    ''' Fills dgradiusacc from every tbl_radiusaccounting row, with no gcurqid filter. The layout
    ''' is: 0 network user, 1 server index, 2 address, 3 port (always 1813), 4 IPSec, 5 status.
    ''' update_radius_accdatagriddetails reads cells 0 and 1 back.
    ''' </summary>
    Private Sub display_radiusaccserver_detailsingrid()

        Dim cmdtoselectradiusdetails As OleDbCommand = New OleDbCommand("select * from tbl_radiusaccounting ", con)
        Dim drradiusdetails As OleDbDataReader
        drradiusdetails = cmdtoselectradiusdetails.ExecuteReader
        Dim index As Integer
        dgradiusacc.Rows.Clear()
        While (drradiusdetails.Read())
            Dim _serverind As Integer
            Dim ipsec As Boolean
            Dim networkuser As Boolean
            Dim serveraddress As String
            Dim serverstatus As Boolean
            dgradiusacc.Rows.Add()
            _serverind = drradiusdetails("serv_index")
            ' The IPSec column (4) is taken from the ipsec field.
            ipsec = drradiusdetails("ipsec")
            networkuser = drradiusdetails("networkuser")
            serveraddress = drradiusdetails("server_address")
            serverstatus = drradiusdetails("serverstatus")
            If networkuser = True Then
                dgradiusacc.Rows(index).Cells(0).Value = True
            Else
                dgradiusacc.Rows(index).Cells(0).Value = False
            End If

            dgradiusacc.Rows(index).Cells(1).Value = _serverind
            dgradiusacc.Rows(index).Cells(2).Value = serveraddress
            dgradiusacc.Rows(index).Cells(3).Value = "1813"
            If ipsec = True Then
                dgradiusacc.Rows(index).Cells(4).Value = "Enabled"
            Else
                dgradiusacc.Rows(index).Cells(4).Value = "Disabled"
            End If
            If serverstatus = True Then
                dgradiusacc.Rows(index).Cells(5).Value = "Enabled"
            ElseIf serverstatus = False Then
                dgradiusacc.Rows(index).Cells(5).Value = "Disabled"
            End If

            index = index + 1
        End While
        drradiusdetails.Close()
    End Sub

    ''' <summary>
    ''' Turns each checkbox and each Enabled/Disabled combo into a Boolean, then inserts one
    ''' tbl_radiusauthentication row. Combo text other than exactly "Enabled" counts as False.
    ''' </summary>
    Private Sub insert_radiusserver_details()
        Dim serverstatus, keywrap, rfcsupport As Boolean
        Dim networkuser, ipsecv, managementv As Boolean
        If chkkeywrap1.Checked = True Then
            keywrap = True
        Else
            keywrap = False
        End If
        If cboserverstatus.Text = "Enabled" Then
            serverstatus = True
        Else
            serverstatus = False
        End If
        If cboserverrfcsupport.Text = "Enabled" Then
            rfcsupport = True
        Else
            rfcsupport = False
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
        If chkmanagement.Checked = True Then
            managementv = True
        Else
            managementv = False
        End If

        ' The Booleans are concatenated into the SQL as the words True and False. serv_index comes
        ' straight from cboserverindex.Text, and userstatus and AnsCor are always written as True.
        ' Val keeps only the leading number of the text, so "30s" becomes 30 and "abc" becomes 0.
        Dim cmdtoinsertserver As OleDbCommand = New OleDbCommand("insert into tbl_radiusauthentication" _
        & "(serv_index,server_address,sharedsecretformat,sharedscrettext, keywrap,portnum,serverstatus,supportrfc,servertimeout,networkuser,Management,ipsec,qid,userstatus,AnsCor)" _
                & " values (" & cboserverindex.Text & ",?,?,?," _
        & keywrap & "," & Val(txtportnum.Text) & "," & serverstatus & "," & rfcsupport & "," & Val(txtservertimeout.Text) & "," & networkuser _
        & "," & managementv & "," & ipsecv & "," & gcurqid & "," & True & "," & True & ")", con)
        ' OleDb binds ? placeholders by position, not by the @ names. These three calls must
        ' therefore stay in the order server_address, sharedsecretformat, sharedscrettext,
        ' matching the ? marks in the values list.
        cmdtoinsertserver.Parameters.AddWithValue("@server_address", txtserveripadd.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@sharedsecretformat", cbosharedsecretformat.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@sharedscrettext", txtsharedsecret.Text)
        cmdtoinsertserver.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Routes a save by screen. On the list screen it writes back the grid checkboxes; on the Edit
    ''' screen it writes the form fields. Any other heading does nothing.
    ''' </summary>
    Private Sub update_radiusserver_details()
        If lblradiusdescription.Text = "RADIUS Authentication Servers" Then

            update_radius_datagriddetails()
        ElseIf lblradiusdescription.Text = "RADIUS Authentication Servers > Edit" Then
            update_radiusserver_authenticationdetails()
        End If
    End Sub


    ''' <summary>
    ''' Saves the Edit form to the row chosen by lblserverind and gcurqid. server_address and
    ''' portnum are not in the SET list, so an edit cannot change them.
    ''' </summary>
    Private Sub update_radiusserver_authenticationdetails()
        Dim serverstatus, keywrap, rfcsupport As Boolean
        Dim networkuser, ipsecv, managementv As Boolean
        If chkkeywrap1.Checked = True Then
            keywrap = True
        Else
            keywrap = False
        End If
        If cboserverstatus.Text = "Enabled" Then
            serverstatus = True
        Else
            serverstatus = False
        End If
        If cboserverrfcsupport.Text = "Enabled" Then
            rfcsupport = True
        Else
            rfcsupport = False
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
        If chkmanagement.Checked = True Then
            managementv = True
        Else
            managementv = False
        End If

        Dim cmdtoupdateserver As OleDbCommand = New OleDbCommand("update tbl_radiusauthentication" _
        & " set sharedsecretformat=?,sharedscrettext=?,keywrap=" & keywrap & ",serverstatus=" & serverstatus & ",supportrfc=" _
        & rfcsupport & ",servertimeout=" & Val(txtservertimeout.Text) & ",networkuser=" & networkuser _
        & ",Management=" & managementv & ",ipsec=" & ipsecv _
        & " where serv_index=" & lblserverind.Text & " and qid=" & gcurqid & "", con)
        ' These two values fill the two ? marks in the SET clause, format first and then secret
        ' text, so their order must not change.
        cmdtoupdateserver.Parameters.AddWithValue("@sharedsecretformat", cbosharedsecretformat.Text)
        cmdtoupdateserver.Parameters.AddWithValue("@sharedscrettext", txtsharedsecret.Text)
        cmdtoupdateserver.ExecuteNonQuery()

    End Sub


    ''' <summary>
    ''' Writes the network-user and management checkboxes of every grid row back to
    ''' tbl_radiusauthentication, with one UPDATE per row, and then reloads the grid.
    ''' </summary>
    Private Sub update_radius_datagriddetails()
        Dim managementv, networkuser As Boolean
        Dim index As Integer = 0
        ' An empty grid skips both the updates and the reload.
        If dgradiusserver.Rows.Count > 0 Then
            For index = 0 To dgradiusserver.Rows.Count - 1

                Dim serverindex As Integer
                ' Cell 2 holds the serv_index that display_radiusserver_detailsingrid placed
                ' there, so each update reaches the row that the grid line came from.
                serverindex = dgradiusserver.Rows(index).Cells(2).Value
                If dgradiusserver.Rows(index).Cells(0).Value = True Then
                    networkuser = True
                Else
                    networkuser = False
                End If
                If dgradiusserver.Rows(index).Cells(1).Value = True Then
                    managementv = True
                Else
                    managementv = False
                End If
                Dim cmdtoupdaterow As OleDbCommand = New OleDbCommand("update tbl_radiusauthentication" _
                                   & " set networkuser=" & networkuser & ",management=" _
                                   & managementv & " where serv_index=" & serverindex & " and qid=" & gcurqid & "", con)
                cmdtoupdaterow.ExecuteNonQuery()
            Next
            ' The reload replaces the grid with the stored values, so what is shown matches the
            ' table after the save.
            display_radiusserver_detailsingrid()
        End If

    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure, showing a message box and
    ''' returning False. It returns True only when every check for the current strradiustext passes.
    ''' </summary>
    Private Function validate_radius_server_controls() As Boolean
        validate_radius_server_controls = True
        If txtserveripadd.Text = "" Then
            MsgBox("Please enter server ip address")
            validate_radius_server_controls = False
            Exit Function
        End If
        ' The empty test comes first, so an empty address gets its own message rather than the
        ' invalid-address one.
        If IsValidIpAddress(txtserveripadd.Text) = False Then
            MsgBox("Please enter valid ip address")
            validate_radius_server_controls = False
            Exit Function
        End If
        ' In auth and acc mode the two text boxes hold the shared secret and its confirmation. In
        ' ldap mode the same controls carry the User Base DN and User Attribute, and
        ' txtuserobjecttype is also required.
        If strradiustext = "auth" Or strradiustext = "acc" Then
            If txtsharedsecret.Text = "" Then
                MsgBox("Shared secret attribute is mandatory,please specify it")
                validate_radius_server_controls = False
                Exit Function
            End If
            If txtconfirmsharedsecret.Text = "" Then
                MsgBox("Confirm Shared secret attribute is mandatory,please specify it")
                validate_radius_server_controls = False
                Exit Function
            End If
            ' IsAlphaNum accepts an empty string, which is why the empty checks above must run
            ' before this one.
            If IsAlphaNum(txtsharedsecret.Text) = False Then
                MsgBox("Shared secret is alphanumeric")
                validate_radius_server_controls = False
                Exit Function
            End If
            ' Both sides go through UCase, so "Abc1" and "aBC1" count as a match.
            If UCase(txtsharedsecret.Text) <> UCase(txtconfirmsharedsecret.Text) Then
                MsgBox("Shared secret doesn't match with confirm shared secret")
                validate_radius_server_controls = False
                Exit Function
            End If
        ElseIf strradiustext = "ldap" Then
            If txtsharedsecret.Text = "" Then
                MsgBox("User  Base DN is mandatory,please specify it")
                validate_radius_server_controls = False
                Exit Function
            End If
            If txtconfirmsharedsecret.Text = "" Then
                MsgBox("User attribute is mandatory,please specify it")
                validate_radius_server_controls = False
                Exit Function
            End If
            If txtuserobjecttype.Text = "" Then
                MsgBox("User object type is mandatory,please specify it")
                validate_radius_server_controls = False
                Exit Function
            End If
            If IsAlphaNum(txtsharedsecret.Text) = False Then
                MsgBox("User Base DN is alphanumeric")
                validate_radius_server_controls = False
                Exit Function
            End If
            If IsAlphaNum(txtconfirmsharedsecret.Text) = False Then
                MsgBox("User Attribute is alphanumeric")
                validate_radius_server_controls = False
                Exit Function
            End If
            If IsAlphaNum(txtuserobjecttype.Text) = False Then
                MsgBox("User Object type is alphanumeric")
                validate_radius_server_controls = False
                Exit Function
            End If
        End If

        ' The pattern needs one or more digits and nothing else. "30" passes, while "", "-5" and
        ' "3.5" fail.
        If System.Text.RegularExpressions.Regex.IsMatch(txtservertimeout.Text, "^[0-9]+$") = False Then
            MsgBox("Server timeout invalid value,please specify a number")
            validate_radius_server_controls = False
            Exit Function
        End If
        ' The duplicate-address check runs only on the New screens. An Edit screen is never
        ' rejected for the address of the row being edited.
        If lblradiusdescription.Text = "LDAP Servers > New" Or lblradiusdescription.Text = "RADIUS Accounting Servers > New" Or lblradiusdescription.Text = "RADIUS Authentication Servers > New" Then
            If check_radiusserveripaddress_exists() = True Then
                MsgBox("Server with same ip address already exists")
                validate_radius_server_controls = False
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Chooses the table from strradiustext and reports whether any row already has the entered
    ''' address. The search is not limited to gcurqid, so a match in any row of the table counts.
    ''' </summary>
    Private Function check_radiusserveripaddress_exists() As Boolean
        Dim cmdtoselectserverip As OleDbCommand
        Dim drserverip As OleDbDataReader
        Dim strradiustablename As String = ""
        If strradiustext = "auth" Then
            strradiustablename = "tbl_radiusauthentication"
        ElseIf strradiustext = "acc" Then
            strradiustablename = "tbl_radiusaccounting"
        ElseIf strradiustext = "ldap" Then
            strradiustablename = "tbl_ldap"
        End If
        ' The table name is joined into the text because a placeholder cannot stand for a table.
        ' The address is bound as the single positional parameter.
        cmdtoselectserverip = New OleDbCommand("select * from " & strradiustablename & " where server_address=?", con)
        cmdtoselectserverip.Parameters.AddWithValue("@server_address", txtserveripadd.Text)
        drserverip = cmdtoselectserverip.ExecuteReader
        If drserverip.HasRows = True Then
            check_radiusserveripaddress_exists = True
        Else
            check_radiusserveripaddress_exists = False
        End If
        ' The reader is closed before returning so that the shared con is free for the next
        ' command; every reader in this file is closed the same way after use.
        drserverip.Close()
    End Function


    ''' <summary>
    ''' The Like pattern matches any string that contains at least one character outside 0-9, A-Z
    ''' and a-z. "abc-1" matches and gives False, "abc1" gives True, and "" has no such character,
    ''' so it also gives True.
    ''' </summary>
    Private Function IsAlphaNum(ByVal sString As String) As Boolean
        If Not sString Like "*[!0-9A-Za-z]*" Then
            IsAlphaNum = True
        Else
            IsAlphaNum = False
        End If
    End Function

    ''' <summary>
    ''' Apply button handler. It picks the save path from strradiustext and the heading text, and
    ''' after a New or Edit save it calls the matching visibility routine to leave the entry screen.
    ''' </summary>
    Private Sub butradiusapply_Click(sender As Object, e As EventArgs) Handles butradiusapply.Click
        If strradiustext = "auth" Then
            If lblradiusdescription.Text = "RADIUS Authentication Servers" Then
                ' On the list screens only the grid checkboxes are saved, with no validation and
                ' no screen change.
                If gblnuserres = False Then
                    update_radiusserver_details()
                End If
                'Radius server validations
            ElseIf lblradiusdescription.Text = "RADIUS Authentication Servers > New" Then
                If gblnuserres = False Then
                    ' A failed validation exits before the visibility call, so the entry screen
                    ' stays open with what the user typed.
                    If validate_radius_server_controls() = False Then
                        Exit Sub
                    End If
                    ' When gblnuserres is True the insert is skipped, but
                    ' procto_visible_radiuscontrols below still runs.
                    insert_radiusserver_details()
                End If
                procto_visible_radiuscontrols()
            ElseIf lblradiusdescription.Text = "RADIUS Authentication Servers > Edit" Then
                If gblnuserres = False Then
                    If validate_radius_server_controls() = False Then
                        Exit Sub
                    End If
                    update_radiusserver_details()
                End If
                procto_visible_radiuscontrols()
            End If
        ElseIf strradiustext = "acc" Then
            If lblradiusdescription.Text = "RADIUS Accounting Servers" Then
                If gblnuserres = False Then
                    ' Like the authentication branch, this goes through a dispatcher that
                    ' re-checks the heading to choose between the grid write-back and the Edit
                    ' save.
                    update_radiusserver_accountingdetails()
                End If
                'Radius server validations
            ElseIf lblradiusdescription.Text = "RADIUS Accounting Servers > New" Then
                If gblnuserres = False Then
                    If validate_radius_server_controls() = False Then
                        Exit Sub
                    End If
                    insert_radiusaccserver_details()
                End If
                procto_visible_radiusacccontrols()
            ElseIf lblradiusdescription.Text = "RADIUS Accounting Servers > Edit" Then
                If gblnuserres = False Then
                    If validate_radius_server_controls() = False Then
                        Exit Sub
                    End If
                    update_radiusserver_accountingdetails()
                End If
                procto_visible_radiusacccontrols()
            End If
        ElseIf strradiustext = "ldap" Then
            ' The LDAP list holds nothing to save: update_ldap_details writes the Edit screen's
            ' fields to the server in lblserverind, so it belongs to the Edit screen only.
            If lblradiusdescription.Text = "LDAP Servers" Then
            ElseIf lblradiusdescription.Text = "LDAP Servers > New" Then
                If gblnuserres = False Then
                    If validate_radius_server_controls() = False Then
                        Exit Sub
                    End If
                    insert_ldap_details()
                End If
                proctovisiblecontrolsfor_ldap()
            ElseIf lblradiusdescription.Text = "LDAP Servers > Edit" Then
                If gblnuserres = False Then
                    If validate_radius_server_controls() = False Then
                        Exit Sub
                    End If
                    update_ldap_details()
                End If
                proctovisiblecontrolsfor_ldap()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the LDAP Edit form to the tbl_ldap row whose serv_index is in lblserverind, with no
    ''' gcurqid condition. Only the four text fields, serverstatus and servertimeout are written.
    ''' </summary>
    Private Sub update_ldap_details()
        Dim serverstatus, keywrap, rfcsupport As Boolean
        Dim networkuser, ipsecv, managementv As Boolean
        If chkkeywrap1.Checked = True Then
            keywrap = True
        Else
            keywrap = False
        End If
        If cboserverstatus.Text = "Enabled" Then
            serverstatus = True
        Else
            serverstatus = False
        End If
        If cboserverrfcsupport.Text = "Enabled" Then
            rfcsupport = True
        Else
            rfcsupport = False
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
        If chkmanagement.Checked = True Then
            managementv = True
        Else
            managementv = False
        End If

        ' serverstatus is joined in as True or False. The Val timeout turns non-numeric text into
        ' 0, although validation has already required digits.
        Dim cmdtoupdateserver As OleDbCommand = New OleDbCommand("update tbl_ldap" _
        & " set simple_bind=?,user_basedn=?,user_attribute=?,user_object_type=?" _
        & ",serverstatus=" _
        & serverstatus & ",servertimeout=" & Val(txtservertimeout.Text) & "" _
        & " where serv_index=" & lblserverind.Text & "", con)
        ' These four values fill the ? marks in SET order: simple_bind, user_basedn,
        ' user_attribute, user_object_type.
        cmdtoupdateserver.Parameters.AddWithValue("@simple_bind", cbosharedsecretformat.Text)
        cmdtoupdateserver.Parameters.AddWithValue("@user_basedn", txtsharedsecret.Text)
        cmdtoupdateserver.Parameters.AddWithValue("@user_attribute", txtconfirmsharedsecret.Text)
        cmdtoupdateserver.Parameters.AddWithValue("@user_object_type", txtuserobjecttype.Text)
        cmdtoupdateserver.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Inserts one tbl_ldap row from the entry form, reusing the shared-secret controls for the
    ''' bind, base DN and attribute values.
    ''' </summary>
    Private Sub insert_ldap_details()
        Dim serverstatus As Boolean
        If cboserverstatus.Text = "Enabled" Then
            serverstatus = True
        Else
            serverstatus = False
        End If
        Dim cmdtoinsertserver As OleDbCommand
        ' There are five ? marks, with the literal port and timeout between them; the fifth ?
        ' comes after portnum and is user_object_type. The parameters below are bound in that same
        ' order.
        cmdtoinsertserver = New OleDbCommand("insert into tbl_ldap" _
              & "(serv_index,server_address,simple_bind,user_basedn,user_attribute,portnum,user_object_type,servertimeout,serverstatus)" _
              & " values (" & cboserverindex.Text _
              & ",?,?" _
              & ",?,?" _
              & "," & Val(txtportnum.Text) & ",?" _
              & "," & Val(txtservertimeout.Text) & "," _
              & serverstatus & ")", con)
        cmdtoinsertserver.Parameters.AddWithValue("@server_address", txtserveripadd.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@simple_bind", cbosharedsecretformat.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@user_basedn", txtsharedsecret.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@user_attribute", txtconfirmsharedsecret.Text)
        cmdtoinsertserver.Parameters.AddWithValue("@user_object_type", txtuserobjecttype.Text)
        cmdtoinsertserver.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Routes an accounting save by screen: the grid write-back on the list screen, the form save
    ''' on the Edit screen, and nothing for any other heading.
    ''' </summary>
    Private Sub update_radiusserver_accountingdetails()
        If lblradiusdescription.Text = "RADIUS Accounting Servers" Then

            update_radius_accdatagriddetails()
        ElseIf lblradiusdescription.Text = "RADIUS Accounting Servers > Edit" Then
            update_radiusserver_accdetails()
        End If
    End Sub

    ''' <summary>
    ''' Writes only the network-user checkbox of each dgradiusacc row back to tbl_radiusaccounting,
    ''' using cell 1 as serv_index, and then reloads the grid. An empty grid does nothing.
    ''' </summary>
    Private Sub update_radius_accdatagriddetails()
        Dim networkuser As Boolean
        Dim index As Integer = 0
        If dgradiusacc.Rows.Count > 0 Then
            For index = 0 To dgradiusacc.Rows.Count - 1

                Dim serverindex As Integer
                serverindex = dgradiusacc.Rows(index).Cells(1).Value

                If dgradiusacc.Rows(index).Cells(0).Value = True Then
                    networkuser = True
                Else
                    networkuser = False
                End If

                ' The WHERE clause uses serv_index alone, which matches how the accounting grid is
                ' loaded without a gcurqid filter.
                Dim cmdtoupdaterow As OleDbCommand = New OleDbCommand("update tbl_radiusaccounting" _
                                   & " set networkuser=" & networkuser & " where serv_index=" & serverindex _
                                  & "", con)
                cmdtoupdaterow.ExecuteNonQuery()
            Next
            display_radiusserver_detailsingridforaccounting()
        End If

    End Sub


    ''' <summary>
    ''' Fills dgradiusacc from every tbl_radiusaccounting row with the same column layout as
    ''' display_radiusaccserver_detailsingrid. The accounting grid write-back uses it to show the
    ''' stored values after saving.
    ''' </summary>
    Private Sub display_radiusserver_detailsingridforaccounting()
        Dim cmdtoselectradiusdetails As OleDbCommand = New OleDbCommand("select * from tbl_radiusaccounting ", con)
        Dim drradiusdetails As OleDbDataReader
        drradiusdetails = cmdtoselectradiusdetails.ExecuteReader
        Dim index As Integer
        dgradiusacc.Rows.Clear()
        While (drradiusdetails.Read())

            Dim _serverind As Integer
            Dim ipsec As Boolean
            Dim networkuser As Boolean
            Dim serveraddress As String
            Dim serverstatus As Boolean
            dgradiusacc.Rows.Add()
            _serverind = drradiusdetails("serv_index")
            ipsec = drradiusdetails("ipsec")
            networkuser = drradiusdetails("networkuser")

            serveraddress = drradiusdetails("server_address")
            serverstatus = drradiusdetails("serverstatus")
            If networkuser = True Then
                dgradiusacc.Rows(index).Cells(0).Value = True
            Else
                dgradiusacc.Rows(index).Cells(0).Value = False
            End If

            dgradiusacc.Rows(index).Cells(1).Value = _serverind
            dgradiusacc.Rows(index).Cells(2).Value = serveraddress
            dgradiusacc.Rows(index).Cells(3).Value = "1813"
            If ipsec = True Then
                dgradiusacc.Rows(index).Cells(4).Value = "Enabled"
            Else
                dgradiusacc.Rows(index).Cells(4).Value = "Disabled"
            End If
            ' The status cell is always filled, since a Boolean is either True or False.
            If serverstatus = True Then
                dgradiusacc.Rows(index).Cells(5).Value = "Enabled"
            ElseIf serverstatus = False Then
                dgradiusacc.Rows(index).Cells(5).Value = "Disabled"
            End If

            index = index + 1
        End While
        drradiusdetails.Close()
    End Sub


End Class
