' Stand-in for the USB-to-I2C adapter's library and the board behind it, which the maker's library
' would reach over USB. The board is a plain text file named by the environment variable
' USBTOI2C_TARGET: one line per I2C device, its 7-bit address in hex, then its 16 register bytes
' in hex. The adapter counts as attached while that file exists. It keeps the registers and
' nothing more: the amplifier itself is not rebuilt.
Namespace USBtoI2C

    Public Class USBtoI2C

        Private BoardFile As String

        Public Sub register()
            BoardFile = Environment.GetEnvironmentVariable("USBTOI2C_TARGET")
        End Sub

        Public ReadOnly Property targetAttached As Boolean
            Get
                Return BoardFile <> "" AndAlso IO.File.Exists(BoardFile)
            End Get
        End Property

        Public Function ReadIICData(ByVal DevAddr As Byte, ByVal SubAddr As Integer, ByVal Count As Integer, ByVal Data() As Byte) As String
            Return Transfer(DevAddr, SubAddr, Count, Data, False)
        End Function

        Public Function WriteIICData(ByVal DevAddr As Byte, ByVal SubAddr As Integer, ByVal Count As Integer, ByVal Data() As Byte) As String
            Return Transfer(DevAddr, SubAddr, Count, Data, True)
        End Function

        Private Function Transfer(ByVal DevAddr As Byte, ByVal SubAddr As Integer, ByVal Count As Integer, ByVal Data() As Byte, ByVal Write As Boolean) As String
            If Not targetAttached Then Return "not attached"
            Dim Lines() As String = IO.File.ReadAllLines(BoardFile)
            For n As Integer = 0 To Lines.Length - 1
                Dim Fields() As String = Lines(n).Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries)
                If Fields.Length > 0 AndAlso Convert.ToByte(Fields(0), 16) = DevAddr Then
                    For i As Integer = 0 To Count - 1
                        If Write Then
                            Fields(1 + SubAddr + i) = Data(i).ToString("X2")
                        Else
                            Data(i) = Convert.ToByte(Fields(1 + SubAddr + i), 16)
                        End If
                    Next
                    If Write Then
                        Lines(n) = String.Join(" ", Fields)
                        IO.File.WriteAllLines(BoardFile, Lines)
                    End If
                    Return "success"
                End If
            Next
            ' No device answers at this address
            Return "no acknowledge"
        End Function

    End Class

End Namespace
