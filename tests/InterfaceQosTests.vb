Imports System.Reflection

''' <summary>Controller > Interfaces: a new interface; Wireless > QoS > Profiles: an edited profile; and the answers they leave.</summary>
Public Class InterfaceQosTests
    Private Shared Function CorrectAnswer() As String
        ' The query is built for whichever question gcurqid holds when it is called, so it must
        ' run after the Save & Exit of the same window.
        Return CStr(Scalar("select corans from tbl_wirelesscontroller_qusans where qid=" & gcurqid))
    End Function

    ''' <summary>Interfaces, then New with the name given in the input box.</summary>
    Private Shared Sub NewInterface(ByVal frm As frmwirelesssimulator, ByVal name As String)
        frm.butcontroller.PerformClick()
        ClickNode(frm, "Interfaces")
        ' The helper's timer answers the input box that the click opens. Disposing it right after
        ' the click returns stops it from answering any later box.
        Using New InputBoxes(name)
            ' On the interface list this button reads "New"; on the edit panel it reads "Back", as
            ' the tests assert.
            frm.ButcontrollerBack.PerformClick()
        End Using
    End Sub

    Private Shared Sub FillInterface(ByVal frm As frmwirelesssimulator, ByVal ip As String)
        frm.txtinteditvlanid.Text = "20"
        frm.txtinteditipadd.Text = ip
        frm.txtinteditnetmask.Text = "255.255.255.0"
        frm.txtinteditgateway.Text = "10.10.20.1"
        frm.txtprimarydhcpserver.Text = "10.10.1.5"
        frm.txtsecdhcpserver.Text = "10.10.1.6"
    End Sub

    ''' <summary>QoS > Profiles, then a click on the name of the profile in the given row.</summary>
    Private Shared Sub EditProfile(ByVal frm As frmwirelesssimulator, ByVal row As Integer)
        frm.butwireless.PerformClick()
        ClickNode(frm, "QoS", "Profiles")
        ' OnCellContentClick is protected, so it is invoked by reflection. Column 0 is the clicked
        ' cell and row picks the profile, so row 2 opens the profile shown as platinum.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            frm.dgqosprofile, New Object() {New DataGridViewCellEventArgs(0, row)})
    End Sub

    <Fact>
    Sub NewInterfaceIsListedAndSavedAsTheAnswer()
        Dim frm = Open("7")
        NewInterface(frm, "vlan20")
        Assert.True(frm.panelinterfaceedit.Visible And frm.butcontrollerapply.Visible)
        Assert.False(frm.dgcontrollerinterface.Visible)
        Assert.Equal("Back", frm.ButcontrollerBack.Text)
        Assert.Equal("vlan20", frm.lblinteditiname.Text)
        ' A new interface must open with a blank address rather than one left over from an earlier
        ' edit.
        Assert.Equal("", frm.txtinteditipadd.Text)
        FillInterface(frm, "10.10.20.2")
        frm.butcontrollerapply.PerformClick()
        Assert.False(frm.panelinterfaceedit.Visible)
        Assert.Equal("New", frm.ButcontrollerBack.Text)
        ' Rows(2) is the third row: the list holds two interfaces before the apply, so the new one
        ' lands after them.
        Dim row = frm.dgcontrollerinterface.Rows(2)
        Assert.Equal("vlan20|20|10.10.20.2", row.Cells(0).Value & "|" & row.Cells(1).Value & "|" & row.Cells(2).Value)
        frm.butsaveandexit.PerformClick()
        ' Save & Exit must store exactly the corans text of the current question.
        Assert.Equal(CorrectAnswer(), UserAnswer())
    End Sub

    <Fact>
    Sub HeldNameAndInvalidAddressAreRefusedAndBackListsTheInterfaces()
        Dim frm = Open("7")
        Using boxes As New MessageBoxes()
            ' "Management" is already held, so the first message appears and the edit panel must
            ' stay hidden.
            NewInterface(frm, "Management")
            Assert.False(frm.panelinterfaceedit.Visible)
            NewInterface(frm, "vlan20")
            FillInterface(frm, "10.10.20.256")
            frm.butcontrollerapply.PerformClick()
            ' Both messages are compared in order: first the held name, then the invalid address
            ' from the later apply.
            Assert.Equal({"Interface with same name already exists", "Please enter valid ip address"}, boxes.Texts)
        End Using
        Assert.True(frm.panelinterfaceedit.Visible)
        ' The refused apply writes nothing, so question 7 still has its two stored interfaces.
        Assert.Equal(2L, Scalar("select count(*) from tbl_controller_interfacedetails where qid=7"))
        frm.ButcontrollerBack.PerformClick()
        Assert.True(frm.dgcontrollerinterface.Visible)
        Assert.False(frm.panelinterfaceedit.Visible)
        Assert.Equal(2, frm.dgcontrollerinterface.Rows.Count)
    End Sub

    <Fact>
    Sub EditedQosProfileIsSavedAsTheAnswer()
        Dim frm = Open("6")
        ' Opening row 1 and going back checks that Back restores the list and its "QoS Profiles"
        ' caption before row 2 is edited.
        EditProfile(frm, 1)
        frm.butqosback.PerformClick()
        Assert.True(frm.dgqosprofile.Visible)
        Assert.Equal("QoS Profiles", frm.lblqosprofileedit.Text)
        EditProfile(frm, 2)
        Assert.False(frm.dgqosprofile.Visible)
        Assert.True(frm.txtqosprofdescription.Visible And frm.cboqosprotocol.Visible And frm.butqosapply.Visible)
        Assert.Equal("platinum|For Voice Applications|None", frm.lblqosprofilename.Text & "|" & frm.txtqosprofdescription.Text & "|" & frm.cboqosprotocol.Text)
        frm.txtqosprofdescription.Text = "VoIP traffic"
        ' The protocol is set through SelectedItem, because typed text is swallowed by the box.
        ' The value must be an item of its list.
        frm.cboqosprotocol.SelectedItem = "802.1p"
        frm.butqosapply.PerformClick()
        Assert.True(frm.dgqosprofile.Visible)
        Assert.Equal("VoIP traffic", frm.dgqosprofile.Rows(2).Cells(1).Value)
        ' The description column shows the new text, and the chosen protocol is kept in that same
        ' cell's Tag.
        Assert.Equal("802.1p", frm.dgqosprofile.Rows(2).Cells(1).Tag)
        frm.butsaveandexit.PerformClick()
        Assert.Equal(CorrectAnswer(), UserAnswer())
    End Sub

    ''' <summary>Review mode disables these buttons; reached all the same, their handlers write nothing.</summary>
    <Fact>
    Sub ReviewModeWritesNothing()
        Dim frm = Open("7 /review")
        NewInterface(frm, "vlan20")
        ' In review mode New is disabled, and PerformClick raises no click on a disabled button,
        ' so no edit panel opens.
        Assert.False(frm.panelinterfaceedit.Visible)
        ' Re-enabling both buttons forces their handlers to run, which proves the handlers
        ' themselves refuse to write, not just the disabled buttons.
        frm.ButcontrollerBack.Enabled = True
        frm.butcontrollerapply.Enabled = True
        NewInterface(frm, "vlan20")
        FillInterface(frm, "10.10.20.2")
        frm.butcontrollerapply.PerformClick()
        Assert.Equal(2L, Scalar("select count(*) from tbl_controller_interfacedetails where qid=7"))
        frm = Open("6 /review")
        EditProfile(frm, 2)
        frm.cboqosprotocol.SelectedItem = "802.1p"
        frm.butqosapply.Enabled = True
        frm.butqosapply.PerformClick()
        ' Any profile whose protocol moved off 'NA', or any row with AnsCor true, would count.
        ' Zero means the apply wrote nothing.
        Assert.Equal(0L, Scalar("select count(*) from tbl_qosprofile where qos_prottype<>'NA' or AnsCor"))
    End Sub

    <Fact>
    Sub CancelAndExitDiscardsWhatTheAppliesWrote()
        Dim frm = Open("7")
        NewInterface(frm, "vlan20")
        FillInterface(frm, "10.10.20.2")
        frm.butcontrollerapply.PerformClick()
        ' Cancel & Exit must undo the row the apply stored, leaving question 7 with its two
        ' original interfaces.
        frm.butcancelandexit.PerformClick()
        Assert.Equal(2L, Scalar("select count(*) from tbl_controller_interfacedetails where qid=7"))
        frm = Open("6")
        EditProfile(frm, 2)
        frm.cboqosprotocol.SelectedItem = "802.1p"
        frm.butqosapply.PerformClick()
        ' Cancel & Exit must put back the profile the apply changed.
        frm.butcancelandexit.PerformClick()
        Assert.Equal(0L, Scalar("select count(*) from tbl_qosprofile where qos_prottype<>'NA' or AnsCor"))
    End Sub

    <Fact>
    Sub TheInterfaceEditPanelAndTheWlanTabsFollowTheWindowsSize()
        Dim frm = Open("7")
        NewInterface(frm, "vlan20")
        frm.butwlans.PerformClick()
        ' Opening and applying a new WLAN brings its tabs into being, so both resized areas exist
        ' before the loop.
        frm.butgo.PerformClick()
        frm.txtwlanprofname.Text = "Staff"
        frm.butwlansapply.PerformClick()
        ' Normal, then Maximized, then Normal again, with the width grown by 40 at each step, so
        ' both sizes are checked after every kind of resize.
        For Each state In {FormWindowState.Normal, FormWindowState.Maximized, FormWindowState.Normal}
            frm.WindowState = state
            frm.Width = frm.Width + 40
            Assert.Equal(frm.panelcontroller.Size, frm.panelinterfaceedit.Size)
            Assert.Equal(frm.panelwlannew.Size, frm.tabwlan.Size)
        Next
    End Sub
End Class

''' <summary>
''' Answers the input boxes that open while it lives with the given text. InputBox opens a form of
''' its own holding one text box (under Mono a plain Form with a Label, OK, Cancel and a TextBox).
''' </summary>
Class InputBoxes
    Implements IDisposable
    ''' <summary>
    ''' answer is the text written into every input box that opens while the helper lives.
    ''' </summary>
    Private ReadOnly answer As String
    ''' <summary>
    ''' A Windows Forms timer ticks through the message loop. The modal loop of the open input box
    ''' keeps pumping, so Tick still fires while InputBox blocks the test.
    ''' </summary>
    Private WithEvents tmr As New Timer With {.Interval = 50}

    Sub New(ByVal answer As String)
        Me.answer = answer
        ' The timer starts in the constructor so that it is already running when the click that
        ' opens the box is made.
        tmr.Start()
    End Sub

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        ' The forms are copied to a list because closing one during the loop would change
        ' Application.OpenForms while it is being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Only direct children are searched, and only the first text box found gets the
            ' answer.
            Dim box As TextBox = f.Controls.OfType(Of TextBox).FirstOrDefault()
            ' The main window and hidden forms are skipped. Any other visible form with a text box
            ' is answered, whatever opened it.
            If Not TypeOf f Is frmwirelesssimulator And f.Visible And box IsNot Nothing Then
                box.Text = answer
                ' Setting DialogResult on a modal form closes it, so InputBox returns the text as
                ' if OK had been pressed.
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing stops the timer, so no later form is touched.
        tmr.Dispose()
    End Sub
End Class
