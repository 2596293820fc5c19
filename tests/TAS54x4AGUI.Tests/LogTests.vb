''' <summary>The I2C Log menu.</summary>
Public Class LogTests

    <Fact>
    Public Sub ReadsWritesAndCommentsAreShownOrHiddenAndClearLogEmptiesIt()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.Button_Mute.PerformClick()
            ' Each write logs as "W 0x" plus the hex sub-address and value. 0x00 is below 16, so
            ' LogI2CEvent pads it to "0x00", and the comment tag follows after four spaces.
            Assert.Contains("** MUTE **" & vbCrLf & "W 0x0D - 0x00    ' Disable Low-Low" & vbCrLf, Rig.Log)

            Rig.Form.ToolbarShowI2CWrites.PerformClick()
            Rig.Form.ToolbarShowI2CReads.PerformClick()
            Rig.Form.ToolbarClearI2CLog.PerformClick()
            Assert.Equal("", Rig.Log)
            Rig.Form.Button_Mute.PerformClick()
            Rig.Form.Button_ReadFaults.PerformClick()
            ' With reads and writes hidden, no R or W lines appear, yet the macro title still
            ' shows because comments are still on.
            Assert.Empty(Rig.Logged("W"))
            Assert.Empty(Rig.Logged("R"))
            Assert.Contains("** READ FAULTS **", Rig.Log)

            Rig.Form.ToolbarShowI2CWrites.PerformClick()
            Rig.Form.ToolbarShowI2CComments.PerformClick()
            Rig.Form.ToolbarClearI2CLog.PerformClick()
            Rig.Form.Button_Mute.PerformClick()
            ' With comments hidden, titles and tags are dropped, but each write still ends its
            ' line with CR LF.
            Assert.Equal("W 0x0D - 0x00" & vbCrLf & "W 0x0C - 0x10" & vbCrLf, Rig.Log)
        End Using
    End Sub

    <Fact>
    Public Sub LogEnabledNarrowsAndWidensTheWindow()
        Using Rig As New Rig(Rig.Master)
            Rig.Form.Button_Mute.PerformClick()
            Rig.Form.ToolbarI2CEnabled.PerformClick()
            Assert.Equal(675, Rig.Form.Width)
            Rig.Form.ToolbarI2CEnabled.PerformClick()
            Assert.Equal(950, Rig.Form.Width)
            ' The log is empty here, so turning logging off cleared the earlier Mute lines.
            Assert.Equal("", Rig.Log)
        End Using
    End Sub

End Class
