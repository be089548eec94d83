Namespace My
    ''' <summary>
    ''' The exam program that opened the simulator for one question set the shared state of modcon
    ''' before the window opened. Started on its own, the program takes it from its command line:
    ''' dllwirelesssimulator.exe QID [/review] [/showanswer] [/flashcard:TEXT]
    ''' </summary>
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            gstrpath = My.Application.Info.DirectoryPath
            gstrflashcard = ""
            For Each strarg As String In e.CommandLine
                If strarg.ToLower() = "/review" Then
                    gblnuserres = True
                ElseIf strarg.ToLower() = "/showanswer" Then
                    gblnusercorans = True
                ElseIf strarg.ToLower().StartsWith("/flashcard:") Then
                    gstrflashcard = strarg.Substring(Len("/flashcard:"))
                Else
                    gcurqid = Val(strarg)
                End If
            Next
            Call procto_accdatabase()
        End Sub
    End Class
End Namespace
