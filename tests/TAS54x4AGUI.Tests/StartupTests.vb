Public Class StartupTests

    <Fact>
    Public Sub StartShowsTheBoardsRegistersAndFillsTheDeviceStatus()
        Using Rig As New Rig("6C 01 02 10 00 00 0F 00 00 AA 00 02 40 1F 0F 8E 36")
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
        Using Rig As New Rig()
            Assert.Equal("No USB connection, please check USB cable", Rig.Status)
        End Using
    End Sub

End Class
