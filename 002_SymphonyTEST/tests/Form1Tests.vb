''' <summary>
''' Form1 as the program builds it, never shown: showing it would run Form1_Load and its modal
''' name prompt. The tests pump its messages while Start Test's thread runs.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Logs sits beside the test binary; ReadLog and LogsClosed both read from this folder.
    ''' </summary>
    Private ReadOnly LogFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs")
    Private ReadOnly Form As New Form1
    ''' <summary>
    ''' Holds each unit whose indicator turned LawnGreen at any point; as a set, a unit lit several
    ''' times counts once and stays in it after going dark.
    ''' </summary>
    Private ReadOnly Lit As New HashSet(Of Integer)

    Public Sub New()
        ' Reading Handle creates the window handle without showing the form.
        Dim Handle As IntPtr = Form.Handle
        ' xUnit builds a new instance per test, so each test starts with no logs and LogsClosed
        ' cannot pass on files from an earlier test.
        If Directory.Exists(LogFolder) Then Directory.Delete(LogFolder, True)
        For i As Integer = 1 To 24
            ' Unit copies i so each handler keeps its own number rather than sharing the loop
            ' variable.
            Dim Unit As Integer = i
            AddHandler Indicator(i).BackColorChanged, Sub() If Indicator(Unit).BackColor = Color.LawnGreen Then Lit.Add(Unit)
        Next
    End Sub

    <Fact>
    Public Sub SelectAllTicksThenClearsEveryUnit()
        ' CheckBox25 is expected to tick units 1 to 24 and clear them all when unticked.
        Form.CheckBox25.Checked = True
        For i As Integer = 1 To 24
            Assert.True(UnitBox(i).Checked, "unit " & i)
        Next
        Form.CheckBox25.Checked = False
        For i As Integer = 1 To 24
            Assert.False(UnitBox(i).Checked, "unit " & i)
        Next
    End Sub

    <Fact>
    Public Sub StartTestWritesEveryLogAndLightsOnlyCheckedUnits()
        Form.CheckBox1.Checked = True
        Form.CheckBox2.Checked = True
        ' Per the check on Lines(2), TextBox5 holds unit 1's serial number and TextBox103 unit
        ' 24's.
        Form.TextBox5.Text = "SN-0001"
        Form.TextBox103.Text = "SN-0024"
        Click(Form.ButtonStartTest)
        ' A second Start during the run does nothing.
        Click(Form.ButtonStartTest)
        ' Twenty seconds allows the whole run to finish.
        Assert.True(WaitFor(AddressOf LogsClosed, 20))

        ' One log per unit is expected, 24 in all, though only two units are checked.
        Assert.Equal(24, Directory.GetFiles(LogFolder).Length)
        For i As Integer = 1 To 24
            ' StringSplitOptions.None keeps the blank line, so the column header stays at index 4.
            Dim Lines As String() = ReadLog(i).Split({Environment.NewLine}, StringSplitOptions.None)
            Assert.Equal("Tested By:default", Lines(0))
            Assert.StartsWith("Test Date:", Lines(1))
            ' Unit 1 expects "Serial Number:SN-0001"; unit 12, with no serial, expects just
            ' "Serial Number:".
            Assert.Equal("Serial Number:" & If(i = 1, "SN-0001", If(i = 24, "SN-0024", "")), Lines(2))
            Assert.Equal("", Lines(3))
            Assert.Equal("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)", Lines(4))
        Next
        ' Sorted because a HashSet has no set order; only units 1 and 2 may have lit.
        Assert.Equal({1, 2}, Lit.OrderBy(Function(x) x))
        AssertAllUnlit()
    End Sub

    <Fact>
    Public Sub StopTestEndsTheRunAndStartRunsAgain()
        Form.CheckBox25.Checked = True
        Click(Form.ButtonStartTest)
        ' All 24 units are checked, so this waits for the first one to light before stopping.
        Assert.True(WaitFor(Function() Lit.Contains(1), 5))
        Click(Form.ButtonStopTest)
        Assert.True(WaitFor(AddressOf LogsClosed, 2))
        ' Only unit 1 lit, so the stop kept every later unit from lighting.
        Assert.Equal({1}, Lit)
        AssertAllUnlit()

        ' Cleared so the second run's lighting is checked on its own.
        Lit.Clear()
        Click(Form.ButtonStartTest)
        Assert.True(WaitFor(Function() Lit.Contains(1), 5))
        Click(Form.ButtonStopTest)
        Assert.True(WaitFor(AddressOf LogsClosed, 2))
    End Sub

    <Fact>
    Public Sub ClosingTheFormMidRunStillClosesTheLogs()
        Form.CheckBox1.Checked = True
        Click(Form.ButtonStartTest)
        Assert.True(WaitFor(Function() Lit.Contains(1), 5))
        Form.Dispose()
        Assert.True(WaitFor(AddressOf LogsClosed, 10))
    End Sub

    <Fact>
    Public Sub RefreshListShowsTheSerialPorts()
        ' The stale entry must be gone after the refresh, leaving exactly GetPortNames in its
        ' order.
        Form.ComboBox1.Items.Add("stale")
        Click(Form.Button25)
        Dim Ports As String() = SerialPort.GetPortNames()
        Assert.Equal(Ports, Form.ComboBox1.Items.Cast(Of String)())
        ' The first port is selected, or index -1 when there are none.
        Assert.Equal(If(Ports.Length > 0, 0, -1), Form.ComboBox1.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Needs the echoing unit at /dev/ttyUSB0 that stubs/run starts.
    ''' </summary>
    <Fact>
    Public Sub QueryUnitShowsTheUnitsAnswer()
        Form.ComboBox1.Items.Add("/dev/ttyUSB0")
        Form.ComboBox1.SelectedIndex = 0
        Form.TextBox123.Text = "8"
        Form.TextBox128.Text = "4096"
        Form.TextBox127.Text = "STATUS?"
        Click(Form.Button26)
        Assert.Equal("STATUS?", Form.TextBox3.Text)
    End Sub

    Private Function UnitBox(ByVal Unit As Integer) As CheckBox
        ' Searching all children finds the box inside any container; indexing (0) throws when no
        ' control has that name.
        Return Form.Controls.Find("CheckBox" & Unit, True)(0)
    End Function

    Private Function Indicator(ByVal Unit As Integer) As Button
        Return Form.Controls.Find("Button" & Unit, True)(0)
    End Function

    Private Sub AssertAllUnlit()
        For i As Integer = 1 To 24
            Assert.Equal(Color.DimGray, Indicator(i).BackColor)
        Next
    End Sub

    ''' <summary>
    ''' PerformClick does nothing on a form that is not shown, so the click is raised directly.
    ''' </summary>
    Private Sub Click(ByVal Target As Button)
        ' OnClick is protected, so reflection calls it to raise the Click handlers.
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Private Function WaitFor(ByVal Condition As Func(Of Boolean), ByVal Seconds As Double) As Boolean
        Dim Deadline As DateTime = DateTime.Now.AddSeconds(Seconds)
        Do Until Condition()
            ' The condition is tested before the deadline, so one already true returns True at
            ' once.
            If DateTime.Now > Deadline Then Return False
            ' DoEvents handles the form's queued messages here, since no message loop runs for it
            ' otherwise.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' BackgroundProcess closes the 24th log last, and only then is its header on disk.
    ''' </summary>
    Private Function LogsClosed() As Boolean
        ' Checking existence first keeps ReadLog from throwing before the file appears.
        Return File.Exists(Path.Combine(LogFolder, "Unit24.txt")) AndAlso ReadLog(24).Contains("Time(Min)")
    End Function

    Private Function ReadLog(ByVal Unit As Integer) As String
        ' FileShare.ReadWrite lets this open a log the run still holds open for writing.
        Using Reader As New StreamReader(New FileStream(Path.Combine(LogFolder, "Unit" & Unit & ".txt"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return Reader.ReadToEnd()
        End Using
    End Function

End Class
