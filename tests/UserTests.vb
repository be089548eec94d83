Imports System.Reflection

''' <summary>New local net users and local EAP profiles, a profile's EAP methods, and the Telnet-SSH Apply.</summary>
Public Class UserTests
    <Fact>
    Sub NewLocalNetUserIsStoredAndListed()
        Dim frm = Open("8")
        ' The WLAN is added after the window opens, yet the profile list shows it. So the list is
        ' read when the users screen or its New is opened, not at start.
        Execute("insert into tbl_wlans(wlanprofname,qid) values('Staff',8)")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "Local Net Users")
        frm.butlocnetusernew.PerformClick()
        Assert.True(frm.panellocalnetusers1.Visible)
        Assert.False(frm.dglocalnetusers.Visible)
        Assert.Equal({"Any WLAN", "Staff"}, frm.cbonetwanprofile.Items.Cast(Of String)())
        frm.txtnetusername.Text = "asmith"
        frm.txtnetpassword.Text = "Lab123"
        frm.txtnetconfirmpassword.Text = "Lab123"
        frm.chknetguestuser.Checked = True
        ' Index 1 picks Staff; index 0, "Any WLAN", is listed first.
        frm.cbonetwanprofile.SelectedIndex = 1
        frm.txtnetdescription.Text = "Lab user"
        frm.butlocnetuserapply.PerformClick()
        Assert.False(frm.panellocalnetusers1.Visible)
        ' The list shows name, WLAN profile, guest flag as Yes/No and description. The password is
        ' left out of the list but stored in the table.
        Assert.Equal("asmith|Staff|Yes|Lab user", Rows(frm.dglocalnetusers).Last())
        Assert.Equal("Lab123", Scalar("select netpassword from tbl_localnetusers where netusername='asmith' and qid=8"))
    End Sub

    <Fact>
    Sub LocalNetUserWhosePasswordsDifferIsRefusedOnce()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "Local Net Users")
        frm.butlocnetusernew.PerformClick()
        frm.txtnetusername.Text = "asmith"
        frm.txtnetpassword.Text = "Lab123"
        frm.txtnetconfirmpassword.Text = "Lab124"
        Using boxes As New MessageBoxes()
            frm.butlocnetuserapply.PerformClick()
            Assert.Equal({"Password doesn't match with confirm password"}, boxes.Texts)
        End Using
        Assert.True(frm.panellocalnetusers1.Visible)
        ' A count of 2 is the question's own users, so the refused Apply added nothing and the
        ' entry panel stays up.
        Assert.Equal(2L, Scalar("select count(*) from tbl_localnetusers"))
        ClickNode(frm, "AAA", "Local Net Users")
        Assert.True(frm.dglocalnetusers.Visible)
        frm.butlocnetusernew.PerformClick()
        ' Opening the list again and pressing New starts from empty name and password fields.
        Assert.Equal("", frm.txtnetusername.Text & frm.txtnetpassword.Text & frm.txtnetconfirmpassword.Text)
    End Sub

    <Fact>
    Sub NewLocalEapProfileIsListedAndItsMethodsStored()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "Local EAP", "Profiles")
        frm.butlocaleapnew.PerformClick()
        Assert.False(frm.dglocaleap.Visible)
        frm.txteapprofname.Text = "Guest-EAP"
        frm.butlocaleapapply.PerformClick()
        ' A new profile lists its name and four method columns, all False until set on the
        ' profile's own screen.
        Assert.Equal("Guest-EAP|False|False|False|False", Rows(frm.dglocaleap).Last())
        ' Row 2 is the third profile, the one just added. Its link in column 0 opens the profile's
        ' method screen.
        ClickLink(frm.dglocaleap, 2)
        Assert.True(frm.paneleap1.Visible)
        Assert.Equal("Guest-EAP", frm.lbllocaleapprofilename1.Text)
        frm.chkleap.Checked = True
        frm.chkpeap.Checked = True
        frm.butlocaleapapply.PerformClick()
        ' LEAP shows in the first method column and PEAP in the last, so the two checked boxes
        ' give True|False|False|True.
        Assert.Equal("Guest-EAP|True|False|False|True", Rows(frm.dglocaleap).Last())
        ' The other profile's methods are unchanged, so Apply wrote only the profile shown.
        Assert.Equal(1L, Scalar("select count(*) from tbl_localeap where eapprofname='Lab-EAP' and leap=1 and peap=0"))
    End Sub

    <Fact>
    Sub LocalEapProfileNameHeldByTheQuestionIsRefused()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "Local EAP", "Profiles")
        frm.butlocaleapnew.PerformClick()
        frm.txteapprofname.Text = "corp-eap"
        Using boxes As New MessageBoxes()
            frm.butlocaleapapply.PerformClick()
            Assert.Equal({"Profile with same name already exists"}, boxes.Texts)
        End Using
        ' The count stays 2, so the refused name was not written.
        Assert.Equal(2L, Scalar("select count(*) from tbl_localeap"))
    End Sub

    <Fact>
    Sub ApplyOnPanelmanagmentNamesTheScreenAndItsSettings()
        Dim frm = Open("8")
        frm.butmanagement.PerformClick()
        ' The Telnet-SSH Apply shows one message: a title line, then each setting as label and
        ' value, with the edited timeout of 10.
        ClickNode(frm, "Telnet-SSH")
        frm.txttelnetlogintime.Text = "10"
        Using boxes As New MessageBoxes()
            frm.buttelnetsshapply.PerformClick()
            frm.butcontroller.PerformClick()
            ClickNode(frm, "Multicast")
            ' Pressed again while Controller > Multicast is shown, the same button reports the
            ' Multicast settings instead. So the message follows the screen that is visible.
            frm.buttelnetsshapply.PerformClick()
            Assert.Equal({"Telnet-SSH Configuration applied" & vbNewLine & "Telnet Login Timeout (minutes): 10" & vbNewLine &
                          "Maximum Number of Telnet Sessions: 5" & vbNewLine & "Allow Telnet Sessions: Yes" & vbNewLine & "Allow New SSH Sessions: Yes",
                          "Multicast applied" & vbNewLine & "Enable Global Multicast Mode: Disabled" & vbNewLine & "Enable IGMP snooping: Disabled" & vbNewLine &
                          "IGMP Timeout (30-7200 seconds): 60" & vbNewLine & "IGMP Query Interval (15-2400 seconds): 20"}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Sub ReviewModeWritesNothing()
        ' In review mode each Apply returns to its list. No user or profile change reaches the
        ' tables, and the Telnet-SSH Apply shows no message.
        Dim frm = Open("8 /review")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "Local Net Users")
        frm.butlocnetusernew.PerformClick()
        frm.txtnetusername.Text = "asmith"
        frm.txtnetpassword.Text = "Lab123"
        frm.txtnetconfirmpassword.Text = "Lab123"
        frm.butlocnetuserapply.PerformClick()
        Assert.True(frm.dglocalnetusers.Visible)
        ClickNode(frm, "Local EAP", "Profiles")
        ClickLink(frm.dglocaleap, 0)
        frm.chkleap.Checked = True
        frm.butlocaleapapply.PerformClick()
        Assert.True(frm.dglocaleap.Visible)
        ' "2|0" means no new user was stored and Corp-EAP did not get LEAP.
        Assert.Equal("2|0", Scalar("select (select count(*) from tbl_localnetusers)||'|'||(select count(*) from tbl_localeap where leap=1 and eapprofname='Corp-EAP')"))
        frm.butmanagement.PerformClick()
        ClickNode(frm, "Telnet-SSH")
        Using boxes As New MessageBoxes()
            frm.buttelnetsshapply.PerformClick()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Sub CancelAndExitDiscardsTheNewUserAndProfile()
        Dim frm = Open("8")
        frm.butsecurity.PerformClick()
        ClickNode(frm, "AAA", "Local Net Users")
        frm.butlocnetusernew.PerformClick()
        frm.txtnetusername.Text = "asmith"
        frm.txtnetpassword.Text = "Lab123"
        frm.txtnetconfirmpassword.Text = "Lab123"
        frm.butlocnetuserapply.PerformClick()
        ClickNode(frm, "Local EAP", "Profiles")
        frm.butlocaleapnew.PerformClick()
        frm.txteapprofname.Text = "Guest-EAP"
        frm.butlocaleapapply.PerformClick()
        ' One user and one profile were added to the two of each.
        Assert.Equal("3|3", Scalar("select (select count(*) from tbl_localnetusers)||'|'||(select count(*) from tbl_localeap)"))
        frm.butcancelandexit.PerformClick()
        ' Cancel & Exit restores both tables to the question's two rows each.
        Assert.Equal("2|2", Scalar("select (select count(*) from tbl_localnetusers)||'|'||(select count(*) from tbl_localeap)"))
    End Sub

    Private Function Rows(ByVal grid As DataGridView) As String()
        ' Each row becomes its cell values joined by "|". An empty cell becomes an empty field
        ' between the bars.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    ''' <summary>Clicks the link in the first column of a grid's row, as a mouse click on its text does.</summary>
    Private Sub ClickLink(ByVal grid As DataGridView, ByVal row As Integer)
        ' The profile name link is in column 0, so the click is always raised on that column of
        ' the given row.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid,
            New Object() {New DataGridViewCellEventArgs(0, row)})
    End Sub
End Class
