Imports System.Reflection

''' <summary>New, Edit, Apply and Back on the RADIUS, LDAP and TACACS+ server screens.</summary>
Public Class ServerTests
    ''' <summary>
    ''' Starts the program on the given command line, whose first word is the question number, such
    ''' as "8". It then opens the Security screen and clicks each tree node in turn, so
    ''' OpenList("8", "AAA", "RADIUS", "Authentication") lands on that server list before the test
    ''' begins.
    ''' </summary>
    Private Shared Function OpenList(ByVal commandline As String, ByVal ParamArray node() As String) As frmwirelesssimulator
        Dim frm = Open(commandline)
        frm.butsecurity.PerformClick()
        ClickNode(frm, node)
        Return frm
    End Function

    ''' <summary>
    ''' Writes the same text to the secret and its confirmation, so the entry passes the match
    ''' check. The LDAP tests reuse these two boxes for the base DN and the user attribute, so they
    ''' overwrite the confirmation box after this call.
    ''' </summary>
    Private Shared Sub FillEntry(ByVal frm As frmwirelesssimulator, ByVal address As String, ByVal secret As String)
        frm.txtserveripadd.Text = address
        frm.txtsharedsecret.Text = secret
        frm.txtconfirmsharedsecret.Text = secret
    End Sub

    ''' <summary>Clicks the index cell of a list's first row, as a click on its link does.</summary>
    Private Shared Sub ClickIndex(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        ' OnCellContentClick is protected, so it is reached through reflection and called on the
        ' grid itself. The form's CellContentClick handler then runs for that column and row with
        ' no mouse. The RADIUS lists take the index from column 2, after their two check columns;
        ' the LDAP list takes it from column 0.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid,
            New Object() {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>
    ''' Turns each row into its cell values joined by "|", in column order. A cell with no value
    ''' becomes an empty text, so "a||b" means the middle cell was empty.
    ''' </summary>
    Private Shared Function Rows(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    <Fact>
    Sub NewAuthenticationServerIsListedAndSaveAndExitStoresItsAnswer()
        ' Question 8 comes with one authentication server at index 1, so New is expected to offer
        ' index 2.
        Dim frm = OpenList("8", "AAA", "RADIUS", "Authentication")
        frm.butradiusnew.PerformClick()
        Assert.Equal("RADIUS Authentication Servers > New", frm.lblradiusdescription.Text)
        Assert.True(frm.panelradiusauthentication.Visible And frm.butradiusback.Visible And frm.chkmanagement.Visible)
        Assert.False(frm.dgradiusserver.Visible Or frm.txtuserobjecttype.Visible)
        ' A new entry starts with the next free index, port 1812 and blank address and secret
        ' fields.
        Assert.Equal({"2", "1812", "", ""}, {frm.cboserverindex.Text, frm.txtportnum.Text, frm.txtserveripadd.Text, frm.txtsharedsecret.Text})
        FillEntry(frm, "10.10.1.100", "Cisco123")
        frm.chkmanagement.Checked = False
        frm.butradiusapply.PerformClick()
        Assert.Equal("RADIUS Authentication Servers", frm.lblradiusdescription.Text)
        ' Row 1 is the second row, the server just added. Its second cell, False, follows the
        ' cleared management box.
        Assert.Equal("True|False|2|10.10.1.100|1812|Disabled|Enabled", Rows(frm.dgradiusserver)(1))
        frm.butsaveandexit.PerformClick()
        ' Save & Exit writes the stored answer as '#'-joined fields: address, secret format,
        ' secret and three flags. The last flag is False here because management was unchecked.
        Assert.Equal("10.10.1.100#ASCII#Cisco123#True#True#False", UserAnswer())
    End Sub

    <Fact>
    Sub AnEmptyOrInvalidAddressIsRefusedAndNothingStored()
        Dim frm = OpenList("8", "AAA", "RADIUS", "Authentication")
        frm.butradiusnew.PerformClick()
        ' The helper's timer answers each message box and records its text. The boxes must open
        ' inside this Using block, or they are not answered and the test waits.
        Using boxes As New MessageBoxes()
            FillEntry(frm, "", "Cisco123")
            frm.butradiusapply.PerformClick()
            ' An address with only three parts gets past the empty-field check but fails the
            ' address check, giving the second message.
            frm.txtserveripadd.Text = "10.10.1"
            frm.butradiusapply.PerformClick()
            Assert.Equal({"Please enter server ip address", "Please enter valid ip address"}, boxes.Texts)
        End Using
        ' A count of 1 is the question's own server, so neither refused Apply wrote a row. The
        ' label that follows shows the New screen stays open.
        Assert.Equal(1L, Scalar("select count(*) from tbl_radiusauthentication"))
        Assert.Equal("RADIUS Authentication Servers > New", frm.lblradiusdescription.Text)
    End Sub

    <Fact>
    Sub AnEditedServersChangeIsStored()
        Dim frm = OpenList("8", "AAA", "RADIUS", "Authentication")
        ' Column 2 of row 0 is the index cell of the question's first server, which opens the Edit
        ' screen filled from that row.
        ClickIndex(frm.dgradiusserver, 2, 0)
        Assert.Equal("RADIUS Authentication Servers > Edit", frm.lblradiusdescription.Text)
        Assert.Equal({"1", "10.10.1.50", "Secret1", "Secret1", "2"}, {frm.lblserverind.Text, frm.txtserveripadd.Text,
                     frm.txtsharedsecret.Text, frm.txtconfirmsharedsecret.Text, frm.txtservertimeout.Text})
        Assert.True(frm.lblserverind.Visible And frm.chkmanagement.Checked)
        ' While editing, the index shows as a label and the index combo is hidden, so the index
        ' can't be changed.
        Assert.False(frm.cboserverindex.Visible)
        FillEntry(frm, "10.10.1.50", "Secret2")
        frm.chkmanagement.Checked = False
        frm.cboserverstatus.Text = "Disabled"
        frm.butradiusapply.PerformClick()
        ' SQLite's || joins the columns into one text. After the edit, management is 0, network
        ' user stays 1, and the Disabled status is stored as 0.
        Assert.Equal("Secret2|0|1|0", Scalar("select sharedscrettext||'|'||management||'|'||networkuser||'|'||serverstatus from tbl_radiusauthentication where qid=8"))
        ' Single fails if the edit added a row, so the change replaced the one server.
        Assert.Equal("True|False|1|10.10.1.50|1812|Disabled|Disabled", Rows(frm.dgradiusserver).Single())
    End Sub

    <Fact>
    Sub NewAccountingAndLdapServersAreListed()
        Dim frm = OpenList("8", "AAA", "RADIUS", "Accounting")
        frm.butradiusnew.PerformClick()
        Assert.Equal("RADIUS Accounting Servers > New", frm.lblradiusdescription.Text)
        Assert.False(frm.chkmanagement.Visible)
        FillEntry(frm, "10.10.1.52", "Acct12")
        frm.butradiusapply.PerformClick()
        ' The accounting list already holds index 1, so the new server becomes index 2, with the
        ' accounting port 1813.
        Assert.Equal({"True|1|10.10.1.51|1813|Disabled|Enabled", "True|2|10.10.1.52|1813|Disabled|Enabled"}, Rows(frm.dgradiusacc))

        ClickNode(frm, "AAA", "LDAP")
        frm.butradiusnew.PerformClick()
        ' LDAP reuses the RADIUS entry panel and relabels the two secret boxes. The confirmation
        ' box now takes the user attribute, and the next free index is 2 on port 389.
        Assert.Equal({"LDAP Servers > New", "User Base DN", "User Attribute", "Anonymous", "2", "389"}, {frm.lblradiusdescription.Text,
                     frm.lblsharedsecret.Text, frm.lblconfirmsharedsecret.Text, frm.cbosharedsecretformat.Text, frm.cboserverindex.Text, frm.txtportnum.Text})
        Assert.True(frm.txtuserobjecttype.Visible)
        Assert.False(frm.chknetworkuser.Visible)
        FillEntry(frm, "10.10.1.61", "dclab")
        ' FillEntry put the base DN into both boxes, so the attribute is set again here.
        frm.txtconfirmsharedsecret.Text = "cn"
        frm.txtuserobjecttype.Text = "Person"
        frm.butradiusapply.PerformClick()
        Assert.Equal({"1|10.10.1.60|389|Enabled|Anonymous", "2|10.10.1.61|389|Enabled|Anonymous"}, Rows(frm.dgldap))

        ' Column 0 of row 1 is the index cell of the LDAP server just added.
        ClickIndex(frm.dgldap, 0, 1)
        Assert.Equal({"LDAP Servers > Edit", "2", "dclab", "cn", "Person"}, {frm.lblradiusdescription.Text, frm.lblserverind.Text,
                     frm.txtsharedsecret.Text, frm.txtconfirmsharedsecret.Text, frm.txtuserobjecttype.Text})
        frm.txtconfirmsharedsecret.Text = "uid"
        frm.butradiusapply.PerformClick()
        ' Only server 2's attribute is read, so an edit that touched server 1 would not pass here.
        Assert.Equal("uid", Scalar("select user_attribute from tbl_ldap where serv_index=2"))
        frm.butradiusnew.PerformClick()
        ' With servers 1 and 2 listed, New offers index 3.
        Assert.Equal("3", frm.cboserverindex.Text)
        frm.butradiusback.PerformClick()
        Assert.Equal("LDAP Servers", frm.lblradiusdescription.Text)
        Assert.True(frm.dgldap.Visible)
        Assert.False(frm.panelradiusauthentication.Visible)
    End Sub

    ''' <summary>The LDAP list's Apply wrote the entry fields to the server last edited, or failed before any edit.</summary>
    <Fact>
    Sub ApplyOnTheLdapListChangesNoServer()
        ' This runs Apply on the list before any edit, then again after opening an edit, and after
        ' a New that each closed with Back. The single LDAP row must keep the question's base DN,
        ' attribute and object type.
        Dim frm = OpenList("8", "AAA", "LDAP")
        frm.butradiusapply.PerformClick()
        ClickIndex(frm.dgldap, 0, 0)
        frm.butradiusback.PerformClick()
        frm.butradiusnew.PerformClick()
        frm.butradiusback.PerformClick()
        frm.butradiusapply.PerformClick()
        Assert.Equal("dcexample|uid|Person", Scalar("select user_basedn||'|'||user_attribute||'|'||user_object_type from tbl_ldap"))
    End Sub

    <Fact>
    Sub TacacsNewShowsTheEntryAndBackTheList()
        ' TACACS+ uses its own panel, buttons and label, apart from the RADIUS/LDAP ones. Here the
        ' list is empty, so New offers index 1 on port 49.
        Dim frm = OpenList("8", "AAA", "TACACS+", "Accounting")
        frm.buttacacsnew.PerformClick()
        Assert.Equal("TACACS+ Accounting Servers > New", frm.lbltacacsdes.Text)
        Assert.True(frm.paneltacacsnew.Visible And frm.buttacacsback.Visible)
        Assert.False(frm.dgtacacs.Visible)
        Assert.Equal({"1", "", "49"}, {frm.cbotacacsservindex.Text, frm.txttacacsserveradd.Text, frm.txttacacsportnum.Text})
        frm.buttacacsback.PerformClick()
        Assert.Equal("TACACS+ Accounting Servers", frm.lbltacacsdes.Text)
        Assert.True(frm.dgtacacs.Visible)
        Assert.False(frm.paneltacacsnew.Visible Or frm.buttacacsback.Visible)
    End Sub

    <Fact>
    Sub ReviewModeWritesNothing()
        ' The /review switch opens the question for viewing. New is disabled, while Edit and Apply
        ' still run but write nothing.
        Dim frm = OpenList("8 /review", "AAA", "RADIUS", "Authentication")
        Assert.False(frm.butradiusnew.Enabled)
        ClickIndex(frm.dgradiusserver, 2, 0)
        FillEntry(frm, "10.10.1.50", "Secret2")
        frm.butradiusapply.PerformClick()
        Assert.Equal("Secret1", Scalar("select sharedscrettext from tbl_radiusauthentication"))
        ' Apply still returns to the list label even though it stored nothing.
        Assert.Equal("RADIUS Authentication Servers", frm.lblradiusdescription.Text)
    End Sub

    <Fact>
    Sub CancelAndExitDiscardsTheServersApplied()
        ' The edit and the three new servers are applied across three lists. Before the cancel the
        ' tables hold 2+2+2 = 6 rows.
        Dim frm = OpenList("8", "AAA", "RADIUS", "Authentication")
        ClickIndex(frm.dgradiusserver, 2, 0)
        FillEntry(frm, "10.10.1.50", "Secret2")
        frm.butradiusapply.PerformClick()
        frm.butradiusnew.PerformClick()
        FillEntry(frm, "10.10.1.100", "Cisco123")
        frm.butradiusapply.PerformClick()
        ClickNode(frm, "AAA", "RADIUS", "Accounting")
        frm.butradiusnew.PerformClick()
        FillEntry(frm, "10.10.1.52", "Acct12")
        frm.butradiusapply.PerformClick()
        ClickNode(frm, "AAA", "LDAP")
        frm.butradiusnew.PerformClick()
        FillEntry(frm, "10.10.1.61", "dclab")
        frm.txtuserobjecttype.Text = "Person"
        frm.butradiusapply.PerformClick()
        Assert.Equal(6L, Scalar("select (select count(*) from tbl_radiusauthentication)+(select count(*) from tbl_radiusaccounting)+(select count(*) from tbl_ldap)"))
        frm.butcancelandexit.PerformClick()
        ' After Cancel & Exit each table is back to its single original server, and the edited
        ' secret is back to its original value.
        Assert.Equal("1|1|1|Secret1", Scalar("select (select count(*) from tbl_radiusauthentication)||'|'||(select count(*) from tbl_radiusaccounting)||'|'||(select count(*) from tbl_ldap)||'|'||(select sharedscrettext from tbl_radiusauthentication)"))
    End Sub
End Class
