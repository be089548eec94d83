''' <summary>
''' Show Answer / View Correct Answer: the question's correct answer, one field a line, and in
''' review mode the learner's stored answer beside it.
''' </summary>
Public Class frmshowcorans

    Private Sub frmshowcorans_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As New OleDbCommand("select corans, userans from tbl_wirelesscontroller_qusans where qid=?", con)
        cmd.Parameters.AddWithValue("@qid", gcurqid)
        Dim rdr As OleDbDataReader = cmd.ExecuteReader
        If rdr.Read Then
            txtcorans.Text = Replace(rdr("corans") & "", "#", vbNewLine)
            txtuserans.Text = Replace(rdr("userans") & "", "#", vbNewLine)
        End If
        rdr.Close()
        lbluserans.Visible = gblnuserres
        txtuserans.Visible = gblnuserres
    End Sub

    Private Sub frmshowcorans_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        blnrevcoransopen = False
    End Sub
End Class
