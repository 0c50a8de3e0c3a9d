Partial Public Class Form6
    Inherits System.Windows.Forms.Form


    Private Function HCHAR(ByVal dat As String, ByVal dat2 As String)
        Dim dat3 As String = ""
        Dim allString2 As String = ""
        Dim allString0 As String = ""
        Dim allC As Integer

        Dim allString3() As String = {" "}

        allC = Len(dat)

        Dim allSpliter0() As Char = {","c}
        Dim allSpliter2() As Char = {vbTab}
        Dim allSpliter3() As Char = {" "c}

        If dat2 Like "HCHAR*" Then

            ' Drops the six-character "HCHAR(" prefix; a shorter command throws here.
            allString0 = dat2.Remove(0, 6)
            allString0 = allString0.TrimEnd(")"c)
            ' Runs before the split, so "@@" separates fields just as a comma does.
            allString0 = allString0.Replace("@@", ",")

            allString3 = allString0.Split(allSpliter0)

            If allString3(0) = "E" Then
                ' Either numeric field above the input length gives empty text.
                If CInt(allString3(2)) > allC Then
                    dat = ""
                    GoTo Ends
                ElseIf CInt(allString3(1)) > allC Then
                    dat = ""
                    GoTo Ends
                End If

                ' Keeps the last count characters, e.g. "abcdef" with "HCHAR(E,1,3)" gives "def".
                allString2 = Strings.Right(dat, CInt(allString3(2)))

                dat = allString2
                GoTo Ends

            ElseIf allString3(0) = "T" Then

                allString2 = RTrim(dat)

                dat = allString2
                GoTo Ends

            Else

                If CInt(allString3(2)) > allC Then
                    dat = ""
                    GoTo Ends
                End If

                allString2 = dat.Substring(0, CInt(allString3(2)))

                dat = allString2
                GoTo Ends
            End If

Ends:

        Else
            dat = dat2
        End If

        Return dat
    End Function

End Class
