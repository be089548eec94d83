''' <summary>Screens that share a panel show the same whatever screen came before.</summary>
Public Class ScreenOrderTests
    ''' <summary>The paths of the leaves that open a screen.</summary>
    Private Shared Function Paths(ByVal nodes As TreeNodeCollection, ByVal prefix As String()) As IEnumerable(Of String())
        Return nodes.Cast(Of TreeNode).Where(Function(n) CStr(n.Tag) <> "Disablenode").SelectMany(Function(n) If(n.Nodes.Count = 0,
            {prefix.Concat({n.Text}).ToArray()}, Paths(n.Nodes, prefix.Concat({n.Text}).ToArray())))
    End Function

    ''' <summary>The visible controls under c with their texts and places (but for the running clock).</summary>
    Private Shared Function Shown(ByVal c As Control) As String
        Return String.Join("|", c.Controls.Cast(Of Control).Where(Function(k) k.Visible And k.Name <> "lblcommcurtime1").Select(
            Function(k) k.Name & "=" & k.Text & "@" & k.Bounds.ToString() & "{" & Shown(k) & "}"))
    End Function

    ''' <summary>Opens every screen of every section in the given order, on a new window.</summary>
    Private Shared Function Screens(ByVal backwards As Boolean) As Dictionary(Of String, String)
        Dim frm = Open("8")
        Dim steps As New List(Of KeyValuePair(Of Button, String()))
        For Each b In {frm.butmonitor, frm.butwlans, frm.butcontroller, frm.butwireless, frm.butsecurity, frm.butmanagement, frm.butcommands}
            b.PerformClick()
            steps.AddRange(Paths(frm.treDevices.Nodes, New String() {}).Select(Function(p) New KeyValuePair(Of Button, String())(b, p)))
        Next
        If backwards Then steps.Reverse()
        Dim seen As New Dictionary(Of String, String)
        Dim current As Button = Nothing
        For Each s In steps
            If s.Key IsNot current Then s.Key.PerformClick() : current = s.Key
            ClickNode(frm, s.Value)
            seen(s.Key.Text & ">" & String.Join(">", s.Value)) = Shown(frm.panelnav5)
        Next
        Return seen
    End Function

    <Fact>
    Sub EveryScreenLooksTheSameInEitherOrder()
        Dim forwards = Screens(False)
        Dim backwards = Screens(True)
        Dim diffs = forwards.Keys.Where(Function(k) forwards(k) <> backwards(k)).Select(
            Function(k) k & vbNewLine & "  1: " & forwards(k) & vbNewLine & "  2: " & backwards(k))
        Assert.True(diffs.Count = 0, String.Join(vbNewLine, diffs))
    End Sub
End Class
