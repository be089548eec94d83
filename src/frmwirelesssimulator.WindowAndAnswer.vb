Imports System.Data.OleDb
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' WParam holds the Win32 size type: 0 restored, 1 minimized, 2 maximized. Any other value
        ' is left alone.
        If m.Msg = WM_SIZE Then
            'the WM_SIZE message is sent when the window size has changed

            Select Case m.WParam.ToInt64
                Case SIZE_MINIMIZED
                    'window has been minimized
                Case SIZE_MAXIMIZED
                    Call procto_fit_editpanels()
                    'window has been maximized
                Case SIZE_RESTORED
                    Call procto_fit_editpanels()
                    'window has been restored
            End Select

        End If
        ' The base handler runs after the sizes are copied and for every message, so layout and
        ' Resize handling see the new sizes. Without this call the form would not process any
        ' message at all.
        MyBase.WndProc(m)
    End Sub
    ''' <summary>
    ''' Mono does not pass the size message to WndProc, so a change of the window's size, other
    ''' than minimizing, fits the panels here too. Sizes set while the form is built, before it
    ''' has a window, are left alone, as WndProc gets no message then.
    ''' </summary>
    Private Sub frmwirelesssimulator_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If IsHandleCreated And WindowState <> FormWindowState.Minimized Then Call procto_fit_editpanels()
    End Sub
    Private Sub procto_fit_editpanels()
        panelinterfaceedit.Width = panelcontroller.Width
        panelinterfaceedit.Height = panelcontroller.Height
        tabwlan.Width = panelwlannew.Width
        tabwlan.Height = panelwlannew.Height

        panelwlansadvanced.Dock = DockStyle.Fill
    End Sub

    Private Sub butshowans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butshowans.Click
        'this sub is used to open file to show coransceen
        If blnrevcoransopen = False Then
            ' The flag is set before Show. While it stays True, a click only shows the message and
            ' FormClosing refuses to close. Nothing in this form resets it.
            blnrevcoransopen = True
            Dim objshowanscreen As New frmshowcorans
            objshowanscreen.Show()
        Else
            MsgBox("Already opened")
        End If


    End Sub

    Private Sub butflashcard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butflashcard.Click
        If blnflashcardopen = False Then
            ' Same rule as the answer screen: while the flag is True, a second click and closing
            ' the form are both refused.
            blnflashcardopen = True
            Dim objhtmlflashcard As New frmhtmlflashcard
            objhtmlflashcard.Show()
        Else
            MsgBox("Already opened")
        End If
    End Sub

    Private Sub butcancelandexit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butcancelandexit.Click
        'used to close the simualtor without saving the answer,here procedure is called to delete all the questions with certaininerty and if user click somewhere else
        If gblnuserres = True Or blnisfrunning = True Or blnflashcardopen = True Or blnrevcoransopen = True Then
            'do nothin
        Else
            procto_delete_wireless_details()
        End If
        ' Close raises FormClosing with UserClosing, so it can still be refused while another
        ' window is open. The delete above is skipped then, so the learner's work stays.
        Me.Close()
    End Sub

    Private Sub frmwirelesssimulator_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Starts from the incoming e.Cancel value. Only the refusing branch writes it back to e.
        Dim blncancel As Boolean = e.Cancel

        ' Only a user close is checked. Other close reasons, such as Windows shutdown, skip both
        ' the open-window check and the closing of con here.
        Select Case e.CloseReason
            Case CloseReason.UserClosing
                ' All three flags must be False. Con is closed and disposed only on this path, so
                ' it cannot be reused after the form closes.
                If blnisfrunning = False And blnflashcardopen = False And blnrevcoransopen = False Then

                    con.Close()
                    con.Dispose()
                    blncancel = False

                Else
                    MsgBox("Close all the open windows")
                    blncancel = True
                    e.Cancel = blncancel
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The rows that Cancel & Exit puts back: the question's own rows (qid) and the server tables
    ''' that belong to no question.
    ''' </summary>
    Private ReadOnly strkepttables() As String = {"tbl_wirelesscontroller_qusans where qid=?", "tbl_wlans where qid=?",
        "tbl_layer3sec where qid=?", "tbl_qosprofile where qid=?", "tbl_controller_interfacedetails where qid=?",
        "tbl_radiusauthentication where qid=?", "tbl_radiusaccounting", "tbl_ldap", "tbl_localeap where qid=?",
        "tbl_localnetusers where qid=?"}
    Private ReadOnly lstkeptrows As New List(Of Object())

    ''' <summary>
    ''' Keeps each row as it stood when the window opened: its table, column names and values.
    ''' </summary>
    Private Sub procto_keep_wireless_details()
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        lstkeptrows.Clear()
        For Each strtable As String In strkepttables
            cmd = New OleDbCommand("select * from " & strtable, con)
            If strtable.Contains("?") Then cmd.Parameters.AddWithValue("@qid", gcurqid)
            rdr = cmd.ExecuteReader
            Do While rdr.Read
                Dim strcolumns(rdr.FieldCount - 1) As String
                Dim objvalues(rdr.FieldCount - 1) As Object
                For i As Integer = 0 To rdr.FieldCount - 1
                    strcolumns(i) = rdr.GetName(i)
                    objvalues(i) = rdr.Item(i)
                Next
                lstkeptrows.Add(New Object() {strtable.Split(" "c)(0), strcolumns, objvalues})
            Loop
            rdr.Close()
        Next
    End Sub

    ''' <summary>
    ''' Discards the learner's work on the question: the rows its applies added or changed, and the
    ''' stored answer, go back to what procto_keep_wireless_details kept.
    ''' </summary>
    Private Sub procto_delete_wireless_details()
        Dim cmd As OleDbCommand
        For Each strtable As String In strkepttables
            cmd = New OleDbCommand("delete * from " & strtable, con)
            If strtable.Contains("?") Then cmd.Parameters.AddWithValue("@qid", gcurqid)
            cmd.ExecuteNonQuery()
        Next
        For Each objrow As Object() In lstkeptrows
            Dim strcolumns() As String = objrow(1)
            cmd = New OleDbCommand("insert into " & objrow(0) & "(" & Join(strcolumns, ",") & ") values(" &
                                   String.Join(",", Enumerable.Repeat("?", strcolumns.Length)) & ")", con)
            For Each objvalue As Object In objrow(2)
                cmd.Parameters.AddWithValue("?", objvalue)
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub

    Private Sub save_wireles_simulator_ans()
        Dim tblname As String = ""
        Dim fieldtype As String = ""

        ' Only the first row for gcurqid is read. With no row, tblname stays empty, no branch
        ' matches and no answer is written, not even UA.
        Dim cmd As OleDbCommand = New OleDbCommand("select * from tbl_wirelesscontroller_qusans where qid=?", con)
        cmd.Parameters.AddWithValue("@qid", gcurqid)
        Dim rd As OleDbDataReader

        rd = cmd.ExecuteReader
        If rd.HasRows = True Then 'if record is found
            rd.Read()
            ' Both columns must be non-null, since converting DBNull to String throws
            ' InvalidCastException.
            tblname = rd("tblname")
            fieldtype = rd("fieldtype")
        End If
        ' The reader is closed before dispatch because each procedure opens its own reader on the
        ' same con.
        rd.Close()

        If tblname = "tbl_wlans" Then
            ' Fieldtype only selects the wlan variant. The other tables ignore it.
            procto_update_wlandetails(fieldtype)

        ElseIf tblname = "tbl_qosprofile" Then
            'if tbl_qosprofile is satisfied
            procto_update_qosdetails()

        ElseIf tblname = "tbl_controller_interfacedetails" Then
            procto_update_controllerinterfacedetails()

        ElseIf tblname = "tbl_radiusauthentication" Then
            procto_update_radiusauthentication()
        End If

    End Sub

    Private Sub procto_update_radiusauthentication()
        ' to store the date of radius authentication the user has entered and update in database
        Dim cmd As OleDbCommand
        Dim rd As OleDbDataReader
        Dim server_address, sharedsecretformat, sharedscrettext As String
        Dim serverstatus, networkuser, management As Boolean
        Dim usrans As String = ""

        ' Only the first row with userstatus and AnsCor both yes is used. Further rows are
        ' ignored.
        cmd = New OleDbCommand("select * from tbl_radiusauthentication where qid=? and userstatus=yes and AnsCor =yes", con)
        cmd.Parameters.AddWithValue("@qid", gcurqid)
        rd = cmd.ExecuteReader

        If rd.HasRows = True Then
            rd.Read()
            server_address = rd("server_address")
            sharedsecretformat = rd("sharedsecretformat")
            sharedscrettext = rd("sharedscrettext")
            serverstatus = CBool(rd("serverstatus"))
            networkuser = CBool(rd("networkuser"))
            management = CBool(rd("management"))
            ' Six fields joined with # in this fixed order. Booleans render as True or False, so
            ' anything comparing this string must use the same order and spelling.
            usrans = server_address & "#" & sharedsecretformat & "#" & sharedscrettext & "#" & serverstatus & "#" & networkuser & "#" & management

        End If
        rd.Close()
        ' UA marks a question with no qualifying row, so update_userans is always called with a
        ' value.
        If usrans = "" Then
            usrans = "UA"
        End If
        update_userans(usrans)
    End Sub

    Private Sub procto_update_controllerinterfacedetails()
        ' to store the date of interface the user has entered in management interface pnael and update in database
        Dim cmd As OleDbCommand
        Dim rd As OleDbDataReader
        Dim vlan_identifier As Integer
        Dim gateway, primarydhcpserver, secdhcpserver As String
        Dim int_name, ip_add, net_mask As String
        Dim usrans As String = ""

        cmd = New OleDbCommand("select * from tbl_controller_interfacedetails where qid=? and userstatus=yes and AnsCor =yes", con)
        cmd.Parameters.AddWithValue("@qid", gcurqid)
        rd = cmd.ExecuteReader

        If rd.HasRows = True Then
            rd.Read()
            int_name = rd("int_name")
            vlan_identifier = rd("vlan_identifier")
            ip_add = rd("ip_add")
            net_mask = rd("net_mask")
            gateway = rd("gateway")
            primarydhcpserver = rd("primarydhcpserver")
            secdhcpserver = rd("secdhcpserver")
            ' Seven fields in fixed order. The vlan number is rendered as plain digits.
            usrans = int_name & "#" & vlan_identifier & "#" & ip_add & "#" & net_mask & "#" & gateway & "#" & primarydhcpserver & "#" & secdhcpserver

        End If
        rd.Close()
        If usrans = "" Then
            usrans = "UA"
        End If
        update_userans(usrans)
    End Sub

    Private Sub procto_update_wlandetails(ByVal strfldname As String)
        ' to store the date of rpofile naem and description for wlan the user has entered and update in database
        Dim cmd As OleDbCommand
        Dim rd As OleDbDataReader
        Dim wlanid, maxallowclient As Integer
        Dim authkeymgmt, pskformat, pskvalue As String
        Dim wlanprofname, wlanSSID, layer2security, wlantype As String
        Dim wpa2policy, wlanstatus As Boolean
        Dim usrans As String = ""
        authkeymgmt = "" : pskformat = ""
        pskvalue = "" : layer2security = ""

        ' The reader is opened before the branch, and each branch reads at most one row. A
        ' fieldtype other than the five names below writes no answer.
        cmd = New OleDbCommand("select * from tbl_wlans where qid=? and userstatus=yes and AnsCor=yes", con)
        cmd.Parameters.AddWithValue("@qid", gcurqid)
        rd = cmd.ExecuteReader

        If strfldname = "newwlan" Then
            If rd.HasRows = True Then
                rd.Read()
                wlantype = rd("wlantype")
                wlanid = rd("wlanid")
                wlanSSID = rd("wlanSSID")
                wlanprofname = rd("wlanprofname")
                ' Only profile name and SSID form the answer. The type and id read above are not
                ' part of it.
                usrans = wlanprofname & "#" & wlanSSID
            End If
            rd.Close()
            If usrans = "" Then
                usrans = "UA"
            End If
            update_userans(usrans)

        ElseIf strfldname = "wlanpsk" Then
            If rd.HasRows = True Then
                rd.Read()
                wlanprofname = rd("wlanprofname")
                wlanSSID = rd("wlanSSID")
                wpa2policy = CBool(rd("wpa2policy"))
                authkeymgmt = rd("authkeymgmt")
                pskformat = rd("pskformat")
                pskvalue = rd("pskvalue")

                ' Six fields, with the WPA2 flag rendered as True or False.
                usrans = wlanprofname & "#" & wlanSSID & "#" &
                    wpa2policy & "#" & authkeymgmt & "#" & pskformat & "#" & pskvalue
            End If
            rd.Close()
            If usrans = "" Then
                usrans = "UA"
            End If
            update_userans(usrans)

        ElseIf strfldname = "enabledisable" Then
            If rd.HasRows = True Then
                rd.Read()
                wlanid = rd("wlanid")
                wlanprofname = rd("wlanprofname")
                wlanSSID = rd("wlanSSID")
                wlanstatus = CBool(rd("wlanstatus"))
                ' Status renders as True or False, for example "prof1#net1#True".
                usrans = wlanprofname & "#" & wlanSSID & "#" & wlanstatus
            End If
            rd.Close()
            If usrans = "" Then
                usrans = "UA"
            End If
            update_userans(usrans)

        ElseIf strfldname = "maxclients" Then
            If rd.HasRows = True Then
                rd.Read()
                wlanid = rd("wlanid")
                wlanprofname = rd("wlanprofname")
                wlanSSID = rd("wlanSSID")
                maxallowclient = rd("maxallowclient")
                ' For example, profile "guest", SSID "guestnet" and 25 clients give
                ' "guest#guestnet#25".
                usrans = wlanprofname & "#" & wlanSSID & "#" & maxallowclient
            End If
            rd.Close()
            If usrans = "" Then
                usrans = "UA"
            End If
            update_userans(usrans)

        ElseIf strfldname = "wlcnoauth" Then
            If rd.HasRows = True Then
                rd.Read()
                wlanid = rd("wlanid")
                wlanprofname = rd("wlanprofname")
                wlanSSID = rd("wlanSSID")
                layer2security = rd("layer2security")
                ' Three fields. The layer 2 security text is stored exactly as read.
                usrans = wlanprofname & "#" & wlanSSID & "#" & layer2security
            End If
            rd.Close()
            If usrans = "" Then
                usrans = "UA"
            End If
            update_userans(usrans)
        End If

    End Sub


End Class
