''' <summary>The rules that the jobs rest on: hex strings, the Device Status words and the I2C transfers' failures.</summary>
Public Class RuleTests

    <Fact>
    Public Sub HexAndBinaryStringsConvertBothWaysUppercaseOnly()
        Using Rig As New Rig(Rig.Master)
            Assert.Equal("10100011", Rig.Call_("HexStringToBinString", "A3"))
            Assert.Equal("A3", Rig.Call_("BinStringToHexString", "10100011"))
            ' Lowercase hex letters are not converted: from "a3" only the "3" yields bits, so the
            ' expected result is "0011" rather than eight bits.
            Assert.Equal("0011", Rig.Call_("HexStringToBinString", "a3"))
        End Using
    End Sub

    <Theory>
    <InlineData("09AF", True)>
    <InlineData("0f", False)>
    <InlineData("", False)>
    <InlineData("-1", False)>
    Public Sub StringIsHexTakesDigitsAndUppercaseAToFOnly(ByVal Value As String, ByVal Expected As Boolean)
        Using Rig As New Rig(Rig.Master)
            ' Lowercase letters, a sign and the empty string all count as not hex.
            Assert.Equal(Expected, CBool(Rig.Call_("StringIsHex", Value)))
        End Using
    End Sub

    <Theory>
    <InlineData("0C 00 84 21 00 00 0F 00", "00", "Over Current Shutdown, Over Temperature Shutdown|Shutdown|500kHz|Shorted Load|Open Load|Short to GND|Short to PVDD")>
    <InlineData("00 00 00 00 00 21 84 00", "01", "No faults|OK|417kHz|Hi-Z|Low-Low|Play|Mute")>
    <InlineData("01 90 00 00 00 00 00 06", "02", "Over Temperature Warning|Warning|357kHz|DC Offset|Diag|Diag|DC Offset")>
    Public Sub DeviceStatusShowsEachChannelsFaultBeforeItsMode(ByVal Regs0To7 As String, ByVal Reg10 As String, ByVal Expected As String)
        ' Builds registers 0 to 7 and register 10 from the data, zeros in registers 8 and 9, and
        ' fixed values in registers 11 to 15.
        Using Rig As New Rig("6C " & Regs0To7 & " 00 00 " & Reg10 & " 40 1F 0F 8E 36")
            Dim Form As TAS54x4A_GUI.Form_Main = Rig.Form
            ' The form decodes these labels at start-up.
            Assert.Equal(Expected, String.Join("|", {Form.Status_Global.Text, Form.Status_Temp.Text, Form.Status_Fsw.Text, Form.Status_Ch1.Text, Form.Status_Ch2.Text, Form.Status_Ch3.Text, Form.Status_Ch4.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub AWriteToAnAbsentDeviceFailsButTheDeviceResetCountsAsDone()
        Using Rig As New Rig(Rig.Master)
            ' Switches to a device address that has no line in the board file, so writes to it
            ' cannot succeed.
            Rig.Form.ToolbarSlave3.PerformClick()
            Assert.False(CBool(Rig.Call_("I2cWriteByte", 12, CByte(16), "' Mute All Chs")))
            Assert.StartsWith("Error - I2C Write Failed", Rig.Status)
            Assert.False(CBool(Rig.Field("I2C_Functional")))

            ' The 0x90 write to 0x0C is expected to succeed and restore I2C_Functional despite the
            ' absent device.
            Assert.True(CBool(Rig.Call_("I2cWriteByte", 12, CByte(144), "' Device Reset")))
            Assert.True(CBool(Rig.Field("I2C_Functional")))
            ' The failed 0x10 write leaves no W line; only the reset appears.
            Assert.Equal({"W 0x0C - 0x90"}, Rig.Logged("W"))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutUsbNothingIsSentAndTheI2CStateIsKept()
        Using Rig As New Rig(Rig.Master)
            ' Deleting the board file and ticking makes the form see the cable as pulled.
            IO.File.Delete(Rig.BoardPath)
            Rig.Tick()
            Assert.False(CBool(Rig.Call_("I2cWriteByte", 12, CByte(16), "")))
            Assert.False(CBool(Rig.Call_("I2cReadByte", 4, True, "")))
            ' Neither transfer touches the log or clears I2C_Functional while the connection is
            ' down.
            Assert.Equal("", Rig.Log)
            Assert.True(CBool(Rig.Field("I2C_Functional")))
            Assert.Equal("No USB connection, please check USB cable", Rig.Status)
        End Using
    End Sub

End Class
