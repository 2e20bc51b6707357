''' <summary>
''' String and chance helpers that keep no state of their own. encode and decode undo each other:
''' encode lowers every character code by one and puts a header line in front, and decode removes
''' that header if it is there and raises every code by one. The rest alternate letter case, reverse
''' text, roll 1 to 6 and pick one of eight replies.
''' </summary>
Module Module1
    Public Function LeetMSG(ByVal strString As String) As String
        Dim tmpstr As String
        Dim i As Integer

        tmpstr = ""

        ' Odd 1-based positions become upper case and even ones lower case, and the string is
        ' rebuilt on each pass, so "hello" gives "HeLlO"; an empty string skips the loop and
        ' returns "".
        For i = 1 To Len(strString)
            If i Mod 2 Then
                tmpstr = Left(strString, i - 1)
                tmpstr = tmpstr & UCase(Mid(strString, i, 1))
                tmpstr = tmpstr & Right(strString, Len(strString) - i)
            Else
                tmpstr = Left(strString, i - 1)
                tmpstr = tmpstr & LCase(Mid(strString, i, 1))
                tmpstr = tmpstr & Right(strString, Len(strString) - i)
            End If

            strString = tmpstr
        Next i
        LeetMSG = tmpstr
    End Function
    Function Rndnum()
        Randomize()
        ' Rnd is in [0, 1), so the result runs from 1 to 6.
        Return Int((Rnd() * 6) + 1)
    End Function
    Public Function ReverseString(ByVal TheString As String) As String
        Dim N As Integer
        Dim strTemp As String
        Dim MaxLength As Integer
        MaxLength = Len(TheString) - 1
        strTemp = ""
        ' Mid at Len - N reads from the last character back to the first, so "abc" gives "c", then
        ' "b", then "a".
        For N = 0 To MaxLength
            strTemp = strTemp & Mid(TheString, Len(TheString) - N, 1)
        Next


        Return strTemp
    End Function
    Public Function encode(ByVal text As String) As String
        Dim result As String = ""
        For index As Integer = 1 To Len(text)
            Dim [char] As String = Mid(text, index, 1)
            result = result & Chr(Asc([char]) - 1)
        Next
        result = "[Messenger Fusion Encoded Text]" & vbNewLine & result
        Return result
    End Function

    Public Function decode(ByVal text As String) As String

        Dim result As String = ""
        If text.StartsWith("[Messenger Fusion Encoded Text]" & vbNewLine) Then
            ' 33 is the 31-character header plus the two characters of vbNewLine.
            text = text.Substring(33)
        End If

        For index As Integer = 1 To Len(text)
            Dim [char] As String = Mid(text, index, 1)
            result = result & Chr(Asc([char]) + 1)
        Next
        Return result
    End Function
    Public Function eightball() As String
        ' Int(Rnd() * 8) + 1 lies in 1 to 8, so one of the branches below always sets text.
        Dim EightBallNum As Integer = Int(Rnd() * 8.0) + 1
        Dim text As String = ""

        If EightBallNum = 1 Then
            text = "Its Not likely"
        ElseIf EightBallNum = 2 Then
            text = "It looks possible"
        ElseIf EightBallNum = 3 Then
            text = "Yes"
        ElseIf EightBallNum = 4 Then
            text = "No"
        ElseIf EightBallNum = 5 Then
            text = "Things are looking up"
        ElseIf EightBallNum = 6 Then
            text = "Ask again later"
        ElseIf EightBallNum = 7 Then
            text = "Only If you Get me a brownie"
        ElseIf EightBallNum = 8 Then
            text = "Certinally"
        End If
        Return text
    End Function
End Module
