' Drives a 24-unit test station form. On load it fills the serial-port list and asks for a tester
' name. Start copies each unit's serial-number box into fields and runs BackgroundProcess on its
' own thread. That thread opens one log per unit, writes a header and a column row, then makes up
' to six passes over units 1 to 24, flashing each checked unit's button green for half a second
' through UpdateGUI, and finally closes the logs. The form's thread and the worker share
' testStatus, testThread, the serialNumber fields and the Color_Change fields; the worker writes
' the colours and UpdateGUI applies them on the form's thread.
Imports System
Imports System.IO.Ports
Imports System.IO
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox127 is the box whose text Button26_Click sends as a line, and TextBox128 is the one
    ''' it reads as the port's read buffer size.
    ''' </summary>
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label

    ''' <summary>
    ''' ListPorts runs before the name prompt, so the port list is filled even if the form then
    ''' closes. TesterName is passed ByRef and changes only on a non-empty answer. If it still reads
    ''' "default" afterwards, the form reports the name as invalid and closes. That happens whether
    ''' the operator typed that word or left a field that already held it unchanged.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ListPorts()

        getTesterName(TesterName)
        If TesterName = "default" Then
            ButtonStartTest.Show()
            closeFORM()
        End If

    End Sub

    ''' <summary>
    ''' Re-scans the ports, so an adapter plugged in after start-up can be picked without
    ''' restarting.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ListPorts()
    End Sub

    ''' <summary>
    ''' The list is cleared first so a rescan never shows a port twice. Names are added in the order
    ''' GetPortNames returns them, which the code does not sort.
    ''' </summary>
    Private Sub ListPorts()

        ComboBox1.Items.Clear()
        Dim serialPorts As String() = SerialPort.GetPortNames()

        For Each serialPort As String In serialPorts
            ComboBox1.Items.Add(serialPort)
        Next
        ' Selecting the first entry puts a port name in ComboBox1.Text, which Button26_Click
        ' opens. With no ports found, nothing is selected.
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Shows the message before Close, so the operator sees why the form went away.
    ''' </summary>
    Private Sub closeFORM()
        MessageBox.Show("Name Not Valid.  Please enter a valid name")
        Close()
    End Sub
    ''' <summary>
    ''' Asks the operator for a name. An empty answer or Cancel leaves Name as it was.
    ''' </summary>
    Private Sub getTesterName(ByRef Name As String)
        ' InputBox returns an empty string both for Cancel and for an empty answer, and the check
        ' below treats the two the same.
        Dim Answer As String = InputBox("Enter your name", "Tester Name")
        ' Only the exact empty string is ignored. An answer of spaces replaces Name as typed.
        If Answer <> "" Then Name = Answer
    End Sub

    ''' <summary>
    ''' One log per unit, in the Logs folder beside the program, under the same names on every run.
    ''' </summary>
    Private Sub GetFilePath()
        ' BaseDirectory is the program's own folder, so the logs follow the program rather than
        ' the current directory.
        Dim Folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs")
        ' CreateDirectory makes the folder on the first run and does nothing when it already
        ' exists, so it can be called on every Start.
        Directory.CreateDirectory(Folder)
        ' Each PATHn field is the log for unit n. For example, PATH10 becomes Logs\Unit10.txt.
        ' BackgroundProcess opens them by these fields, so this must run first.
        PATH1 = Path.Combine(Folder, "Unit1.txt")
        PATH2 = Path.Combine(Folder, "Unit2.txt")
        PATH3 = Path.Combine(Folder, "Unit3.txt")
        PATH4 = Path.Combine(Folder, "Unit4.txt")
        PATH5 = Path.Combine(Folder, "Unit5.txt")
        PATH6 = Path.Combine(Folder, "Unit6.txt")
        PATH7 = Path.Combine(Folder, "Unit7.txt")
        PATH8 = Path.Combine(Folder, "Unit8.txt")
        PATH9 = Path.Combine(Folder, "Unit9.txt")
        PATH10 = Path.Combine(Folder, "Unit10.txt")
        PATH11 = Path.Combine(Folder, "Unit11.txt")
        PATH12 = Path.Combine(Folder, "Unit12.txt")
        PATH13 = Path.Combine(Folder, "Unit13.txt")
        PATH14 = Path.Combine(Folder, "Unit14.txt")
        PATH15 = Path.Combine(Folder, "Unit15.txt")
        PATH16 = Path.Combine(Folder, "Unit16.txt")
        PATH17 = Path.Combine(Folder, "Unit17.txt")
        PATH18 = Path.Combine(Folder, "Unit18.txt")
        PATH19 = Path.Combine(Folder, "Unit19.txt")
        PATH20 = Path.Combine(Folder, "Unit20.txt")
        PATH21 = Path.Combine(Folder, "Unit21.txt")
        PATH22 = Path.Combine(Folder, "Unit22.txt")
        PATH23 = Path.Combine(Folder, "Unit23.txt")
        PATH24 = Path.Combine(Folder, "Unit24.txt")
    End Sub

    Private Sub ButtonStartTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartTest.Click
        ' A run still in progress holds the 24 logs open, so Start does nothing until it has ended.
        If testThread IsNot Nothing AndAlso testThread.IsAlive Then Exit Sub
        ' The thread is built here but not started until the serial numbers have been copied, so
        ' the worker never sees half-filled fields.
        Dim thread As New Thread(AddressOf BackgroundProcess)
        ' A Stop during an earlier run leaves testStatus False, so it has to be set back to True
        ' here. Otherwise the new run would skip every unit and end at once.
        testStatus = True
        ' Each unit's Serial # box is read here, on the form's thread, for its log header.
        serialNumber1 = TextBox5.Text
        ' The box numbers do not run in unit order. Units 1 to 4 read TextBox5, 8, 13 and 18. From
        ' unit 5 on, each group of four counts down by fives: units 5 to 8 read TextBox38, 33, 28
        ' and 23.
        serialNumber2 = TextBox8.Text
        serialNumber3 = TextBox13.Text
        serialNumber4 = TextBox18.Text
        serialNumber5 = TextBox38.Text
        serialNumber6 = TextBox33.Text
        serialNumber7 = TextBox28.Text
        serialNumber8 = TextBox23.Text
        serialNumber9 = TextBox58.Text
        serialNumber10 = TextBox53.Text
        serialNumber11 = TextBox48.Text
        serialNumber12 = TextBox43.Text
        serialNumber13 = TextBox78.Text
        serialNumber14 = TextBox73.Text
        serialNumber15 = TextBox68.Text
        serialNumber16 = TextBox63.Text
        serialNumber17 = TextBox98.Text
        serialNumber18 = TextBox93.Text
        serialNumber19 = TextBox88.Text
        serialNumber20 = TextBox83.Text
        serialNumber21 = TextBox118.Text
        serialNumber22 = TextBox113.Text
        serialNumber23 = TextBox108.Text
        serialNumber24 = TextBox103.Text
        ' testThread is stored before Start, so a second click made while this run is live finds
        ' it alive and returns.
        testThread = thread
        thread.Start()
    End Sub

    ''' <summary>
    ''' BackgroundProcess lights no further unit and ends its pass, closing the logs as usual.
    ''' </summary>
    Private Sub ButtonStopTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStopTest.Click
        ' Only the flag changes here. The worker checks it before each unit, so a flash already
        ' under way still runs its full half second.
        testStatus = False
    End Sub

    ''' <summary>
    ''' Sends SEND STRING as a line to the chosen port and shows the line the unit answers within a
    ''' second. Blank DATA BITS or Rx Buffer Size keep SerialPort's defaults.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Try
            ' Using closes and disposes the port even when a later step throws. Built from a name
            ' alone, the port keeps SerialPort's defaults of 9600 baud, no parity, 8 data bits and
            ' one stop bit.
            Using Port As New SerialPort(ComboBox1.Text)
                ' The text is converted to a number implicitly. Non-numeric text throws, and so
                ' does any value outside 5 to 8; the Catch below reports either case.
                If TextBox123.Text <> "" Then Port.DataBits = TextBox123.Text
                ' ReadBufferSize can only be changed while the port is closed, which is why it is
                ' set before Open.
                If TextBox128.Text <> "" Then Port.ReadBufferSize = TextBox128.Text
                ' ReadLine waits at most 1000 ms for a full line and then throws TimeoutException,
                ' which reaches the message box below.
                Port.ReadTimeout = 1000
                Port.Open()
                ' WriteLine appends the port's NewLine, which is a line feed by default.
                Port.WriteLine(TextBox127.Text)
                ' ReadLine returns the received text without the NewLine that ended it.
                TextBox3.Text = Port.ReadLine()
            End Using
        Catch ex As Exception
            ' Every failure on this path is shown as the exception's message: a missing or busy
            ' port, a bad setting, or a timeout.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. The steps are: set paths, open the 24 writers, write headers,
    ''' pause, write the column row, run the passes, then close.
    ''' </summary>
    Private Sub BackgroundProcess()
        ' The writers below open PATH1 to PATH24, which stay unset until this call.
        GetFilePath()

        ' A StreamWriter built from a path alone overwrites the file, so each run replaces the
        ' previous run's log for the same unit.
        Dim SW1 As StreamWriter = New StreamWriter(PATH1)
        Dim SW2 As StreamWriter = New StreamWriter(PATH2)
        Dim SW3 As StreamWriter = New StreamWriter(PATH3)
        Dim SW4 As StreamWriter = New StreamWriter(PATH4)
        Dim SW5 As StreamWriter = New StreamWriter(PATH5)
        Dim SW6 As StreamWriter = New StreamWriter(PATH6)
        Dim SW7 As StreamWriter = New StreamWriter(PATH7)
        Dim SW8 As StreamWriter = New StreamWriter(PATH8)
        Dim SW9 As StreamWriter = New StreamWriter(PATH9)
        Dim SW10 As StreamWriter = New StreamWriter(PATH10)
        Dim SW11 As StreamWriter = New StreamWriter(PATH11)
        Dim SW12 As StreamWriter = New StreamWriter(PATH12)
        Dim SW13 As StreamWriter = New StreamWriter(PATH13)
        Dim SW14 As StreamWriter = New StreamWriter(PATH14)
        Dim SW15 As StreamWriter = New StreamWriter(PATH15)
        Dim SW16 As StreamWriter = New StreamWriter(PATH16)
        Dim SW17 As StreamWriter = New StreamWriter(PATH17)
        Dim SW18 As StreamWriter = New StreamWriter(PATH18)
        Dim SW19 As StreamWriter = New StreamWriter(PATH19)
        Dim SW20 As StreamWriter = New StreamWriter(PATH20)
        Dim SW21 As StreamWriter = New StreamWriter(PATH21)
        Dim SW22 As StreamWriter = New StreamWriter(PATH22)
        Dim SW23 As StreamWriter = New StreamWriter(PATH23)
        Dim SW24 As StreamWriter = New StreamWriter(PATH24)


        ' The tester name is the value TesterName holds when the worker reaches this line.
        SW1.WriteLine("Tested By:" + TesterName)
        ' DateTime.Now is read separately for each file, so the stamps in the 24 logs can differ
        ' slightly. The & operator formats the date with the current culture.
        SW1.WriteLine("Test Date:" & DateTime.Now)
        SW1.WriteLine("Serial Number:" & serialNumber1)
        ' The empty line separates the three header lines from the table that follows.
        SW1.WriteLine("")

        SW2.WriteLine("Tested By:" + TesterName)
        SW2.WriteLine("Test Date:" & DateTime.Now)
        SW2.WriteLine("Serial Number:" & serialNumber2)
        SW2.WriteLine("")

        SW3.WriteLine("Tested By:" + TesterName)
        SW3.WriteLine("Test Date:" & DateTime.Now)
        SW3.WriteLine("Serial Number:" & serialNumber3)
        SW3.WriteLine("")

        SW4.WriteLine("Tested By:" + TesterName)
        SW4.WriteLine("Test Date:" & DateTime.Now)
        SW4.WriteLine("Serial Number:" & serialNumber4)
        SW4.WriteLine("")

        SW5.WriteLine("Tested By:" + TesterName)
        SW5.WriteLine("Test Date:" & DateTime.Now)
        SW5.WriteLine("Serial Number:" & serialNumber5)
        SW5.WriteLine("")

        SW6.WriteLine("Tested By:" + TesterName)
        SW6.WriteLine("Test Date:" & DateTime.Now)
        SW6.WriteLine("Serial Number:" & serialNumber6)
        SW6.WriteLine("")

        SW7.WriteLine("Tested By:" + TesterName)
        SW7.WriteLine("Test Date:" & DateTime.Now)
        SW7.WriteLine("Serial Number:" & serialNumber7)
        SW7.WriteLine("")

        SW8.WriteLine("Tested By:" + TesterName)
        SW8.WriteLine("Test Date:" & DateTime.Now)
        SW8.WriteLine("Serial Number:" & serialNumber8)
        SW8.WriteLine("")

        SW9.WriteLine("Tested By:" + TesterName)
        SW9.WriteLine("Test Date:" & DateTime.Now)
        SW9.WriteLine("Serial Number:" & serialNumber9)
        SW9.WriteLine("")

        SW10.WriteLine("Tested By:" + TesterName)
        SW10.WriteLine("Test Date:" & DateTime.Now)
        SW10.WriteLine("Serial Number:" & serialNumber10)
        SW10.WriteLine("")

        SW11.WriteLine("Tested By:" + TesterName)
        SW11.WriteLine("Test Date:" & DateTime.Now)
        SW11.WriteLine("Serial Number:" & serialNumber11)
        SW11.WriteLine("")

        SW12.WriteLine("Tested By:" + TesterName)
        SW12.WriteLine("Test Date:" & DateTime.Now)
        SW12.WriteLine("Serial Number:" & serialNumber12)
        SW12.WriteLine("")

        SW13.WriteLine("Tested By:" + TesterName)
        SW13.WriteLine("Test Date:" & DateTime.Now)
        SW13.WriteLine("Serial Number:" & serialNumber13)
        SW13.WriteLine("")

        SW14.WriteLine("Tested By:" + TesterName)
        SW14.WriteLine("Test Date:" & DateTime.Now)
        SW14.WriteLine("Serial Number:" & serialNumber14)
        SW14.WriteLine("")

        SW15.WriteLine("Tested By:" + TesterName)
        SW15.WriteLine("Test Date:" & DateTime.Now)
        SW15.WriteLine("Serial Number:" & serialNumber15)
        SW15.WriteLine("")

        SW16.WriteLine("Tested By:" + TesterName)
        SW16.WriteLine("Test Date:" & DateTime.Now)
        SW16.WriteLine("Serial Number:" & serialNumber16)
        SW16.WriteLine("")

        SW17.WriteLine("Tested By:" + TesterName)
        SW17.WriteLine("Test Date:" & DateTime.Now)
        SW17.WriteLine("Serial Number:" & serialNumber17)
        SW17.WriteLine("")

        SW18.WriteLine("Tested By:" + TesterName)
        SW18.WriteLine("Test Date:" & DateTime.Now)
        SW18.WriteLine("Serial Number:" & serialNumber18)
        SW18.WriteLine("")

        SW19.WriteLine("Tested By:" + TesterName)
        SW19.WriteLine("Test Date:" & DateTime.Now)
        SW19.WriteLine("Serial Number:" & serialNumber19)
        SW19.WriteLine("")

        SW20.WriteLine("Tested By:" + TesterName)
        SW20.WriteLine("Test Date:" & DateTime.Now)
        SW20.WriteLine("Serial Number:" & serialNumber20)
        SW20.WriteLine("")

        SW21.WriteLine("Tested By:" + TesterName)
        SW21.WriteLine("Test Date:" & DateTime.Now)
        SW21.WriteLine("Serial Number:" & serialNumber21)
        SW21.WriteLine("")

        SW22.WriteLine("Tested By:" + TesterName)
        SW22.WriteLine("Test Date:" & DateTime.Now)
        SW22.WriteLine("Serial Number:" & serialNumber22)
        SW22.WriteLine("")

        SW23.WriteLine("Tested By:" + TesterName)
        SW23.WriteLine("Test Date:" & DateTime.Now)
        SW23.WriteLine("Serial Number:" & serialNumber23)
        SW23.WriteLine("")

        SW24.WriteLine("Tested By:" + TesterName)
        SW24.WriteLine("Test Date:" & DateTime.Now)
        SW24.WriteLine("Serial Number:" & serialNumber24)
        SW24.WriteLine("")

        System.Threading.Thread.Sleep(200)


        ' The column row has five tab-separated headings, so the log opens as a table in a
        ' spreadsheet.
        SW1.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW2.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW3.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW4.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW5.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW6.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW7.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW8.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW9.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW10.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW11.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW12.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW13.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW14.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW15.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW16.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW17.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW18.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW19.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW20.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW21.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW22.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW23.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")
        SW24.WriteLine("Time(Min)" & vbTab & "Temp.(C)" & vbTab & "Drain Voltage" & vbTab & "Drain Current" & vbTab & "Power(dB)")

        ' Each pass visits units 1 to 24 in order, then waits 500 ms. With all 24 checked, a pass
        ' takes about 24 × 0.5 + 0.5 = 12.5 s, so six passes take about 75 s. With none checked,
        ' the six passes take about 3 s.
        For Z = 1 To 6

            ' Or evaluates both sides. A unit is skipped when its box is unchecked or when Stop
            ' has cleared testStatus. The box is read on the worker thread at this moment, so
            ' ticking or unticking a unit during a run takes effect from its next turn.
            If CheckBox1.Checked = False Or testStatus = False Then
                dummy = 1
            Else
                ' Only this unit's colour field changes. UpdateGUI then pushes all 24 fields to
                ' the buttons at once, so this button turns green while the others keep their last
                ' colour.
                Color_Change1 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                ' DimGray is the colour each button returns to, so after its flash a unit's button
                ' reads as idle again.
                Color_Change1 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox2.Checked = False Or testStatus = False Then
                dummy = 2
            Else
                Color_Change2 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change2 = Color.DimGray
                UpdateGUI()
            End If

            If CheckBox3.Checked = False Or testStatus = False Then
                dummy = 3
            Else
                Color_Change3 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change3 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox4.Checked = False Or testStatus = False Then
                dummy = 4
            Else
                Color_Change4 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change4 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox5.Checked = False Or testStatus = False Then
                dummy = 5
            Else
                Color_Change5 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change5 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox6.Checked = False Or testStatus = False Then
                dummy = 6
            Else
                Color_Change6 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change6 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox7.Checked = False Or testStatus = False Then
                dummy = 7
            Else
                Color_Change7 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change7 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox8.Checked = False Or testStatus = False Then
                dummy = 8
            Else
                Color_Change8 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change8 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox9.Checked = False Or testStatus = False Then
                dummy = 9
            Else
                Color_Change9 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change9 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox10.Checked = False Or testStatus = False Then
                dummy = 10
            Else
                Color_Change10 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change10 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox11.Checked = False Or testStatus = False Then
                dummy = 11
            Else
                Color_Change11 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change11 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox12.Checked = False Or testStatus = False Then
                dummy = 12
            Else
                Color_Change12 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change12 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox13.Checked = False Or testStatus = False Then
                dummy = 13
            Else
                Color_Change13 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change13 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox14.Checked = False Or testStatus = False Then
                dummy = 14
            Else
                Color_Change14 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change14 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox15.Checked = False Or testStatus = False Then
                dummy = 15
            Else
                Color_Change15 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change15 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox16.Checked = False Or testStatus = False Then
                dummy = 16
            Else
                Color_Change16 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change16 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox17.Checked = False Or testStatus = False Then
                dummy = 17
            Else
                Color_Change17 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change17 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox18.Checked = False Or testStatus = False Then
                dummy = 18
            Else
                Color_Change18 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change18 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox19.Checked = False Or testStatus = False Then
                dummy = 19
            Else
                Color_Change19 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change19 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox20.Checked = False Or testStatus = False Then
                dummy = 20
            Else
                Color_Change20 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change20 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox21.Checked = False Or testStatus = False Then
                dummy = 21
            Else
                Color_Change21 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change21 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox22.Checked = False Or testStatus = False Then
                dummy = 22
            Else
                Color_Change22 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change22 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox23.Checked = False Or testStatus = False Then
                dummy = 23
            Else
                Color_Change23 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change23 = Color.DimGray
                UpdateGUI()
            End If
            If CheckBox24.Checked = False Or testStatus = False Then
                dummy = 24
            Else
                Color_Change24 = Color.LawnGreen
                UpdateGUI()
                Thread.Sleep(500)
                Color_Change24 = Color.DimGray
                UpdateGUI()
            End If
            ' The flag is checked here only once per pass. After a Stop, the rest of the current
            ' pass skips its units through the checks above, and the loop then ends before the
            ' next pass.
            If testStatus = False Then Exit For
            ' This gives a 500 ms gap between passes. The UpdateGUI after it changes no colour but
            ' does refresh the readout boxes.
            Thread.Sleep(500)
            UpdateGUI()
        Next Z
        ' Close flushes each writer's buffered text to disk and releases the file. That lets the
        ' next Start reopen the same paths.
        SW1.Close()
        SW2.Close()
        SW3.Close()
        SW4.Close()
        SW5.Close()
        SW6.Close()
        SW7.Close()
        SW8.Close()
        SW9.Close()
        SW10.Close()
        SW11.Close()
        SW12.Close()
        SW13.Close()
        SW14.Close()
        SW15.Close()
        SW16.Close()
        SW17.Close()
        SW18.Close()
        SW19.Close()
        SW20.Close()
        SW21.Close()
        SW22.Close()
        SW23.Close()
        SW24.Close()
    End Sub
    ''' <summary>
    ''' Acts as a select-all box. Its state is copied to units 1 to 24, checked or unchecked
    ''' together.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged

        ' If this checkbox is checked...
        If CheckBox25.Checked = True Then
            ' Set all other checkboxes to be checked.

            CheckBox1.Checked = True
            CheckBox2.Checked = True
            CheckBox3.Checked = True
            CheckBox4.Checked = True
            ' Within each group of four after the first, the boxes are set from high to low. Each
            ' assignment stands alone, so the order has no effect on the result.
            CheckBox8.Checked = True
            CheckBox7.Checked = True
            CheckBox6.Checked = True
            CheckBox5.Checked = True
            CheckBox12.Checked = True
            CheckBox11.Checked = True
            CheckBox10.Checked = True
            CheckBox9.Checked = True
            CheckBox16.Checked = True
            CheckBox15.Checked = True
            CheckBox14.Checked = True
            CheckBox13.Checked = True
            CheckBox20.Checked = True
            CheckBox19.Checked = True
            CheckBox18.Checked = True
            CheckBox17.Checked = True
            CheckBox24.Checked = True
            CheckBox23.Checked = True
            CheckBox22.Checked = True
            CheckBox21.Checked = True

        End If

        ' Otherwise (if it's unchecked) set all other 
        ' checkboxes to be unchecked.
        If CheckBox25.Checked = False Then
            ' Set all other checkboxes to be unchecked.

            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox8.Checked = False
            CheckBox7.Checked = False
            CheckBox6.Checked = False
            CheckBox5.Checked = False
            CheckBox12.Checked = False
            CheckBox11.Checked = False
            CheckBox10.Checked = False
            CheckBox9.Checked = False
            CheckBox16.Checked = False
            CheckBox15.Checked = False
            CheckBox14.Checked = False
            CheckBox13.Checked = False
            CheckBox20.Checked = False
            CheckBox19.Checked = False
            CheckBox18.Checked = False
            CheckBox17.Checked = False
            CheckBox24.Checked = False
            CheckBox23.Checked = False
            CheckBox22.Checked = False
            CheckBox21.Checked = False
        End If

    End Sub
    ''' <summary>
    ''' Copies the Color_Change fields and the readout values onto the form's controls. Both threads
    ''' call it.
    ''' </summary>
    Private Sub UpdateGUI()

        ' The worker thread gets True here and hands the whole call to the form's thread. The
        ' form's thread gets False and falls through to the assignments.
        If Me.InvokeRequired Then
            Try
                ' Invoke is synchronous, so the worker waits until the repaint is done. As a
                ' result the 500 ms flash starts only after the button is green, and the colour
                ' fields are read while the worker is not changing them.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf UpdateGUI))
            Catch ex As InvalidOperationException
                ' The form was closed mid-run: there is nothing left to paint, and the run goes on
                ' to close its logs.
            End Try
            ' Returning here means the worker itself never touches a control; only the invoked
            ' call does.
            Exit Sub
        End If
        ' Every call writes all 24 buttons from their fields, so one call is enough after any
        ' single colour change.
        Button1.BackColor = Color_Change1
        Button2.BackColor = Color_Change2
        Button3.BackColor = Color_Change3
        Button4.BackColor = Color_Change4
        Button5.BackColor = Color_Change5
        Button6.BackColor = Color_Change6
        Button7.BackColor = Color_Change7
        Button8.BackColor = Color_Change8
        Button9.BackColor = Color_Change9
        Button10.BackColor = Color_Change10
        Button11.BackColor = Color_Change11
        Button12.BackColor = Color_Change12
        Button13.BackColor = Color_Change13
        Button14.BackColor = Color_Change14
        Button15.BackColor = Color_Change15
        Button16.BackColor = Color_Change16
        Button17.BackColor = Color_Change17
        Button18.BackColor = Color_Change18
        Button19.BackColor = Color_Change19
        Button20.BackColor = Color_Change20
        Button21.BackColor = Color_Change21
        Button22.BackColor = Color_Change22
        Button23.BackColor = Color_Change23
        Button24.BackColor = Color_Change24

        TextBox1.Text = PowerMEAS1
        TextBox2.Text = FrequencyMEAS1
        ' The value is rounded to three decimals before display; for example, 1.23456 shows as
        ' 1.235. Math.Round with a digit count rounds midpoints to even by default.
        TextBox4.Text = Math.Round(PhaseVoltage1, 3)

    End Sub
End Class
