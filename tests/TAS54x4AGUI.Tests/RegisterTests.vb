Imports System.ComponentModel

''' <summary>Device Select, the register overview and detail, the control registers and the DC detect slider.</summary>
Public Class RegisterTests

    <Fact>
    Public Sub DeviceSelectReadsTheChosenSlaveAndFailsOnOneThatIsNotThere()
        ' The second board line answers at 0x6D. Slave2's address matches neither line, so its
        ' transfer returns "no acknowledge".
        Using Rig As New Rig(Rig.Master, "6D 00 00 00 00 00 00 0F 00 55 00 02 00 10 00 66 0C")
            Rig.Form.ToolbarSlave1.PerformClick()
            ' The boxes hold all 16 bytes of the 0x6D line, so choosing Slave1 moves every later
            ' transfer to that device.
            Assert.Equal("00 00 00 00 00 00 0F 00 55 00 02 00 10 00 66 0C", Rig.RegBoxes())
            Assert.Equal("Device Status - Slave1", Rig.Form.LabelDevStatus.Text)
            Assert.False(Rig.Form.ToolbarMaster.Checked)

            Rig.Form.ToolbarSlave2.PerformClick()
            Assert.StartsWith("Error - I2C Read Failed", Rig.Status)
            ' The failed read makes I2cReadByte set I2C_Functional to False. The device items act
            ' as a single choice, so the previous one is unchecked.
            Assert.False(CBool(Rig.Field("I2C_Functional")))
            Assert.False(Rig.Form.ToolbarSlave1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingARegisterOrItsLabelShowsItsBits()
        Using Rig As New Rig("6C 00 00 00 00 00 0F 00 00 AA 00 05 40 1F 0F 8E 36")
            ' Register 10 is 0x05, so bits 0 and 2 are ticked. A control register leaves the bit
            ' boxes clickable, with AutoCheck on.
            Rig.Click(Rig.Form.reg10)
            Assert.Equal("Control Register 3 (0x0A, Read/Write)", Rig.Form.Reg_Detail_Frame.Text)
            Assert.Equal("Fsw Bit 0", Rig.Form.Check_D0.Text)
            Assert.Equal({True, False, True, False, False, False, False, False}, {Rig.Form.Check_D0.Checked, Rig.Form.Check_D1.Checked, Rig.Form.Check_D2.Checked, Rig.Form.Check_D3.Checked, Rig.Form.Check_D4.Checked, Rig.Form.Check_D5.Checked, Rig.Form.Check_D6.Checked, Rig.Form.Check_D7.Checked})
            Assert.True(Rig.Form.Check_D0.AutoCheck)

            ' Clicking the label selects the same register as its box. Register 5 is 0x0F, so D3
            ' is ticked and D4 is not, and a read-only register turns AutoCheck off.
            Rig.Click(Rig.Form.lbl_reg5)
            Assert.Equal("Status Register 2 (0x05, Read-Only)", Rig.Form.Reg_Detail_Frame.Text)
            Assert.True(Rig.Form.Check_D3.Checked)
            Assert.False(Rig.Form.Check_D4.Checked)
            Assert.False(Rig.Form.Check_D0.AutoCheck)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyWritesOnlyTheChangedControlRegisters()
        Using Rig As New Rig(Rig.Master)
            Rig.Click(Rig.Form.reg9)
            ' The edit enables Apply. Apply writes only register 9, since every other box still
            ' holds its last-read text, and then disables itself.
            Rig.Form.reg9.Text = "3C"
            Assert.True(Rig.Form.Apply_Ctl_Changes.Enabled)
            Rig.Form.Apply_Ctl_Changes.PerformClick()
            Assert.Equal({"W 0x09 - 0x3C"}, Rig.Logged("W"))
            Assert.Equal("3C", Rig.Reg(9))
            Assert.False(Rig.Form.Apply_Ctl_Changes.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CancelRestoresTheValuesLastRead()
        Using Rig As New Rig(Rig.Master)
            Rig.Click(Rig.Form.reg8)
            Rig.Form.reg8.Text = "77"
            ' Cancel puts back the last-read 0xAA without writing, so the board also keeps 0xAA.
            Rig.Form.Cancel_Ctl_Changes.PerformClick()
            Assert.Equal("AA", Rig.Form.reg8.Text)
            Assert.Equal("AA", Rig.Reg(8))
            Assert.False(Rig.Form.Apply_Ctl_Changes.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("3")>
    <InlineData("G1")>
    Public Sub AnInvalidControlRegisterIsRefused(ByVal Value As String)
        Using Rig As New Rig(Rig.Master)
            Rig.Click(Rig.Form.reg9)
            ' A single digit is refused as well as a non-hex character. Raising OnLeave runs the
            ' check that fires when focus leaves the box.
            Rig.Form.reg9.Text = Value
            Rig.Raise(Rig.Form.reg9, "OnLeave", EventArgs.Empty)
            Assert.Equal("Error - Control Registers must have valid hex value (0x00 - 0xFF)", Rig.Status)
            Assert.False(Rig.Form.Apply_Ctl_Changes.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyWritesNothingWhileAControlRegisterIsInvalid()
        Using Rig As New Rig(Rig.Master)
            ' One invalid box blocks the whole Apply, so even the valid 0x11 for register 8 is not
            ' written.
            Rig.Form.reg8.Text = "11"
            Rig.Form.reg9.Text = "G1"
            Rig.Form.Apply_Ctl_Changes.PerformClick()
            Assert.Equal("Verify all control registers are valid hex values (0x00-0xFF) before applying", Rig.Status)
            Assert.Empty(Rig.Logged("W"))
            Assert.Equal("AA", Rig.Reg(8))
        End Using
    End Sub

    <Fact>
    Public Sub TickingABitBoxChangesTheRegister()
        Using Rig As New Rig(Rig.Master)
            Rig.Click(Rig.Form.reg11)
            ' Register 11 starts at 0x40, and ticking D7 adds 0x80 to give 0xC0. The edit also
            ' enables Apply.
            Rig.Raise(Rig.Form.Check_D7, "OnClick", EventArgs.Empty)
            Assert.Equal("C0", Rig.Form.reg11.Text)
            Assert.True(Rig.Form.Apply_Ctl_Changes.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DcDetectSliderFollowsRegister0x0EAndPvdd()
        Using Rig As New Rig(Rig.Master)
            Rig.Click(Rig.Form.reg14)
            Assert.True(Rig.Form.Group_DCDetect.Visible)
            ' The slider position is the register value minus 0x66, here 0x8E - 0x66 = 40.
            Assert.Equal(&H8E - &H66, Rig.Form.TrackBar_DCDetect.Value)
            Assert.Equal({"6.8", "0.7"}, {Rig.Form.TextBox_DCVoltage.Text, Rig.Form.TextBox_DCError.Text})

            ' Position 10 gives 0x66 + 0x0A = 0x70 in register 0x0E. The voltage shown also
            ' depends on the PVDD box.
            Rig.Form.TrackBar_DCDetect.Value = 10
            Rig.Raise(Rig.Form.TrackBar_DCDetect, "OnScroll", EventArgs.Empty)
            Assert.Equal("70", Rig.Form.reg14.Text)
            Assert.Equal({"2.1", "0.5"}, {Rig.Form.TextBox_DCVoltage.Text, Rig.Form.TextBox_DCError.Text})

            ' A PVDD of 20 passes validation. Once Validated is raised, the voltage is recomputed
            ' for the same register value.
            Rig.Form.TextBox_DCDetectPVDD.Text = "20"
            Dim e As New CancelEventArgs
            Rig.Raise(Rig.Form.TextBox_DCDetectPVDD, "OnValidating", e)
            Assert.False(e.Cancel)
            Rig.Raise(Rig.Form.TextBox_DCDetectPVDD, "OnValidated", EventArgs.Empty)
            Assert.Equal({"2.9", "0.7"}, {Rig.Form.TextBox_DCVoltage.Text, Rig.Form.TextBox_DCError.Text})

            ' The slider only changes the box, and Apply is what writes 0x70 to the board.
            Rig.Form.Apply_Ctl_Changes.PerformClick()
            Assert.Equal("70", Rig.Reg(14))
        End Using
    End Sub

    <Fact>
    Public Sub DcDetectTakesAPvddWithADecimalCommaUnderACommaLocale()
        ' The thread culture is switched to one with a decimal comma and restored in Finally, so
        ' later tests run under the original culture.
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using Rig As New Rig(Rig.Master)
                Rig.Click(Rig.Form.reg14)
                Assert.Equal({"6,8", "0,7"}, {Rig.Form.TextBox_DCVoltage.Text, Rig.Form.TextBox_DCError.Text})

                Rig.Form.TextBox_DCDetectPVDD.Text = "20,5"
                Dim e As New CancelEventArgs
                Rig.Raise(Rig.Form.TextBox_DCDetectPVDD, "OnValidating", e)
                Assert.False(e.Cancel)
                Rig.Raise(Rig.Form.TextBox_DCDetectPVDD, "OnValidated", EventArgs.Empty)
                Assert.Equal({"9,7", "0,8"}, {Rig.Form.TextBox_DCVoltage.Text, Rig.Form.TextBox_DCError.Text})

                Rig.Form.TextBox_DCDetectPVDD.Text = "22,5"
                ' The same CancelEventArgs is reused, so e.Cancel turns True only because 22,5 is
                ' above the 22 V limit.
                Rig.Raise(Rig.Form.TextBox_DCDetectPVDD, "OnValidating", e)
                Assert.True(e.Cancel)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub DcDetectSliderForRegister0x0FTakesOffItsOffset()
        Using Rig As New Rig("6C 00 00 00 00 00 0F 00 00 AA 00 01 40 1F 0F 8E 60")
            ' With register 0x0F at 0x60 the slider sits at its Maximum, and one step down writes
            ' 0x5F.
            Rig.Click(Rig.Form.reg15)
            Assert.Equal(Rig.Form.TrackBar_DCDetect.Maximum, Rig.Form.TrackBar_DCDetect.Value)
            Assert.Equal({"-1.7", "1.0"}, {Rig.Form.TextBox_DCVoltage.Text, Rig.Form.TextBox_DCError.Text})

            Rig.Form.TrackBar_DCDetect.Value -= 1
            Rig.Raise(Rig.Form.TrackBar_DCDetect, "OnScroll", EventArgs.Empty)
            Rig.Form.Apply_Ctl_Changes.PerformClick()
            Assert.Equal({"W 0x0F - 0x5F"}, Rig.Logged("W"))
        End Using
    End Sub

    <Theory>
    <InlineData("30")>
    <InlineData("12x")>
    <InlineData("12.5.1")>
    Public Sub APvddOutside8To22VoltsIsRefused(ByVal Pvdd As String)
        Using Rig As New Rig(Rig.Master)
            Rig.Click(Rig.Form.reg14)
            ' The cases fail in three ways: above 22 V, trailing text and two decimal points. All
            ' of them cancel validation with the same status message.
            Rig.Form.TextBox_DCDetectPVDD.Text = Pvdd
            Dim e As New CancelEventArgs
            Rig.Raise(Rig.Form.TextBox_DCDetectPVDD, "OnValidating", e)
            Assert.True(e.Cancel)
            Assert.Equal("Error - DC Detect PVDD must be 8V to 22V", Rig.Status)
        End Using
    End Sub

End Class
