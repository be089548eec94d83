Imports System.Reflection

''' <summary>The combo boxes take a value only from their lists.</summary>
Public Class ComboBoxTests
    ''' <summary>
    ''' Each name is looked up by reflection as a non-public instance property of the form, ignoring
    ''' case. An entry that matches no property makes GetProperty return Nothing, so the test fails
    ''' with a null reference instead of skipping the box.
    ''' </summary>
    Private Shared ReadOnly Boxes() As String = {
        "cboallowsshsession", "cboallowtelnetsesion", "cboapfallback", "cboapmulticastmode", "cboauthkeymgmt",
        "cbobaudrate", "cbobroadcastforwarding", "cbobufloglevel", "cbocommandfiletype", "cbocommandtransfermode",
        "cbocommday", "cbocommhour", "cbocommmonth", "cboconsoleloglevel", "cboeapcertissuer", "cboeapprofname",
        "cbofastssidchange", "cboflowcontrolmode", "cbointeditaclname", "cbointerfacegroup", "cbolayer2security",
        "cbolayer3sec", "cboldapserv1", "cboldapserv2", "cboldapserv3", "cbomacdelimeter", "cbomaxtelnetsession",
        "cbonetwanprofile", "cbopreauthacl", "cbopskformat", "cboqos", "cboqosprotocol", "cboradiopolicy",
        "cboradiusaccserv1", "cboradiusaccserv2", "cboradiusaccserv3", "cboradiusauthserv1", "cboradiusauthserv2",
        "cboradiusauthserv3", "cbosecmacfilter1", "cbosecmacfilter2", "cboserverindex", "cboserverrfcsupport",
        "cboserverstatus", "cbosharedsecretformat", "cbosnmpv1mode", "cbostationidtype", "cbosyslogfacility",
        "cbosysloglevel", "cbotacacssecretformat", "cbotacacsserverstatus", "cbotacacsservindex", "cbowebauthproxyredmode",
        "cbowebauthtype", "cbowebradiusauth", "cbowlanid", "cbowlans", "cbowlantype", "cbowmmpolicy", "cbosnmpv2cmode"}

    ''' <summary>Raises a key event on a box as typing into it does; True when the box swallowed the key.</summary>
    Private Shared Function Swallowed(ByVal box As ComboBox, ByVal method As String, ByVal e As Object) As Boolean
        ' OnKeyPress and OnKeyDown are protected, so they are reached through reflection on
        ' Control. Invoke dispatches virtually, so the box's own overrides and attached key
        ' handlers run just as they would for a real key.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
        ' e is typed Object, so Handled is read late-bound. KeyPressEventArgs and KeyEventArgs
        ' both have Handled but share no base type that declares it.
        Return CBool(e.Handled)
    End Function

    <Fact>
    Sub TypingIsSwallowedWhilePickingChangesTheText()
        Dim frm = Open("3")
        For Each name As String In Boxes
            Dim box = CType(frm.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(frm), ComboBox)
            ' cbosnmpv2cmode is checked only for Delete; its key presses are not asserted.
            If name <> "cbosnmpv2cmode" Then
                Assert.True(Swallowed(box, "OnKeyPress", New KeyPressEventArgs("x"c)), name)
                ' ChrW(Keys.Back) is character 8, the backspace that a KeyPress carries.
                Assert.True(Swallowed(box, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Back))), name)
            End If
            ' Delete never reaches KeyPress and arrives only as KeyDown, so every box,
            ' cbosnmpv2cmode included, is checked through OnKeyDown.
            Assert.True(Swallowed(box, "OnKeyDown", New KeyEventArgs(Keys.Delete)), name)
        Next
        frm.butwlans.PerformClick()
        ' Swallowed keys must not block selection from code: index 2 still has to change Text to
        ' the third item of the list.
        frm.cbowlans.SelectedIndex = 2
        Assert.Equal("Enable Selected", frm.cbowlans.Text)
    End Sub
End Class
