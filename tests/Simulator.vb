Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Mono.Data.Sqlite

''' <summary>
''' Opens the simulator the way the program starts it, on a new database, and reads that database.
''' </summary>
Module Simulator
    Private ReadOnly Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Runs the program's Startup handler on a command line, then shows the main window.</summary>
    Function Open(ByVal commandline As String) As frmwirelesssimulator
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        blnflashcardopen = False
        blnrevcoransopen = False
        gblnuserres = False
        gblnusercorans = False
        File.Delete(DatabaseFile)
        Start(commandline)
        Dim frm As New frmwirelesssimulator()
        frm.Show()
        Return frm
    End Function

    ''' <summary>Runs the program's Startup handler on a command line.</summary>
    Sub Start(ByVal commandline As String)
        Dim app As New Global.dll_wirelesssimulator.My.MyApplication()
        app.GetType().GetMethod("MyApplication_Startup", Flags).Invoke(app, New Object() {app,
            New StartupEventArgs(New ReadOnlyCollection(Of String)(commandline.Split(" "c)))})
    End Sub

    ReadOnly Property DatabaseFile As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CCNA-Exsim.mdb")
        End Get
    End Property

    ''' <summary>The first column of the first row of a query, or Nothing.</summary>
    Function Scalar(ByVal sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & DatabaseFile)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                Dim value As Object = cmd.ExecuteScalar()
                Return If(TypeOf value Is DBNull, Nothing, value)
            End Using
        End Using
    End Function

    Sub Execute(ByVal sql As String)
        Using cn As New SqliteConnection("Data Source=" & DatabaseFile)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Function UserAnswer() As String
        Return CStr(Scalar("select userans from tbl_wirelesscontroller_qusans where qid=" & gcurqid))
    End Function

    ''' <summary>Clicks a node of the tree, as a mouse click on it does.</summary>
    Sub ClickNode(ByVal frm As frmwirelesssimulator, ByVal ParamArray path() As String)
        Dim nodes As TreeNodeCollection = frm.treDevices.Nodes
        Dim node As TreeNode = Nothing
        For Each text As String In path
            node = nodes.Cast(Of TreeNode).First(Function(n) n.Text = text)
            nodes = node.Nodes
        Next
        GetType(TreeView).GetMethod("OnNodeMouseClick", Flags).Invoke(frm.treDevices,
            New Object() {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
    End Sub
End Module

''' <summary>
''' Answers the message boxes that open while it lives with the given button, and keeps their texts.
''' </summary>
Class MessageBoxes
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answer As DialogResult
    Private WithEvents tmr As New Timer With {.Interval = 50}

    Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.answer = answer
        tmr.Start()
    End Sub

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If field IsNot Nothing And f.Visible Then
                Texts.Add(CStr(field.GetValue(f)))
                f.DialogResult = answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
    End Sub
End Class
