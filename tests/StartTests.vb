''' <summary>The program's start, its database, Save &amp; Exit, Cancel &amp; Exit and the answer windows.</summary>
Public Class StartTests
    <Fact>
    Sub OpensForTheQuestionOnTheMonitorSummary()
        ' The question number on the command line becomes gcurqid, and the window opens on the
        ' Monitor summary for that question.
        Dim frm = Open("3")
        Assert.Equal(3, gcurqid)
        Assert.True(frm.panelmonitormain.Visible)
        Assert.Equal("Monitor", frm.lbldisplay.Text)
        Assert.Contains("Management IP Address 192.168.1.1", frm.lblcontrollersummary.Text)
        ' The tree holds the Monitor branches in this order.
        Assert.Equal({"Summary", "AccessPoints", "Cisco CleanAir", "Statistics", "CDP", "Rogues", "Clients", "Multicast"},
                     frm.treDevices.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.True(frm.butsaveandexit.Enabled)
        ' Show Answer stays disabled and the flashcard button hidden unless their command-line
        ' switches are given.
        Assert.False(frm.butshowans.Enabled)
        Assert.False(frm.butflashcard.Visible)
    End Sub

    <Fact>
    Sub ADatabaseThatCannotBeOpenedStopsTheStartWithItsOwnError()
        IO.File.Delete(DatabaseFile)
        IO.File.WriteAllText(DatabaseFile, "a damaged file")
        ' Start calls the startup handler through reflection, so an exception it throws comes back
        ' wrapped. The test checks the inner SQLite message about the damaged file.
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Start("3"))
        Assert.Contains("not a database", ex.InnerException.Message)
    End Sub

    <Fact>
    Sub WlansListsTheQuestionsWlansFromTheDatabase()
        Dim frm = Open("3")
        frm.butwlans.PerformClick()
        Assert.True(frm.tblwlans.Visible)
        ' Question 3's data holds one WLAN, shown as index, type, profile, SSID, status and
        ' security.
        Assert.Equal(1, frm.dgwlans.Rows.Count)
        Assert.Equal({"1", "WLAN", "Guest", "GuestNet", "Disabled", "[WPA2] [ Auth (PSK)]"},
                     frm.dgwlans.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray())
    End Sub

    <Fact>
    Sub ControllerAndWirelessShowTheirScreens()
        Dim frm = Open("7")
        frm.butcontroller.PerformClick()
        Assert.True(frm.panelcontroller.Visible)
        Assert.Equal("Disabled", frm.cboflowcontrolmode.Text)
        ' On the Controller screen the third tree node is Interfaces.
        Assert.Equal("Interfaces", frm.treDevices.Nodes(2).Text)
        frm.butwireless.PerformClick()
        Assert.True(frm.panelwireless.Visible)
        Assert.False(frm.panelcontroller.Visible)
        Assert.Equal("All APs", frm.lblwirelessallaps.Text)
    End Sub

    ''' <summary>The learner's work on each sample question, written as its applies write it.</summary>
    <Theory>
    <InlineData(1, "insert into tbl_wlans(wlantype,wlanprofname,wlanSSID,wlanid,qid,userstatus,AnsCor) values('WLAN','Sales','SalesNet',2,1,1,1)")>
    <InlineData(2, "insert into tbl_wlans(wlanprofname,wlanSSID,wpa2policy,authkeymgmt,pskformat,pskvalue,qid,userstatus,AnsCor) values('Staff','StaffNet',1,'PSK','ASCII','Cisco12345',2,1,1)")>
    <InlineData(3, "update tbl_wlans set wlanstatus=1,AnsCor=1 where wlanprofname='Guest' and qid=3")>
    <InlineData(4, "insert into tbl_wlans(wlanprofname,wlanSSID,wlanid,maxallowclient,qid,userstatus,AnsCor) values('Corp','CorpNet',2,25,4,1,1)")>
    <InlineData(5, "insert into tbl_wlans(wlanprofname,wlanSSID,wlanid,layer2security,qid,userstatus,AnsCor) values('Open','OpenNet',2,'None',5,1,1)")>
    <InlineData(6, "update tbl_qosprofile set qos_description='VoIP traffic',qos_prottype='802.1p',AnsCor=1 where qos_profname='platinum' and qid=6")>
    <InlineData(7, "insert into tbl_controller_interfacedetails(int_name,vlan_identifier,ip_add,net_mask,gateway,primarydhcpserver,secdhcpserver,qid,userstatus,AnsCor) values('vlan20',20,'10.10.20.2','255.255.255.0','10.10.20.1','10.10.1.5','10.10.1.6',7,1,1)")>
    <InlineData(8, "insert into tbl_radiusauthentication(serv_index,server_address,sharedsecretformat,sharedscrettext,serverstatus,networkuser,management,qid,userstatus,AnsCor) values(2,'10.10.1.100','ASCII','Cisco123',1,1,0,8,1,1)")>
    Sub SaveAndExitStoresTheAnswerOfEachKind(ByVal qid As Integer, ByVal work As String)
        ' Each case opens its question, writes to the tables what that screen's Apply would write,
        ' then saves. The answer Save & Exit builds from the tables must equal the correct answer
        ' stored for that question, and the window closes.
        Dim frm = Open(qid.ToString())
        Execute(work)
        frm.butsaveandexit.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal(Scalar("select corans from tbl_wirelesscontroller_qusans where qid=" & qid), UserAnswer())
    End Sub

    <Fact>
    Sub SaveAndExitWithNothingDoneStoresUnanswered()
        ' With no work done, Save & Exit stores "UA".
        Open("6").butsaveandexit.PerformClick()
        Assert.Equal("UA", UserAnswer())
    End Sub

    <Fact>
    Sub CancelAndExitDiscardsTheLearnersWork()
        Dim frm = Open("3")
        ' Question 3's tables are changed in four ways: a WLAN enabled, a WLAN added, an LDAP
        ' server added and an answer written. Cancel & Exit must undo all four.
        Execute("update tbl_wlans set wlanstatus=1,AnsCor=1 where qid=3")
        Execute("insert into tbl_wlans(wlanprofname,wlanSSID,wlanid,qid,userstatus,AnsCor) values('New','NewNet',2,3,1,1)")
        Execute("insert into tbl_ldap(serv_index,server_address) values(1,'10.1.1.1')")
        Execute("update tbl_wirelesscontroller_qusans set userans='Guest#GuestNet#True' where qid=3")
        frm.butcancelandexit.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal(1L, Scalar("select count(*) from tbl_wlans where qid=3"))
        ' wlanstatus+AnsCor is 0 only when both are back to 0 for Guest.
        Assert.Equal(0L, Scalar("select wlanstatus+AnsCor from tbl_wlans where wlanprofname='Guest'"))
        ' group_concat gives a single address, so only the question's own LDAP server is left.
        Assert.Equal("10.10.1.60", Scalar("select group_concat(server_address) from tbl_ldap"))
        Assert.Equal("", UserAnswer())
    End Sub

    <Fact>
    Sub ShowAnswerOpensOnceAndHoldsTheWindowOpen()
        ' The /showanswer switch enables the button. Single also checks that one click opened
        ' exactly one answer window.
        Dim frm = Open("1 /showanswer")
        Assert.True(frm.butshowans.Enabled)
        Assert.Equal("Show Answer", frm.butshowans.Text)
        frm.butshowans.PerformClick()
        Dim answer = Application.OpenForms.OfType(Of frmshowcorans).Single()
        Assert.Equal("Sales" & vbNewLine & "SalesNet", answer.txtcorans.Text)
        ' Outside review mode the learner's answer box is hidden.
        Assert.False(answer.txtuserans.Visible)
        Using boxes As New MessageBoxes()
            frm.butshowans.PerformClick()
            frm.Close()
            ' A second click is refused while the answer window is open, and so is closing the
            ' main window. The next assertion shows the main window stays open.
            Assert.Equal({"Already opened", "Close all the open windows"}, boxes.Texts)
        End Using
        Assert.False(frm.IsDisposed)
        answer.Close()
        frm.Close()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Sub FlashcardShowsItsTextAndHoldsTheWindowOpen()
        ' The text after "/flashcard:" is shown as the card's text.
        Dim frm = Open("1 /flashcard:WLANs_carry_SSIDs")
        Assert.True(frm.butflashcard.Visible)
        frm.butflashcard.PerformClick()
        Dim card = Application.OpenForms.OfType(Of frmhtmlflashcard).Single()
        Assert.Equal("WLANs_carry_SSIDs", card.txtflashcard.Text)
        Using boxes As New MessageBoxes()
            frm.butflashcard.PerformClick()
            frm.butcancelandexit.PerformClick()
            ' Cancel & Exit is refused in the same way as Close while the card is open.
            Assert.Equal({"Already opened", "Close all the open windows"}, boxes.Texts)
        End Using
        card.Close()
        frm.Close()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Sub ReviewModeShowsBothAnswersAndWritesNothing()
        ' The first run saves an answer so the review run has one to show.
        Open("1").butsaveandexit.PerformClick()
        Dim frm = Open("1 /review /showanswer")
        ' The answer is changed after the review window opens. The answer window still shows the
        ' new value, so it reads the stored answer when clicked.
        Execute("update tbl_wirelesscontroller_qusans set userans='Sale#SaleNet' where qid=1")
        Assert.False(frm.butsaveandexit.Enabled)
        Assert.Equal("Close", frm.butcancelandexit.Text)
        Assert.Equal("View Correct Answer", frm.butshowans.Text)
        frm.butshowans.PerformClick()
        Dim answer = Application.OpenForms.OfType(Of frmshowcorans).Single()
        Assert.True(answer.txtuserans.Visible)
        ' The '#'-separated stored answer is shown one field per line: "Sale#SaleNet" becomes
        ' "Sale", a line break, then "SaleNet".
        Assert.Equal("Sale" & vbNewLine & "SaleNet", answer.txtuserans.Text)
        answer.Close()
        frm.butcancelandexit.PerformClick()
        Assert.True(frm.IsDisposed)
        ' Closing in review mode keeps the stored answer unchanged.
        Assert.Equal("Sale#SaleNet", UserAnswer())
    End Sub
End Class
