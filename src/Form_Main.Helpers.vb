' Helpers for the main form: converting a string of binary digits to hexadecimal, checking that a
' string holds only uppercase hex characters, and showing status-bar messages that clear
' themselves. The status helper keeps its tick count in the shared UpdateCounter field, which real
' messages reset.
Imports System.Text, System.Threading
Imports System.IO.Ports

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the input four characters at a time, so its length must be a multiple of 4 or
    ''' Substring throws on the last group; e.g. "10101111" gives "AF".
    ''' </summary>
    Private Function BinStringToHexString(ByVal BinString As String) As String
        Dim HexString As String = ""
        For i = 0 To BinString.Length - 1 Step 4
            ' A group that is not exactly four 0/1 digits matches no case and adds nothing to the
            ' result.
            Select Case BinString.Substring(i, 4)
                Case "0000"
                    HexString = HexString & "0"
                Case "0001"
                    HexString = HexString & "1"
                Case "0010"
                    HexString = HexString & "2"
                Case "0011"
                    HexString = HexString & "3"
                Case "0100"
                    HexString = HexString & "4"
                Case "0101"
                    HexString = HexString & "5"
                Case "0110"
                    HexString = HexString & "6"
                Case "0111"
                    HexString = HexString & "7"
                Case "1000"
                    HexString = HexString & "8"
                Case "1001"
                    HexString = HexString & "9"
                Case "1010"
                    HexString = HexString & "A"
                Case "1011"
                    HexString = HexString & "B"
                Case "1100"
                    HexString = HexString & "C"
                Case "1101"
                    HexString = HexString & "D"
                Case "1110"
                    HexString = HexString & "E"
                Case "1111"
                    HexString = HexString & "F"
            End Select
        Next i

        Return HexString
    End Function

    Private Function StringIsHex(ByVal inputstring As String) As Boolean
        ' Returns true if every character in the string input is a hexadecimal value

        ' return false if null string
        If String.IsNullOrEmpty(inputstring) Then Return False
        
        For i = 0 To inputstring.Length - 1 Step 1
            Dim strtemp As Char
            strtemp = inputstring.Substring(i, 1)
            If Char.IsLetterOrDigit(strtemp) = False Then Return False
            ' The ordinal compare lets only digits and A–F pass; lowercase "a" sorts after "F", so
            ' lowercase hex returns False.
            If strtemp > "F" Then Return False

        Next i

        Return True

    End Function

    Private Sub UpdateStatusBar(ByVal UpdateString As String)

        ' Any other text is shown at once and restarts the count, so a message stays up for five
        ' further ticks.
        If UpdateString <> "IncrementTimer" Then
            StatusBar1.Text = UpdateString
            UpdateCounter = 0
        Else
            UpdateCounter += 1
            ' With the "IncrementTimer" sentinel, the fifth tick since the last message clears the
            ' bar.
            If UpdateCounter = 5 Then
                StatusBar1.Text = ""
                UpdateCounter = 0
            End If
        End If

    End Sub
End Class
