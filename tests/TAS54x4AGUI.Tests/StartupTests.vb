''' <summary>Start-up, the connection as the status timer sees it, and Help > About.</summary>
Public Class StartupTests

    <Fact>
    Public Sub StartShowsTheBoardsRegistersAndFillsTheDeviceStatus()
        Using Rig As New Rig("6C 01 02 10 00 00 0F 00 00 AA 00 02 40 1F 0F 8E 36")
            ' Showing the form reads all sixteen registers, so the boxes reg0 to reg15 match the
            ' board line without its device address.
            Assert.Equal("01 02 10 00 00 0F 00 00 AA 00 02 40 1F 0F 8E 36", Rig.RegBoxes())
            Assert.Equal("Over Temperature Warning", Rig.Form.Status_Global.Text)
            Assert.Equal("Warning", Rig.Form.Status_Temp.Text)
            Assert.Equal("357kHz", Rig.Form.Status_Fsw.Text)
            Assert.Equal("Hi-Z", Rig.Form.Status_Ch1.Text)
            Assert.Equal("Over Current", Rig.Form.Status_Ch2.Text)
            Assert.True(CBool(Rig.Field("I2C_Functional")))
        End Using
    End Sub

    <Fact>
    Public Sub StartWithoutTheBoardReportsNoUsbConnection()
        ' With no lines, the board file is deleted before the form starts.
        Using Rig As New Rig()
            Assert.Equal("No USB connection, please check USB cable", Rig.Status)
        End Using
    End Sub

    <Fact>
    Public Sub PullingTheCableIsReportedAndPluggingItBackReReadsTheRegisters()
        Using Rig As New Rig(Rig.Master)
            Dim Board As String = IO.File.ReadAllText(Rig.BoardPath)
            IO.File.Delete(Rig.BoardPath)
            ' The tick, not a transfer, is what notices the missing file.
            Rig.Tick()
            Assert.Equal("No USB connection, please check USB cable", Rig.Status)

            IO.File.WriteAllText(Rig.BoardPath, Board)
            ' Register 9 changes while the cable is out, so seeing 3C proves the reconnect tick
            ' re-read the board rather than keeping the start-up values.
            Rig.SetRegs(9, "3C")
            Rig.Tick()
            Assert.Equal("3C", Rig.Form.reg9.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AStatusBarMessageClearsOnTheFifthTick()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.reg9.Text = "G1"
            ' "G1" is not hex, so leaving the box puts an error in the status bar; it must survive
            ' four ticks and be gone after the fifth.
            Rig.Raise(Rig.Form.reg9, "OnLeave", EventArgs.Empty)
            For i As Integer = 1 To 4
                Rig.Tick()
            Next
            Assert.StartsWith("Error", Rig.Status)
            Rig.Tick()
            Assert.Equal("", Rig.Status)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensHelpAndClosingItGivesTheMainWindowBack()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.ToolbarAbout.PerformClick()
            Dim Help As TAS54x4A_GUI.Form_Help = TAS54x4A_GUI.My.MyProject.Forms.Form_Help
            Assert.True(Help.Visible)
            ' While Help shows, the main form is disabled; pressing OK hides Help and enables the
            ' main form again.
            Assert.False(Rig.Form.Enabled)

            Help.Button_OK.PerformClick()
            Assert.False(Help.Visible)
            Assert.True(Rig.Form.Enabled)
        End Using
    End Sub

End Class
