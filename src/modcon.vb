' Holds app-wide state in public module fields and provides helpers to open the Jet database,
' check IPv4 text and build short random strings of letters a to f and digits. procto_accdatabase
' must run after gstrpath is set, since the database file is looked up in that folder. It leaves
' the open connection in con for other code.
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Module modcon
    Public con As OleDb.OleDbConnection
    Public gstrpath As String
    Public gintwindstate As Integer
    Public gintfontsize As Integer
    Public gblnusercorans As Boolean
    Public gcurqid As Integer
    Public gblnuserres As Boolean
    Public gstrflashcard As String
    Public gstrpath1 As String
    Public blnflashcardopen As Boolean
    Public blnrevcoransopen As Boolean
    Public blnisfrunning As Boolean
    Public Sub procto_accdatabase()
        Try
            ' The file name is appended to gstrpath after a backslash, so gstrpath holds only the
            ' folder. Any failure to open is rethrown to the caller unchanged.
            con = New OleDb.OleDbConnection("provider=microsoft.jet.oledb.4.0;Data Source=" + gstrpath + "\CCNA-Exsim.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            con.Open()
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Public Function IsValidIpAddress(ByVal strFindin As String) As Boolean

        Dim strRe As String = "^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$"
        Dim blnres As Boolean
        Dim objregex As Regex
        objregex = New Regex(strRe)
        blnres = True

        If objregex.IsMatch(strFindin) Then
        Else
            blnres = False

        End If

        Return blnres
    End Function

    Function AtoF() As String
        ' Rnd gives a value from 0 up to below 1. After scaling, Mod 6 and Int leave 0 to 5, so
        ' the result is a lowercase letter from a to f.
        Return Chr(97 + Int(Rnd() * 862150000 Mod 6))
    End Function

    Function zerotoNine() As String
        Return Chr(48 + Int(Rnd() * 862150000 Mod 10))
    End Function

    ''' <summary>
    ''' Each of the two passes adds a letter, a digit and a colon, and the last colon is then cut.
    ''' The result is a five-character string such as "c7:a2", not a full six-byte address.
    ''' </summary>
    Function CreateMacAddr() As String
        Dim strMacAddr As String = ""
        Dim i As Integer
        Randomize()
        For i = 0 To 1
            strMacAddr = strMacAddr + AtoF() + zerotoNine() + ":"
        Next
        strMacAddr = Left(strMacAddr, Len(strMacAddr) - 1)
        Return strMacAddr
    End Function
End Module
