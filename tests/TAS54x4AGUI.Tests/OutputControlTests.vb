''' <summary>The Basic Controls buttons, the Output Control macros and the Read macros.</summary>
Public Class OutputControlTests

    <Fact>
    Public Sub PlayAllKeepsChannelsWithALoadFaultInHiZ()
        ' Board line: address 0x6C, then registers 0x00-0x0F. Register 2 is 0x10, which sets bit
        ' 4, Output Short to Ground Channel 2.
        Using Rig As New Rig("6C 00 00 10 00 00 0F 00 00 AA 00 01 40 1F 0F 8E 36")
            Rig.Form.Button_Play.PerformClick()
            ' 0x02 sets only Channel 2's HiZ bit and leaves bit 4 clear, so the faulted channel
            ' stays in HiZ while the others play.
            Assert.Equal({"W 0x0D - 0x00", "W 0x0C - 0x02"}, Rig.Logged("W"))
            Assert.Equal("02", Rig.Reg(&HC))
            Assert.Equal("00", Rig.Reg(&HD))
            Assert.Contains("** PLAY ALL **", Rig.Log)
        End Using
    End Sub

    <Fact>
    Public Sub PlayAllWithEnhancedTurnOnEnablesSwitchingAndWaitsForTheMuteState()
        ' Register 3 is 0x01, a Channel 3 short to ground, and register 6 is 0xF0, all four Mute
        ' Mode bits, so the first poll already finds the mute state.
        Using Rig As New Rig("6C 00 00 00 01 00 0F F0 00 AA 00 01 40 1F 0F 8E 36")
            Rig.Form.ToolbarEnhancedTurnOn.PerformClick()
            Assert.True(Rig.Form.ToolbarEnhancedTurnOn.Checked)
            Rig.Form.Toolbar_PlayAll.PerformClick()
            ' The sequence mutes with every channel switching (0x10), reads 0x06 once, then plays
            ' with only Channel 3's HiZ bit set (0x04).
            Assert.Equal({"W 0x0D - 0x00", "W 0x0C - 0x10", "W 0x0C - 0x04"}, Rig.Logged("W"))
            Assert.Equal({"R 0x06 - 0xF0"}, Rig.Logged("R"))
        End Using
    End Sub

    <Fact>
    Public Sub EnhancedTurnOnStopsMutedWhenTheMuteStateNeverComes()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.ToolbarEnhancedTurnOn.PerformClick()
            For Each Play In {Rig.Form.Toolbar_PlayAll, Rig.Form.Toolbar_PlayStereo}
                Rig.Form.Text_I2C.Text = ""
                Play.PerformClick()
                Assert.Equal("W 0x0C - 0x10", Rig.Logged("W").Last())
                Assert.Equal("10", Rig.Form.reg12.Text)
                Assert.StartsWith("Error - Enhanced Turn-On", Rig.Status)
                ' The mute state never appears, so exactly 100 polling reads are expected, after
                ' which the device stays muted at 0x10 and an error is shown.
                Assert.Equal(100, Rig.Logged("R").Length)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PlayStereoUnmutesTheStereoPairOnly()
        Using Rig As New Rig("6C 00 00 01 00 00 0F 00 00 AA 00 01 40 1F 0F 8E 36")
            Rig.Form.Toolbar_PlayStereo.PerformClick()
            ' 0x0D sets the HiZ bits of Channels 1, 3 and 4 and leaves bit 4 clear, so only
            ' Channel 2 switches and plays.
            Assert.Equal({"W 0x0D - 0x00", "W 0x0C - 0x0D"}, Rig.Logged("W"))
            Assert.Equal("0D", Rig.Reg(&HC))
        End Using
    End Sub

    <Fact>
    Public Sub MuteAllDisablesLowLowThenMutes()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.Button_Mute.PerformClick()
            Assert.Equal({"W 0x0D - 0x00", "W 0x0C - 0x10"}, Rig.Logged("W"))
            Assert.Equal("10", Rig.Reg(&HC))
        End Using
    End Sub

    <Fact>
    Public Sub HiZAllMutesThenEnablesLowLowThenHiZ()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.Button_HiZ.PerformClick()
            ' The order is mute, then enable Low-Low on Channels 1-4 (0x0F), then set all four HiZ
            ' bits while keeping the mute bit (0x1F).
            Assert.Equal({"W 0x0C - 0x10", "W 0x0D - 0x0F", "W 0x0C - 0x1F"}, Rig.Logged("W"))
            Assert.Equal("1F", Rig.Reg(&HC))
        End Using
    End Sub

    <Fact>
    Public Sub ResetWritesTheResetBitAndReReadsAllRegisters()
        Using Rig As New Rig(Rig.Master)
            Rig.SetRegs(0, "01")
            Rig.Form.Button_Reset.PerformClick()
            ' 0x90 is bit 7, RESET DEVICE, plus the mute bit. The board keeps every written byte,
            ' so 0x0C reads back 0x90 and register 0 keeps the 0x01 set above.
            Assert.Equal({"W 0x0C - 0x90"}, Rig.Logged("W"))
            Assert.Equal("01 00 00 00 00 0F 00 00 AA 00 01 40 90 0F 8E 36", Rig.RegBoxes())
            Assert.Equal("Over Temperature Warning", Rig.Form.Status_Global.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("0F", "W 0x0B - 0x4F")>
    <InlineData("00", "W 0x0C - 0x10|W 0x0D - 0x0F|W 0x0C - 0x1F|W 0x0B - 0x4F")>
    Public Sub LoadDiagnosticsGoesToHiZUnlessAlreadyThereAndShowsTheLoadFaults(ByVal Reg5 As String, ByVal Writes As String)
        Using Rig As New Rig(Rig.Master)
            ' Register 2 becomes 0x08, Open Load Channel 1. With register 5 at 0x0F all channels
            ' are already HiZ, so only 0x4F (load-diagnostic bits 0-3 plus bit 6) is written. At
            ' 0x00, the HiZ All sequence comes first.
            Rig.SetRegs(2, "08", "00", "00", Reg5)
            Rig.Form.Button_LoadDiag.PerformClick()
            Assert.Equal(Writes.Split("|"c), Rig.Logged("W"))
            Assert.Contains("Diagnostics Finished", Rig.Log)
            Assert.Equal("08", Rig.Form.reg2.Text)
            ' Open Load comes before Hi-Z in UpdateDeviceStatus's word order, so Channel 1 reports
            ' the fault even while in HiZ.
            Assert.Equal("Open Load", Rig.Form.Status_Ch1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadFaultsShowsTheFaultRegistersInTheDeviceStatus()
        Using Rig As New Rig(Rig.Master)
            ' 0x08 is bit 3, Over Temperature Shutdown, which Status_Temp shows as Shutdown. 0x21
            ' is bit 0, Channel 1 Over Current, and bit 5, Channel 2 DC Offset.
            Rig.SetRegs(0, "08", "21")
            Rig.Form.Button_ReadFaults.PerformClick()
            Assert.Equal({"R 0x00 - 0x08", "R 0x01 - 0x21"}, Rig.Logged("R"))
            Assert.Equal("08", Rig.Form.reg0.Text)
            Assert.Equal("21", Rig.Form.reg1.Text)
            Assert.Equal("Over Temperature Shutdown", Rig.Form.Status_Global.Text)
            Assert.Equal("Shutdown", Rig.Form.Status_Temp.Text)
            Assert.Equal("Over Current", Rig.Form.Status_Ch1.Text)
            Assert.Equal("DC Offset", Rig.Form.Status_Ch2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachReadMacroReadsItsOwnRegistersOnly()
        Using Rig As New Rig(Rig.Master)
            Dim Macros = {Tuple.Create(Rig.Form.Toolbar_ReadControlRegisters, 8, 15, "A1"),
                          Tuple.Create(Rig.Form.Toolbar_ReadFaultRegisters, 0, 1, "A2"),
                          Tuple.Create(Rig.Form.Toolbar_ReadStatusRegisters, 4, 7, "A3"),
                          Tuple.Create(Rig.Form.Toolbar_ReadDiagnosticRegisters, 2, 3, "A4")}
            For Each Macro In Macros
                ' Each macro gets its own marker byte, so a box left from the previous macro never
                ' matches. The inclusive range is checked against both the boxes and the R lines
                ' in order.
                Rig.SetRegs(0, Enumerable.Repeat(Macro.Item4, 16).ToArray())
                Rig.Form.Text_I2C.Text = ""
                Macro.Item1.PerformClick()
                Dim Boxes() As String = Rig.RegBoxes().Split(" "c)
                For i As Integer = 0 To 15
                    Assert.Equal(i >= Macro.Item2 And i <= Macro.Item3, Boxes(i) = Macro.Item4)
                Next
                Assert.Equal(Enumerable.Range(Macro.Item2, Macro.Item3 - Macro.Item2 + 1).Select(Function(i) "R 0x0" & Hex(i) & " - 0x" & Macro.Item4), Rig.Logged("R"))
            Next
        End Using
    End Sub

End Class
