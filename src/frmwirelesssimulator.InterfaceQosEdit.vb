Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On the interface list the caption is "New": the name is asked first, then the edit panel
    ''' opens for it. On that panel the caption is "Back" and returns to the list.
    ''' </summary>
    Private Sub ButcontrollerBack_Click(sender As Object, e As EventArgs) Handles ButcontrollerBack.Click
        If ButcontrollerBack.Text = "New" Then
            Dim strintname As String = Trim(InputBox("Interface Name", "Interfaces > New"))
            If strintname = "" Then
                MsgBox("Please enter interface name")
                Exit Sub
            End If
            If check_interfacename_exists(strintname) = True Then
                MsgBox("Interface with same name already exists")
                Exit Sub
            End If
            Call procto_enable_interfacenew_controls(strintname)
        Else
            Call procto_enable_controller_controls()
            Call display_controller_interface_details()
        End If
    End Sub

    Private Sub procto_enable_interfacenew_controls(ByVal strintname As String)
        lblcontrollergeneral.Text = "Interfaces > New"
        dgcontrollerinterface.Visible = False
        panelinterfaceedit.Visible = True
        ButcontrollerBack.Text = "Back"
        butcontrollerapply.Visible = True
        lblinteditiname.Text = strintname
        lblinteditmacaddr.Text = "00:0b:85:40:" & CreateMacAddr()
        chkquarantine.Checked = False
        txtquarantinevlanid.Text = "0"
        txtinteditportnum.Text = "1"
        txtinteditvlanid.Text = ""
        txtinteditipadd.Text = ""
        txtinteditnetmask.Text = ""
        txtinteditgateway.Text = ""
        txtprimarydhcpserver.Text = "0.0.0.0"
        txtsecdhcpserver.Text = "0.0.0.0"
        cbointeditaclname.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Interface names are kept per question; the match ignores case, as Jet's does.
    ''' </summary>
    Private Function check_interfacename_exists(ByVal strintname As String) As Boolean
        Dim cmd As New OleDbCommand("select * from tbl_controller_interfacedetails where int_name=? and qid=?", con)
        cmd.Parameters.AddWithValue("?", strintname)
        cmd.Parameters.AddWithValue("?", gcurqid)
        Dim rdr As OleDbDataReader = cmd.ExecuteReader
        check_interfacename_exists = rdr.HasRows
        rdr.Close()
    End Function

    ''' <summary>
    ''' Checks run in screen order and stop at the first failure, as the RADIUS entry's do.
    ''' </summary>
    Private Function validate_interface_controls() As Boolean
        validate_interface_controls = False
        If txtinteditvlanid.Text = "" Or txtinteditvlanid.Text Like "*[!0-9]*" Then
            MsgBox("VLAN identifier invalid value,please specify a number")
        ElseIf IsValidIpAddress(txtinteditipadd.Text) = False Then
            MsgBox("Please enter valid ip address")
        ElseIf IsValidIpAddress(txtinteditnetmask.Text) = False Then
            MsgBox("Please enter valid netmask")
        ElseIf IsValidIpAddress(txtinteditgateway.Text) = False Then
            MsgBox("Please enter valid gateway")
        ElseIf IsValidIpAddress(txtprimarydhcpserver.Text) = False Then
            MsgBox("Please enter valid primary dhcp server")
        ElseIf IsValidIpAddress(txtsecdhcpserver.Text) = False Then
            MsgBox("Please enter valid secondary dhcp server")
        Else
            validate_interface_controls = True
        End If
    End Function

    ''' <summary>
    ''' The new interface is stored with userstatus and AnsCor set, so the list shows it and Save &
    ''' Exit builds the answer from it. A refused entry stays on the screen.
    ''' </summary>
    Private Sub butcontrollerapply_Click(sender As Object, e As EventArgs) Handles butcontrollerapply.Click
        If gblnuserres = False Then
            If validate_interface_controls() = False Then
                Exit Sub
            End If
            Dim cmd As New OleDbCommand("insert into tbl_controller_interfacedetails(int_name,vlan_identifier,ip_add,net_mask,gateway," _
                & "primarydhcpserver,secdhcpserver,qid,userstatus,AnsCor) values(?,?,?,?,?,?,?,?,?,?)", con)
            cmd.Parameters.AddWithValue("?", lblinteditiname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtinteditvlanid.Text))
            cmd.Parameters.AddWithValue("?", txtinteditipadd.Text)
            cmd.Parameters.AddWithValue("?", txtinteditnetmask.Text)
            cmd.Parameters.AddWithValue("?", txtinteditgateway.Text)
            cmd.Parameters.AddWithValue("?", txtprimarydhcpserver.Text)
            cmd.Parameters.AddWithValue("?", txtsecdhcpserver.Text)
            cmd.Parameters.AddWithValue("?", gcurqid)
            cmd.Parameters.AddWithValue("?", True)
            cmd.Parameters.AddWithValue("?", True)
            cmd.ExecuteNonQuery()
        End If
        Call procto_enable_controller_controls()
        Call display_controller_interface_details()
    End Sub

    ''' <summary>
    ''' A profile's name (the link column) opens its edit controls with the values the list keeps;
    ''' the protocol comes from the Tag of cell 1, where "NA" is already shown as "None".
    ''' </summary>
    Private Sub dgqosprofile_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgqosprofile.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex <> 0 Then Exit Sub
        lblqosprofileedit.Text = "Edit QoS Profile"
        lblqosprofilename.Text = CStr(dgqosprofile.Rows(e.RowIndex).Cells(0).Value)
        txtqosprofdescription.Text = CStr(dgqosprofile.Rows(e.RowIndex).Cells(1).Value)
        cboqosprotocol.Text = CStr(dgqosprofile.Rows(e.RowIndex).Cells(1).Tag)
        dgqosprofile.Visible = False
        lblqosprofname.Visible = True
        lblqosprofilename.Visible = True
        lblqosdescp.Visible = True
        txtqosprofdescription.Visible = True
        lblqosprotocol.Visible = True
        cboqosprotocol.Visible = True
        butqosback.Visible = True
        butqosapply.Visible = True
        butqosreset.Visible = True
    End Sub

    ''' <summary>
    ''' Stores the description and protocol on the profile ("None" as "NA", as the list reads it)
    ''' and marks it as the answer Save & Exit builds, then lists the profiles again.
    ''' </summary>
    Private Sub butqosapply_Click(sender As Object, e As EventArgs) Handles butqosapply.Click
        Dim strprotocol As String = cboqosprotocol.Text
        If strprotocol = "None" Then strprotocol = "NA"
        If gblnuserres = False Then
            Dim cmd As New OleDbCommand("update tbl_qosprofile set qos_description=?,qos_prottype=?,AnsCor=? where qos_profname=? and qid=?", con)
            cmd.Parameters.AddWithValue("?", txtqosprofdescription.Text)
            cmd.Parameters.AddWithValue("?", strprotocol)
            cmd.Parameters.AddWithValue("?", True)
            cmd.Parameters.AddWithValue("?", lblqosprofilename.Text)
            cmd.Parameters.AddWithValue("?", gcurqid)
            cmd.ExecuteNonQuery()
        End If
        Call procto_visinvisible_qoscontrols()
    End Sub

    Private Sub butqosback_Click(sender As Object, e As EventArgs) Handles butqosback.Click
        Call procto_visinvisible_qoscontrols()
    End Sub

End Class
