''' <summary>The WLANs screen: a new WLAN created and edited, the actions on a chosen row, and the answers they leave.</summary>
Public Class WlanTests
    ''' <summary>WLANs, Go with Create New, the entry filled in, then the first Apply.</summary>
    Private Shared Sub CreateWlan(ByVal frm As frmwirelesssimulator, ByVal profname As String, ByVal ssid As String)
        frm.butwlans.PerformClick()
        ' The action is chosen by setting the combo's Text before Go, although the first test
        ' below reaches the same entry fields by clicking Go without setting it.
        frm.cbowlans.Text = "Create New"
        frm.butgo.PerformClick()
        frm.txtwlanprofname.Text = profname
        frm.txtwlanssid.Text = ssid
        frm.butwlansapply.PerformClick()
    End Sub

    ''' <summary>
    ''' Turns a grid row into strings in column order, so a whole row can be checked against one
    ''' expected array.
    ''' </summary>
    Private Shared Function Cells(ByVal row As DataGridViewRow) As String()
        Return row.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()
    End Function

    <Fact>
    Sub CreateNewStoresTheWlanApplyUpdatesItAndBackListsIt()
        ' The argument is the question id; every query in this test filters on qid=2 to match it.
        Dim frm = Open("2")
        frm.butwlans.PerformClick()
        frm.butgo.PerformClick()
        Assert.True(frm.txtwlanprofname.Visible And frm.cbowlanid.Visible And frm.butwlansback.Visible)
        ' The tabbed settings stay hidden until an Apply succeeds; until then only the name, id
        ' and Back controls show.
        Assert.False(frm.tabwlan.Visible)
        frm.txtwlanprofname.Text = "Staff"
        frm.txtwlanssid.Text = "StaffNet"
        frm.butwlansapply.PerformClick()
        Assert.True(frm.tabwlan.Visible)
        Assert.False(frm.txtwlanprofname.Visible)
        ' Columns are joined with '|' so one Scalar compares several at once: here type WLAN, id
        ' 1, status 0 and AnsCor 1 after the first Apply.
        Assert.Equal("WLAN|StaffNet|1|0|1", Scalar("select wlantype||'|'||wlanSSID||'|'||wlanid||'|'||wlanstatus||'|'||AnsCor from tbl_wlans where wlanprofname='Staff' and qid=2"))
        ' The first Apply must also add exactly one layer-3 row under the same profile name and
        ' question.
        Assert.Equal(1L, Scalar("select count(*) from tbl_layer3sec where wlanprofname='Staff' and qid=2"))

        frm.chkwlanstatus.Checked = True
        frm.tabwlan.SelectedTab = frm.TabPage2
        frm.tabwlansecurity.SelectedTab = frm.TabPage5
        ' The PSK text box shows only once PSK is picked as the key management, so this pair of
        ' asserts pins that switch.
        Assert.False(frm.txtpskformat.Visible)
        frm.cboauthkeymgmt.SelectedItem = "PSK"
        Assert.True(frm.txtpskformat.Visible)
        frm.txtpskformat.Text = "Cisco12345"
        frm.txtwlanmaxallowedclients.Text = "25"
        frm.chkwebpolicy.Checked = True
        frm.rdoconditionalwebreq.Checked = True
        frm.butwlansapply.PerformClick()
        ' WPA+WPA2, policy 1, AES and ASCII are not set above, so they come from the form's own
        ' values; the check also shows the status, limit and PSK all saved by this second Apply.
        Assert.Equal("1|WPA+WPA2|1|AES|PSK|ASCII|Cisco12345|25|1",
                     Scalar("select wlanstatus||'|'||layer2security||'|'||wpa2policy||'|'||wpa2encryption||'|'||authkeymgmt||'|'||pskformat||'|'||pskvalue||'|'||maxallowclient||'|'||AnsCor from tbl_wlans where wlanprofname='Staff' and qid=2"))
        ' Choosing the conditional redirect leaves splash at 0, giving web policy 1, conditional
        ' 1, splash 0.
        Assert.Equal("1|1|0", Scalar("select webpolicy||'|'||layer3condwebrequest||'|'||layer3splashwebrequest from tbl_layer3sec where wlanprofname='Staff' and qid=2"))

        frm.butwlansback.PerformClick()
        Assert.True(frm.tblwlans.Visible)
        Assert.False(frm.panelwlannew.Visible)
        ' Back returns to the table, whose row shows the saved entry: status as the word Enabled
        ' and security summed up as WPA2 with PSK.
        Assert.Equal({"1", "WLAN", "Staff", "StaffNet", "Enabled", "[WPA2] [ Auth (PSK)]"}, Cells(frm.dgwlans.Rows(0)))
    End Sub

    <Fact>
    Sub TheNewLayer3RowKeepsConditionalAndSplashRedirectApart()
        Dim frm = Open("3")
        ' Splash is set on the question's existing layer-3 rows first; the new row is then
        ' expected to read conditional 0 and splash 1, so the two columns must not be swapped.
        Execute("update tbl_layer3sec set layer3splashwebrequest=1 where qid=3")
        CreateWlan(frm, "Lobby", "LobbyNet")
        Assert.Equal("0|1", Scalar("select layer3condwebrequest||'|'||layer3splashwebrequest from tbl_layer3sec where wlanprofname='Lobby'"))
    End Sub

    <Fact>
    Sub TheEapProfileListOffersTheQuestionsLocalEapProfilesAndApplyStoresTheChosenOne()
        Dim frm = Open("8")
        ' A profile under question 7 must stay out of question 8's list.
        Execute("insert into tbl_localeap(eapprofname,leap,eapfast,eaptls,peap,qid) values('Other',0,0,0,0,7)")
        CreateWlan(frm, "Campus", "CampusNet")
        ' This profile is added after the entry exists, so the extra Apply below has to reload the
        ' list for it to show.
        Execute("insert into tbl_localeap(eapprofname,leap,eapfast,eaptls,peap,qid) values('Guest-EAP',0,0,0,0,8)")
        frm.butwlansapply.PerformClick()
        ' The list holds only question 8's profiles, with the one added last at the end and Other
        ' absent.
        Assert.Equal({"Corp-EAP", "Lab-EAP", "Guest-EAP"}, frm.cboeapprofname.Items.Cast(Of String).ToArray())
        frm.chklocaleap.Checked = True
        frm.cboeapprofname.SelectedItem = "Guest-EAP"
        frm.butwlansapply.PerformClick()
        ' The stored profile name is expected with a leading space, and the test pins that exact
        ' text.
        Assert.Equal("1| Guest-EAP", Scalar("select localeap||'|'||localeapprofname from tbl_wlans where wlanprofname='Campus'"))
    End Sub

    <Fact>
    Sub EnableDisableAndRemoveActOnTheChosenRow()
        Dim frm = Open("3")
        frm.butwlans.PerformClick()
        ' Every message shown inside this block is gathered in boxes.Texts, in order, for the
        ' check at the end.
        Using boxes As New MessageBoxes()
            frm.cbowlans.Text = "Enable Selected"
            frm.butgo.PerformClick()
            Assert.Equal("1|1", Scalar("select wlanstatus||'|'||AnsCor from tbl_wlans where qid=3"))
            ' The answer for an enable takes the form profile#SSID#True.
            Assert.Equal("Guest#GuestNet#True", UserAnswer())
            frm.cbowlans.Text = "Disable Selected"
            frm.butgo.PerformClick()
            Assert.Equal("0|1", Scalar("select wlanstatus||'|'||AnsCor from tbl_wlans where qid=3"))
            ' Column 4 is the status column, the same place that read Enabled in the first test.
            Assert.Equal("Disabled", frm.dgwlans.Rows(0).Cells(4).Value)
            frm.cbowlans.Text = "Remove Selected"
            frm.butgo.PerformClick()
            Assert.Equal(0L, Scalar("select count(*) from tbl_wlans where qid=3"))
            ' A remove leaves an answer ending in remove instead of a status.
            Assert.Equal("Guest#GuestNet#remove", UserAnswer())
            Assert.Equal(0, frm.dgwlans.Rows.Count)
            ' Each of the three actions asks one confirmation, in the order run.
            Assert.Equal({"Are you sure want to enable selected wlan?", "Are you sure want to disable selected wlan?",
                          "Are you sure want to remove selected wlan?"}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Sub WithNoRowChosenTheActionsOnlySaySo()
        Dim frm = Open("3")
        frm.butwlans.PerformClick()
        ' With no row chosen, all three actions must refuse.
        frm.dgwlans.ClearSelection()
        Using boxes As New MessageBoxes()
            For Each action In {"Enable Selected", "Disable Selected", "Remove Selected"}
                frm.cbowlans.Text = action
                frm.butgo.PerformClick()
            Next
            ' The same refusal is shown once for each action and nothing else appears.
            Assert.Equal(Enumerable.Repeat("No entry selected,please select a wlan from a table and try", 3), boxes.Texts)
        End Using
        ' group_concat over all question 3 rows returns the single Guest row, still disabled and
        ' not marked.
        Assert.Equal("Guest|0|0", Scalar("select group_concat(wlanprofname||'|'||wlanstatus||'|'||AnsCor) from tbl_wlans where qid=3"))
        Assert.Equal("", UserAnswer())
    End Sub

    ''' <summary>Each WLAN question worked through the screens (a profile name of "" enables the listed WLAN).</summary>
    <Theory>
    <InlineData(1, "Sales", "SalesNet", "WPA+WPA2", "802.1x", "", "0")>
    <InlineData(2, "Staff", "StaffNet", "WPA+WPA2", "PSK", "Cisco12345", "0")>
    <InlineData(3, "", "", "", "", "", "")>
    <InlineData(4, "Corp", "CorpNet", "WPA+WPA2", "802.1x", "", "25")>
    <InlineData(5, "Open", "OpenNet", "None", "802.1x", "", "0")>
    Sub SaveAndExitStoresTheAnswerOfTheWlanQuestions(ByVal qid As Integer, ByVal profname As String, ByVal ssid As String,
            ByVal layer2security As String, ByVal authkeymgmt As String, ByVal psk As String, ByVal maxclients As String)
        Dim frm = Open(qid.ToString())
        ' An empty profile name marks the enable-only case of question 3; every other case builds
        ' a new WLAN.
        If profname = "" Then
            frm.butwlans.PerformClick()
            frm.cbowlans.Text = "Enable Selected"
            Using New MessageBoxes()
                frm.butgo.PerformClick()
            End Using
        Else
            CreateWlan(frm, profname, ssid)
            frm.cbolayer2security.Text = layer2security
            frm.cboauthkeymgmt.Text = authkeymgmt
            frm.txtpskformat.Text = psk
            frm.txtwlanmaxallowedclients.Text = maxclients
            frm.butwlansapply.PerformClick()
        End If
        frm.butsaveandexit.PerformClick()
        Assert.True(frm.IsDisposed)
        ' The answer left after Save and Exit must equal the correct answer stored for that
        ' question.
        Assert.Equal(Scalar("select corans from tbl_wirelesscontroller_qusans where qid=" & qid), UserAnswer())
    End Sub

    <Fact>
    Sub ReviewModeWritesNothing()
        ' The review switch follows the question id in the same argument.
        Dim frm = Open("3 /review")
        frm.butwlans.PerformClick()
        Using boxes As New MessageBoxes()
            For Each action In {"Enable Selected", "Remove Selected", "Create New"}
                frm.cbowlans.Text = action
                frm.butgo.PerformClick()
            Next
            ' In review mode none of the actions shows a message.
            Assert.Empty(boxes.Texts)
        End Using
        ' Create New does not open the entry panel either.
        Assert.False(frm.panelwlannew.Visible)
        Assert.Equal("Guest|0|0", Scalar("select group_concat(wlanprofname||'|'||wlanstatus||'|'||AnsCor) from tbl_wlans where qid=3"))
        Assert.Equal("", UserAnswer())
    End Sub

    <Fact>
    Sub ApplyRefusesAnEmptyOrHeldProfileNameAndNoFreeWlanId()
        Dim frm = Open("3")
        ' Moving the existing WLAN to id 16 sets up the third refusal below, where no wlan id is
        ' left to select.
        Execute("update tbl_wlans set wlanid=16 where qid=3")
        frm.butwlans.PerformClick()
        frm.butgo.PerformClick()
        Using boxes As New MessageBoxes()
            frm.butwlansapply.PerformClick()
            ' GUEST differs from the stored Guest only in case, yet it is refused as a held name.
            frm.txtwlanprofname.Text = "GUEST"
            frm.butwlansapply.PerformClick()
            frm.txtwlanprofname.Text = "Lobby"
            frm.butwlansapply.PerformClick()
            Assert.Equal({"Please enter profile name", "Wlan with same profile name already exists", "Please select wlan id"}, boxes.Texts)
        End Using
        ' After each refusal the form stays on the entry fields and no row is added.
        Assert.True(frm.txtwlanprofname.Visible)
        Assert.False(frm.tabwlan.Visible)
        Assert.Equal(1L, Scalar("select count(*) from tbl_wlans where qid=3"))
    End Sub

    <Fact>
    Sub CancelAndExitDiscardsTheWlanWork()
        Dim frm = Open("3")
        CreateWlan(frm, "Lobby", "LobbyNet")
        frm.txtwlanmaxallowedclients.Text = "9"
        ' This Apply writes the Lobby entry, so the checks after Cancel show that work being
        ' undone.
        frm.butwlansapply.PerformClick()
        frm.butwlansback.PerformClick()
        frm.cbowlans.Text = "Enable Selected"
        Using New MessageBoxes()
            frm.butgo.PerformClick()
        End Using
        ' An answer is held here but must be gone once Cancel and Exit closes the form.
        Assert.Equal("Guest#GuestNet#True", UserAnswer())
        frm.butcancelandexit.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("Guest|0|0", Scalar("select group_concat(wlanprofname||'|'||wlanstatus||'|'||AnsCor) from tbl_wlans where qid=3"))
        ' The layer-3 row made for Lobby is discarded as well, leaving only Guest.
        Assert.Equal("Guest", Scalar("select group_concat(wlanprofname) from tbl_layer3sec where qid=3"))
        Assert.Equal("", UserAnswer())
    End Sub
End Class
