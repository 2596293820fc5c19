Imports System.Reflection

' Windows Forms under Mono keeps one display: the tests run one at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form_Main as the program does, its default instance, against a board file of the
''' stand-in adapter that the test writes, and reaches the form's private parts by reflection.
''' </summary>
Friend Class Rig
    Implements IDisposable

    Public Const Master As String = "6C 00 00 00 00 00 0F 00 00 AA 00 01 40 1F 0F 8E 36"
    Public ReadOnly BoardPath As String = IO.Path.GetTempFileName()
    Public ReadOnly Form As TAS54x4A_GUI.Form_Main

    ''' <summary>No board lines: the board file is missing, as with the USB cable out.</summary>
    Public Sub New(ByVal ParamArray BoardLines() As String)
        If BoardLines.Length = 0 Then IO.File.Delete(BoardPath) Else IO.File.WriteAllLines(BoardPath, BoardLines)
        Environment.SetEnvironmentVariable("USBTOI2C_TARGET", BoardPath)
        Form = TAS54x4A_GUI.My.MyProject.Forms.Form_Main
        Form.Show()
    End Sub

    Public ReadOnly Property Log As String
        Get
            Return Form.Text_I2C.Text
        End Get
    End Property

    Public ReadOnly Property Status As String
        Get
            Return Form.StatusBar1.Text
        End Get
    End Property

    ''' <summary>The register of a device on the board, as two hex digits.</summary>
    Public Function Reg(ByVal SubAddr As Integer, Optional ByVal Device As String = "6C") As String
        For Each Line As String In IO.File.ReadAllLines(BoardPath)
            If Line.StartsWith(Device) Then Return Line.Split(" "c)(1 + SubAddr)
        Next
        Return Nothing
    End Function

    ''' <summary>Changes registers on the board behind the program's back.</summary>
    Public Sub SetRegs(ByVal SubAddr As Integer, ByVal ParamArray Values() As String)
        Dim Fields() As String = IO.File.ReadAllLines(BoardPath)(0).Split(" "c)
        Values.CopyTo(Fields, 1 + SubAddr)
        IO.File.WriteAllText(BoardPath, String.Join(" ", Fields) & vbLf)
    End Sub

    ''' <summary>The log's reads ("R") or writes ("W") without their comments, as "W 0x0C - 0x10".</summary>
    Public Function Logged(ByVal Kind As String) As String()
        Return Log.Split(New String() {vbCrLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith(Kind & " ")).Select(Function(l) l.Substring(0, 13)).ToArray()
    End Function

    Public Function RegBoxes() As String
        Return String.Join(" ", Enumerable.Range(0, 16).Select(Function(i) CType(Form.Controls.Find("reg" & i, True)(0), TextBox).Text))
    End Function

    Public Function Call_(ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return GetType(TAS54x4A_GUI.Form_Main).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form, Args)
    End Function

    Public Function Field(ByVal Name As String) As Object
        Return GetType(TAS54x4A_GUI.Form_Main).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
    End Function

    ''' <summary>Raises one of a control's events as the user's action would, through its OnX method.</summary>
    Public Shared Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal e As EventArgs)
        Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {e})
    End Sub

    ''' <summary>A left click of the mouse inside a control.</summary>
    Public Shared Sub Click(ByVal Target As Control)
        Raise(Target, "OnClick", EventArgs.Empty)
        Raise(Target, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    ''' <summary>One tick of the status timer.</summary>
    Public Sub Tick()
        Call_("StatusTimer_Tick", Form.Timer_Status, EventArgs.Empty)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TAS54x4A_GUI.My.MyProject.Forms.Form_Help = Nothing
        TAS54x4A_GUI.My.MyProject.Forms.Form_Main = Nothing
        IO.File.Delete(BoardPath)
    End Sub

End Class
