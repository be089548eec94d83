''' <summary>
''' The question's flashcard (gstrflashcard) in a read-only text box, which renders under Mono
''' where a WebBrowser does not.
''' </summary>
Public Class frmhtmlflashcard

    Private Sub frmhtmlflashcard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtflashcard.Text = gstrflashcard
    End Sub

    Private Sub frmhtmlflashcard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        blnflashcardopen = False
    End Sub
End Class
