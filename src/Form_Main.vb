' Declares the fields and teardown for the main form of a register monitor that talks to I2C
' devices through a USBtoI2C object. Designer controls arrange sixteen register labels into
' status, diagnostic, fault and control groups, with buttons, menus and a status strip around
' them. Connection state is kept as pairs of current and Last_ Boolean flags. Register values live
' in arrays of text boxes, check boxes and strings that start as Nothing. Constants set four
' consecutive device addresses, a count of sixteen registers per subsystem and a one-byte transfer
' size.
Imports USBtoI2C.USBtoI2C

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the container when disposing is False, as on a finalizer call, or when the
        ' designer created no components, so Nothing is never dereferenced here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window resources are released even
        ' when there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the form attach handlers to each control with Handles clauses. Every one of
    ''' these fields is Nothing until the designer setup code assigns a control to it.
    ''' </summary>
    Friend WithEvents Timer_Status As System.Windows.Forms.Timer
    Friend WithEvents Button_Reset As System.Windows.Forms.Button
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel_RegOverview As System.Windows.Forms.Panel
    Friend WithEvents Group_ControlRegs As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_reg12 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg13 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg14 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg15 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg11 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg10 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg9 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg8 As System.Windows.Forms.Label
    Friend WithEvents Group_StatusRegs As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_reg7 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg6 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg5 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg4 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg1 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg0 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button_ReadFaults As System.Windows.Forms.Button
    Friend WithEvents Button_Mute As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeveloperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LearnModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartRecordingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopRecordingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStripLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Group_FaultRegs As System.Windows.Forms.GroupBox
    Friend WithEvents reg10 As System.Windows.Forms.TextBox
    Friend WithEvents reg9 As System.Windows.Forms.TextBox
    Friend WithEvents reg8 As System.Windows.Forms.TextBox
    Friend WithEvents reg7 As System.Windows.Forms.TextBox
    Friend WithEvents reg6 As System.Windows.Forms.TextBox
    Friend WithEvents reg5 As System.Windows.Forms.TextBox
    Friend WithEvents Toolbar_ReadStatusRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_ReadDiagnosticRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_Diag As System.Windows.Forms.GroupBox
    Friend WithEvents reg3 As System.Windows.Forms.TextBox
    Friend WithEvents reg2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_reg3 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg2 As System.Windows.Forms.Label
    Friend WithEvents OutputControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_PlayAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_PlayStereo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_MuteAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_HiZAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lbl_DCUpper As System.Windows.Forms.Label
    Friend WithEvents lbl_DCLower As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DCError As System.Windows.Forms.MaskedTextBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Toolbar_CheckForGUIUpdate As System.Windows.Forms.ToolStripMenuItem

    ' USB-to-I2C object
    Dim myUSBtoI2C As USBtoI2C.USBtoI2C

    'Global variables
    Dim DevAddr As Byte
    ''' <summary>
    ''' Declared without bounds, so the field stays Nothing until an array is assigned. OneByte
    ''' gives the size it is meant to hold.
    ''' </summary>
    Dim I2C_Data() As Byte
    ''' <summary>
    ''' An Integer counter overflows and throws once it passes Integer.MaxValue, 2147483647, if it
    ''' is only ever incremented.
    ''' </summary>
    Dim UpdateCounter As Integer        'Counter increments on every timer event

    ''' <summary>
    ''' Boolean fields start False, so before any check both the current flag and its Last_ copy
    ''' read as not connected and equal.
    ''' </summary>
    Dim USB_Connected As Boolean
    Dim Last_USB_Connected As Boolean
    Dim I2C_Functional As Boolean
    Dim Last_I2C_Functional As Boolean

    ''' <summary>
    ''' These arrays also have no bounds and are Nothing until they are filled. Indexing one before
    ''' then raises a NullReferenceException.
    ''' </summary>
    Dim Regs_Current() As TextBox
    Dim Reg_Detail() As CheckBox
    Dim Status_Ch() As TextBox
    Dim Regs_Old() As String

    Dim lcv As Integer
    Dim TmrEvntArgs As System.EventArgs     'Used to call timer event from button clicks

    ''' <summary>
    ''' Initialized and AllRegsValid start False, the Visual Basic default for a Boolean field.
    ''' </summary>
    Dim Initialized As Boolean
    Dim AllRegsValid As Boolean
    Dim TempReg As String
    ''' <summary>
    ''' Starts at 0, the first register index, until it is set.
    ''' </summary>
    Dim SelectedReg As Integer

    ''' <summary>
    ''' A two-dimensional string table with no bounds, so it is Nothing until an array is assigned.
    ''' </summary>
    Dim RegisterDetailText(,) As String

    'I2C device addresses
    Const I2C_DevAddr_Master As Integer = 108           '0x6C
    ''' <summary>
    ''' The addresses run consecutively, 108, 109, 110 and 111 (0x6C to 0x6F): one master and three
    ''' slaves, each one above the last.
    ''' </summary>
    Const I2C_DevAddr_Slave1 As Integer = 109           '0x6D
    Const I2C_DevAddr_Slave2 As Integer = 110           '0x6E
    Const I2C_DevAddr_Slave3 As Integer = 111           '0x6F

    'Number of register is the same for all subsystems
    Const NumRegisters As Integer = 16
    ''' <summary>
    ''' The number of bytes that each I2C read and write moves, the size of I2C_Data.
    ''' </summary>
    Const OneByte As Integer = 1
    'Device identification values
    Const TAS5414 As Integer = 0
    ''' <summary>
    ''' The identification values are 0 and 1, one for each named device variant.
    ''' </summary>
    Const TAS5414A As Integer = 1

End Class
