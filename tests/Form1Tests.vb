'Each job of the IO check window, through Form1 as the program shows it, against the stand-in in stubs/.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new Form1Tests for each test, so each test gets its own Form1.
    ''' </summary>
    Private ReadOnly F As New Form1()
    ''' <summary>
    ''' My.Settings is one shared object. Reload in New and Dispose throws away values a test
    ''' assigned without saving, so those values never reach the next test.
    ''' </summary>
    Private ReadOnly Settings As Global.Cunet_CUIO_IoCheck.My.MySettings = Global.Cunet_CUIO_IoCheck.My.Settings
    ''' <summary>
    ''' Names, Chosen and Combos() are parallel arrays. Chosen(i) is the text for setting Names(i)
    ''' and for combo box i, so "UsbSa" goes with "5" and ComboBox_UsbSa.
    ''' </summary>
    Private Shared ReadOnly Names As String() = {"UsbSa", "UsbOwn", "UsbEnd", "dsw1", "dsw2", "dsw3", "dsw4", "CheckInterval", "CheckSleep", "ScanInterval"}
    Private Shared ReadOnly Chosen As String() = {"5", "64", "9", "A", "3", "F", "1", "500", "20", "30"}
    ''' <summary>
    ''' A WinForms timer fires through the message loop, so this 50 ms timer still ticks inside a
    ''' message box's modal loop and can close the box instead of letting it block the test.
    ''' </summary>
    Private ReadOnly Closer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Holds "caption:text" for every box that was closed. An empty string means no box appeared.
    ''' </summary>
    Private Shown As String = ""

    Public Sub New()
        Settings.Reload()
        AddHandler Closer.Tick, AddressOf CloseMessageBox
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        F.Dispose()
        Settings.Reload()
    End Sub

    'Runs in the modal loop of Form1's message box: keeps its caption and text, and closes it.
    Private Sub CloseMessageBox(sender As Object, e As EventArgs)
        ' The newest open form is taken to be the message box. Its text comes from its private
        ' msgbox_text field, so the box type must declare that field.
        Dim box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        Shown &= box.Text & ":" & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        box.Close()
    End Sub

    Private Function Combos() As ComboBox()
        Return {F.ComboBox_UsbSa, F.ComboBox_UsbOwn, F.ComboBox_UsbEnd, F.ComboBox_cuio_dsw1, F.ComboBox_cuio_dsw2, F.ComboBox_cuio_dsw3, F.ComboBox_cuio_dsw4, F.ComboBox_CheckInterval, F.ComboBox_CheckSleep, F.ComboBox_ScanInterval}
    End Function

    Private Function Groups() As Boolean()
        Return {F.GroupBox_Init.Enabled, F.GroupBox_CuDsw.Enabled, F.GroupBox_CuOut.Enabled, F.GroupBox_CuIn.Enabled, F.GroupBox_Check.Enabled}
    End Function

    Private Function Find(name As String) As Control
        ' Searches nested controls too. If no control has the name, indexing (0) throws.
        Return F.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Tick(timer As Timer)
        ' Calls the protected OnTick by reflection. This runs the Tick handlers once, straight
        ' away, whether or not the timer is enabled.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    Private Sub Start()
        ' The form is shown first because PerformClick does nothing on a control that cannot be
        ' selected, and a hidden form's button cannot be selected.
        F.Show()
        F.Button_Start.PerformClick()
    End Sub

    <Fact>
    Public Sub OpensWithTheSavedSettings()
        For i As Integer = 0 To Names.Length - 1
            Settings(Names(i)) = Chosen(i)
        Next
        F.Show()
        Assert.Equal(Chosen, Combos().Select(Function(c) c.Text))
        ' The source address runs from 0 to 63 and the own-station count from 1 to 64.
        Assert.Equal(Enumerable.Range(0, 64), F.ComboBox_UsbSa.Items.Cast(Of Integer))
        Assert.Equal(Enumerable.Range(1, 64), F.ComboBox_UsbOwn.Items.Cast(Of Integer))
        Assert.Equal({True, True, False, False, False}, Groups())
    End Sub

    <Fact>
    Public Sub StartOpensTheAdapterAndStopReturnsTheWindow()
        Start()
        Assert.Matches("^FW:.+ DLL:.+$", F.ToolStripStatusLabel1.Text)
        ' With the default switches 0, 1, 0, 2, output port 2014 is byte 14 (station 1 byte 6).
        ' Channel 2112 is bit 0 of byte 112 \ 8 = 14. Inputs start at port 2016, and channel 2128
        ' is bit 0 of byte 16.
        Assert.Equal({"2014", "2015", "2016", "2017"}, {F.Label_cu_out_bank1.Text, F.Label_cu_out_bank2.Text, Find("Label_cu_in_bank1").Text, Find("Label_cu_in_bank2").Text})
        For i As Integer = 0 To 15
            Assert.Equal(CStr(2112 + i), Find("Button_cunet" & i).Text)
            Assert.Equal(CStr(2128 + i), Find("Label_cu_inn" & i).Text)
        Next
        Assert.Equal({False, False, True, True, True}, Groups())
        Assert.Equal("Stop", F.Button_Start.Text)

        ' Stopping the main Start while the check runs must also stop Timer2 and reset the Check
        ' button.
        F.Button_Check.PerformClick()
        F.Button_Start.PerformClick()
        Assert.False(F.Timer1.Enabled Or F.Timer2.Enabled)
        Assert.Equal({True, True, False, False, False}, Groups())
        Assert.Equal({"Start", "Start"}, {F.Button_Start.Text, F.Button_Check.Text})
    End Sub

    <Fact>
    Public Sub ScanShowsTheOutputsAndTheLoopedBackInputs()
        Start()
        ' Puts 05 in byte 14 and 80 in byte 15, so bits 0, 2 and 15 are on. The stub's cunet_in
        ' copies both bytes to bytes 16-17.
        usbcunet.cunet_out(&H8005, 2014, 2)
        Tick(F.Timer1)
        For i As Integer = 0 To 15
            Dim isOn As Boolean = ((&H8005 >> i) And 1) = 1
            Assert.Equal(If(isOn, Color.Red, Color.Black), Find("Label_cu_out" & i).ForeColor)
            Assert.Equal(If(isOn, Color.Lime, Color.Black), Find("Label_cu_in" & i).ForeColor)
        Next
        ' A doubled & shows as a single & in a label by default.
        Assert.Equal({"&&H05", "&&H80", "&&H05", "&&H80"}, {F.Label_cu_out_status1.Text, F.Label_cu_out_status2.Text, F.Label_cu_in_status1.Text, F.Label_cu_in_status2.Text})
    End Sub

    <Fact>
    Public Sub OutputButtonSwitchesItsChannel()
        Start()
        ' The first click turns channel 2115 (bit 3 of byte 14) on, and the second turns it off.
        ' Lamps change only when a scan tick runs.
        F.Button_cunet3.PerformClick()
        Tick(F.Timer1)
        Assert.Equal(Color.Red, F.Label_cu_out3.ForeColor)
        F.Button_cunet3.PerformClick()
        Tick(F.Timer1)
        Assert.Equal(Color.Black, F.Label_cu_out3.ForeColor)
    End Sub

    <Fact>
    Public Sub LoopbackCheckCountsMatchingPasses()
        Start()
        F.Button_Check.PerformClick()
        Closer.Start()
        ' With Closer running, a failed pass would record a box in Shown. Three clean passes leave
        ' Shown empty and the count at 3.
        For i As Integer = 1 To 3
            Tick(F.Timer2)
        Next
        Assert.Equal("", Shown)
        Assert.Equal("3", F.Label_CheckCount.Text)
        Assert.True(F.Timer2.Enabled)
        Assert.Equal("Stop", F.Button_Check.Text)
    End Sub

    <Fact>
    Public Sub ClosingKeepsTheChosenSettings()
        F.Show()
        Dim boxes As ComboBox() = Combos()
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = Chosen(i)
        Next
        F.Close()
        Assert.Equal(Chosen, Names.Select(Function(n) CStr(Settings(n))))
    End Sub

    <Fact>
    Public Sub LoopbackMismatchShowsBothWordsAndStopsTheCheck()
        ' The stub feeds its loopback only into station 2. With dsw4 set to 3, the form's input
        ' read finds 0000.
        Settings.dsw4 = "3"
        Start()
        F.Button_Check.PerformClick()
        Closer.Start()
        Tick(F.Timer2)
        Assert.Equal("CUIO:Mismatch" & vbCrLf & "Out:FE01 / In:0000", Shown)
        Assert.False(F.Timer2.Enabled)
        Assert.Equal("Start", F.Button_Check.Text)
    End Sub

    <Fact>
    Public Sub FailedOutputReadLeavesTheLampsAndKeepsScanning()
        ' With these switch values the output read fails. The test expects unchanged lamps, no
        ' Tag, black inputs and scanning still enabled.
        Settings.dsw1 = "F"
        Settings.dsw2 = "F"
        Start()
        Dim before As Color = F.Label_cu_out0.ForeColor
        Tick(F.Timer1)
        Assert.Equal(before, F.Label_cu_out0.ForeColor)
        Assert.Null(F.Button_cunet0.Tag)
        Assert.Equal(Color.Black, F.Label_cu_in0.ForeColor)
        Assert.True(F.Timer1.Enabled)
    End Sub
End Class
