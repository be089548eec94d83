Imports System.Reflection

''' <summary>The Security button, its tree and screens, and the server and user lists from the database.</summary>
Public Class SecurityTests
    <Fact>
    Sub SecurityShowsAaaGeneralAndItsTree()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        Assert.Equal("Security", frm.lbldisplay.Text)
        Assert.True(frm.panelsecurity.Visible)
        Assert.Equal("General", frm.lblsecgeneral.Text)
        ' A field of the General screen has to be shown, not just its panel.
        Assert.True(frm.txtsecmaxdatabaseentries.Visible)
        Assert.Equal({"AAA", "Local EAP", "Priority Order", "Access Control Lists", "Wireless Protection Policies", "Web Auth"},
                     frm.treDevices.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
    End Sub

    ''' <summary>Every leaf of the tree: the panel its screen shows alone, the caption label and its text.</summary>
    <Fact>
    Sub EverySecurityNodeOpensItsScreen()
        ' Each entry has four fields split on "|": the node path joined by "/", the panel name,
        ' the caption label's name, and the caption text.
        Dim screens As String() = {
            "AAA/General|panelsecurity|lblsecgeneral|General",
            "AAA/RADIUS/Authentication|panelradius|lblradiusdescription|RADIUS Authentication Servers",
            "AAA/RADIUS/Accounting|panelradius|lblradiusdescription|RADIUS Accounting Servers",
            "AAA/RADIUS/Fallback|panelwebauth|lblwebloginpage|RADIUS > Fallback Parameters",
            "AAA/TACACS+/Authentication|paneltacacs|lbltacacsdes|TACACS+ Authentication Servers",
            "AAA/TACACS+/Accounting|paneltacacs|lbltacacsdes|TACACS+ Accounting Servers",
            "AAA/TACACS+/Authorization|paneltacacs|lbltacacsdes|TACACS+ Authorization Servers",
            "AAA/LDAP|panelradius|lblradiusdescription|LDAP Servers",
            "AAA/Local Net Users|panellocalnetusers|lbllocalnetusers|Local Net Users",
            "AAA/MAC Filtering|panelsecuritymacfilter|lblsecmacfiltertext|MAC Filtering",
            "AAA/Disabled Clients|panelsecuritymacfilter|lblsecmacfiltertext|Disabled Clients",
            "AAA/User Login Policies|panelsecuritymacfilter|lblsecmacfiltertext|User Login Policies",
            "AAA/AP Policies|panelappolicies|lblappolicies1|AP Policies",
            "AAA/Password Policies|panelappolicies|lblappolicies1|Password Policies",
            "Local EAP/General|paneleapgeneral|lbllocaleapgeneral1|Local EAP > General",
            "Local EAP/Profiles|panellocaleap|lbllocaleap|Local EAP Profiles",
            "Local EAP/EAP-Fast Parameters|paneleapgeneral|lbllocaleapgeneral1|Local EAP > EAP-Fast Parameters",
            "Local EAP/Authentication Priority|panelpriorityorder|lblpriorityorder|Local EAP > Authentication Priority",
            "Priority Order/Management User|panelpriorityorder|lblpriorityorder|Priority Order > Management User",
            "Access Control Lists/Access Control Lists|panelmonitor|lblmonitortext|Access Control Lists",
            "Access Control Lists/CPU Access Control Lists|panelmonitor|lblmonitortext|CPU Access Control Lists",
            "Wireless Protection Policies/CIDs/Sensors|panelmonitor|lblmonitortext|CIDs > Sensors",
            "Wireless Protection Policies/CIDs/Shunned Clients|panelmonitor|lblmonitortext|CIDs > Shunned Clients",
            "Wireless Protection Policies/Vendor Certs/CA Certificate|panelmonitor|lblmonitortext|Vendor Certs > CA Certificate",
            "Wireless Protection Policies/Vendor Certs/ID Certificate|panelmonitor|lblmonitortext|Vendor Certs > ID Certificate",
            "Web Auth/Web Login Page|panelwebauth|lblwebloginpage|Web Login Page",
            "Web Auth/Certificate|panelwebauth|lblwebloginpage|Web Authentication Certificate"}
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ' The table must list exactly the tree's leaves in tree order, so a new, missing or moved
        ' node fails before any click is made.
        Assert.Equal(screens.Select(Function(s) s.Split("|"c)(0)), Leaves(frm.treDevices.Nodes, ""))
        For Each screen As String In screens
            Dim cells As String() = screen.Split("|"c)
            ' The path is split back into node texts for ClickNode.
            ClickNode(frm, cells(0).Split("/"c))
            ' The path is kept on both sides so a failure names the node. Every visible Panel
            ' child of panelnav5 is joined with commas, so two visible screens read "a,b" and
            ' fail. The label is found anywhere in the form, and Single requires its name to be
            ' unique.
            Assert.Equal(cells(0) & "|" & cells(1) & "|" & cells(3), cells(0) & "|" &
                         String.Join(",", frm.panelnav5.Controls.OfType(Of Panel).Where(Function(p) p.Visible).Select(Function(p) p.Name)) &
                         "|" & frm.Controls.Find(cells(2), True).Single().Text)
        Next
    End Sub

    Private Function Leaves(ByVal nodes As TreeNodeCollection, ByVal parent As String) As IEnumerable(Of String)
        ' Leaves are collected depth first, with each parent's text and "/" as prefix, so RADIUS >
        ' Authentication yields "AAA/RADIUS/Authentication". Nodes tagged Disablenode are
        ' included, unlike in ScreenOrderTests.Paths.
        Return nodes.Cast(Of TreeNode).SelectMany(Function(n) If(n.Nodes.Count = 0, {parent & n.Text}, Leaves(n.Nodes, parent & n.Text & "/")))
    End Function

    <Fact>
    Sub RadiusAccountingListHidesTheScreenBeforeIt()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "AP Policies")
        ' Accounting must hide the panel that the previous screen, AP Policies, left shown.
        ClickNode(frm, "AAA", "RADIUS", "Accounting")
        Assert.True(frm.panelradius.Visible)
        Assert.False(frm.panelappolicies.Visible)
    End Sub

    <Fact>
    Sub ServerListsShowTheirServersFromTheDatabase()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "RADIUS", "Authentication")
        Assert.False(frm.panelradiusauthentication.Visible)
        ' The list view hides both the server entry panel and its back button.
        Assert.False(frm.butradiusback.Visible)
        ' One row per stored server. Check box cells give "True" or "False" through CStr.
        Assert.Equal({"True|True|1|10.10.1.50|1812|Disabled|Enabled"}, Rows(frm.dgradiusserver))
        ClickNode(frm, "AAA", "RADIUS", "Accounting")
        ' Each list hides the grid of the list shown before it.
        Assert.False(frm.dgradiusserver.Visible)
        Assert.Equal({"True|1|10.10.1.51|1813|Disabled|Enabled"}, Rows(frm.dgradiusacc))
        ClickNode(frm, "AAA", "LDAP")
        Assert.False(frm.dgradiusacc.Visible)
        Assert.Equal({"1|10.10.1.60|389|Enabled|Anonymous"}, Rows(frm.dgldap))
    End Sub

    <Fact>
    Sub ApplyOnAListSavesTheCheckBoxesClicked()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "RADIUS", "Authentication")
        ' The first row starts as True|True. Clicking column 1 clears the second box, so the saved
        ' row must have networkuser=1 and management=0.
        ClickCheckBox(frm.dgradiusserver, 1)
        frm.butradiusapply.PerformClick()
        Assert.Equal(1L, Scalar("select count(*) from tbl_radiusauthentication where qid=8 and networkuser=1 and management=0"))
        ClickNode(frm, "AAA", "RADIUS", "Accounting")
        ClickCheckBox(frm.dgradiusacc, 0)
        frm.butradiusapply.PerformClick()
        ' Clearing column 0 of the accounting row leaves no accounting row with networkuser=1,
        ' whatever its question.
        Assert.Equal(0L, Scalar("select count(*) from tbl_radiusaccounting where networkuser=1"))
    End Sub

    ''' <summary>The entry fields as the accounting New and Edit screens leave them, then Apply.</summary>
    <Fact>
    Sub ApplyOnTheAccountingNewAndEditScreensSavesTheServer()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "RADIUS", "Accounting")
        ' The caption is set directly because the apply step follows it to choose between New and
        ' Edit; this one selects New.
        frm.lblradiusdescription.Text = "RADIUS Accounting Servers > New"
        frm.cboserverindex.Text = "2"
        frm.txtserveripadd.Text = "10.10.1.52"
        frm.cbosharedsecretformat.Text = "Hex"
        frm.txtsharedsecret.Text = "Acct12"
        frm.txtconfirmsharedsecret.Text = "Acct12"
        frm.txtportnum.Text = "1813"
        frm.cboserverstatus.Text = "Enabled"
        frm.txtservertimeout.Text = "5"
        frm.butradiusapply.PerformClick()
        ' The new server is appended after the stored one, with index 2.
        Assert.Equal({"True|1|10.10.1.51|1813|Disabled|Enabled", "True|2|10.10.1.52|1813|Disabled|Enabled"}, Rows(frm.dgradiusacc))
        ' The SQL || operator concatenates the columns. Enabled is stored as 1, the network user
        ' flag defaults to 1 and ipsec to 0.
        Assert.Equal("10.10.1.52|Hex|Acct12|1813|1|5|1|0", Scalar("select server_address||'|'||sharedsecretformat||'|'||sharedscrettext||'|'||portnum||'|'||serverstatus||'|'||servertimeout||'|'||networkuser||'|'||ipsec from tbl_radiusaccounting where serv_index=2"))
        frm.lblradiusdescription.Text = "RADIUS Accounting Servers > Edit"
        ' Edit finds the server by the index in lblserverind, so index 2 is updated rather than
        ' added again.
        frm.lblserverind.Text = "2"
        frm.txtsharedsecret.Text = "Acct34"
        frm.txtconfirmsharedsecret.Text = "Acct34"
        frm.cboserverstatus.Text = "Disabled"
        frm.chkipsec.Checked = True
        frm.butradiusapply.PerformClick()
        ' After the apply, the caption returns to the list caption.
        Assert.Equal("RADIUS Accounting Servers", frm.lblradiusdescription.Text)
        ' Disabled is stored as 0, and the checked ipsec box as 1.
        Assert.Equal("Acct34|0|1", Scalar("select sharedscrettext||'|'||serverstatus||'|'||ipsec from tbl_radiusaccounting where serv_index=2"))
        ' Server 1 keeps its secret, so the edit touched only index 2.
        Assert.Equal("Secret1", Scalar("select sharedscrettext from tbl_radiusaccounting where serv_index=1"))
    End Sub

    <Fact>
    Sub LocalEapProfilesAndLocalNetUsersListTheQuestionsRows()
        Dim frm = Open("8")
        ' A profile stored for question 7 must not appear in the list for question 8.
        Execute("insert into tbl_localeap(eapprofname,leap,eapfast,eaptls,peap,qid) values('Other',0,0,0,0,7)")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "Local EAP", "Profiles")
        Assert.Equal({"Corp-EAP|False|True|False|True", "Lab-EAP|True|False|True|False"}, Rows(frm.dglocaleap))
        ClickNode(frm, "AAA", "Local Net Users")
        Assert.Equal({"jsmith|Any WLAN|No|Staff user", "visitor1|Guest|Yes|Guest user"}, Rows(frm.dglocalnetusers))
    End Sub

    <Fact>
    Sub CancelAndExitPutsBackTheLocalEapProfilesAndNetUsers()
        Dim frm = Open("8")
        ' Deleting every profile, and adding a user for question 8, changes both tables before the
        ' cancel.
        Execute("delete from tbl_localeap")
        Execute("insert into tbl_localnetusers(netusername,qid) values('new1',8)")
        frm.butcancelandexit.PerformClick()
        ' Cancel & Exit must restore both tables to the two rows question 8 had when it opened.
        Assert.Equal(2L, Scalar("select count(*) from tbl_localeap where qid=8"))
        Assert.Equal(2L, Scalar("select count(*) from tbl_localnetusers where qid=8"))
    End Sub

    Private Function Rows(ByVal grid As DataGridView) As String()
        ' Each row becomes its cell values joined by "|". A cell holding Nothing joins as an empty
        ' string.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    ''' <summary>Clicks the check box of a grid's first row as a mouse does, then leaves the cell as a click on Apply does.</summary>
    Private Sub ClickCheckBox(ByVal grid As DataGridView, ByVal column As Integer)
        ' This is the rectangle of the given column's cell in the first row, taken in full
        ' (cutOverflow False).
        Dim rect = grid.GetCellDisplayRectangle(column, 0, False)
        ' The click lands in the centre of the cell: a rectangle at 100,22 sized 50 by 20 gives
        ' the point 125,32, using integer division.
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, rect.X + rect.Width \ 2, rect.Y + rect.Height \ 2, 0)
        For Each name As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            ' The protected mouse methods are invoked in the order a real click raises them, so
            ' the grid's cell handling sees a whole click.
            GetType(DataGridView).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {args})
        Next
        ' EndEdit commits the toggled check box, so the cell's Value holds the new state before
        ' Apply reads it.
        grid.EndEdit()
    End Sub
End Class
