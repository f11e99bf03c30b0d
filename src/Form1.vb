''' <summary>
''' Runs a control form for the usbcunet module: it polls an output bank and an input bank to colour
''' 16 lamps each, lets 16 buttons switch single output points, and runs a write-and-verify loop.
''' Form1_Load builds fixed 16-entry arrays of buttons and labels, so later code indexes them by bit
''' position, and restores combo values from My.Settings, which FormClosing writes back. Start must
''' succeed first: it calls cunet_init and turns the four hex switch combos into bank and point
''' numbers held as label and button text. The poll, the button handler and the check loop parse
''' those texts back as addresses. Both timers disable themselves during a tick and re-arm with the
''' interval read fresh from their combo.
''' </summary>
Public Class Form1
    'ボタンのテーブル
    Dim Button_cu_out() As Button

    'ランプのテーブル（Tag=ステータス値）
    Dim Label_cu_out() As Label
    ''' <summary>
    ''' Lamps coloured by get_cu_in_status, one per bit 0 to 15 of the input bank word.
    ''' </summary>
    Dim Label_cu_in() As Label
    ''' <summary>
    ''' In the shown code only cunet_in_number_disp writes these, giving each label its point number
    ''' as text.
    ''' </summary>
    Dim Label_cu_inn() As Label

    ''' <summary>
    ''' Verify round counter: Button_Check_Click resets it to 0, and each Timer2 tick adds 1 before
    ''' using it as the test pattern.
    ''' </summary>
    Dim CheckCount As Integer = 0

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '出力ボタンのテーブル作成 Tag="0":ON="1":off
        ReDim Button_cu_out(15)
        Button_cu_out(0) = Button_cunet0
        Button_cu_out(1) = Button_cunet1
        Button_cu_out(2) = Button_cunet2
        Button_cu_out(3) = Button_cunet3
        Button_cu_out(4) = Button_cunet4
        Button_cu_out(5) = Button_cunet5
        Button_cu_out(6) = Button_cunet6
        Button_cu_out(7) = Button_cunet7
        Button_cu_out(8) = Button_cunet8
        Button_cu_out(9) = Button_cunet9
        Button_cu_out(10) = Button_cunet10
        Button_cu_out(11) = Button_cunet11
        Button_cu_out(12) = Button_cunet12
        Button_cu_out(13) = Button_cunet13
        Button_cu_out(14) = Button_cunet14
        Button_cu_out(15) = Button_cunet15
        ' All 16 buttons share one Click handler that tells them apart by sender, so index j here
        ' must match bit j that get_cu_out_status writes into the Tag.
        For j As Integer = 0 To Button_cu_out.Length - 1
            AddHandler Button_cu_out(j).Click, AddressOf Button_cu_out_Click
        Next

        'ランプ出力のテーブル作成 Tag="0":off "1":on
        ReDim Label_cu_out(15)
        Label_cu_out(0) = Label_cu_out0
        Label_cu_out(1) = Label_cu_out1
        Label_cu_out(2) = Label_cu_out2
        Label_cu_out(3) = Label_cu_out3
        Label_cu_out(4) = Label_cu_out4
        Label_cu_out(5) = Label_cu_out5
        Label_cu_out(6) = Label_cu_out6
        Label_cu_out(7) = Label_cu_out7
        Label_cu_out(8) = Label_cu_out8
        Label_cu_out(9) = Label_cu_out9
        Label_cu_out(10) = Label_cu_out10
        Label_cu_out(11) = Label_cu_out11
        Label_cu_out(12) = Label_cu_out12
        Label_cu_out(13) = Label_cu_out13
        Label_cu_out(14) = Label_cu_out14
        Label_cu_out(15) = Label_cu_out15

        'ランプ入力のテーブル作成 Tag="0":off "1":on
        ReDim Label_cu_in(15)
        Label_cu_in(0) = Label_cu_in0
        Label_cu_in(1) = Label_cu_in1
        Label_cu_in(2) = Label_cu_in2
        Label_cu_in(3) = Label_cu_in3
        Label_cu_in(4) = Label_cu_in4
        Label_cu_in(5) = Label_cu_in5
        Label_cu_in(6) = Label_cu_in6
        Label_cu_in(7) = Label_cu_in7
        Label_cu_in(8) = Label_cu_in8
        Label_cu_in(9) = Label_cu_in9
        Label_cu_in(10) = Label_cu_in10
        Label_cu_in(11) = Label_cu_in11
        Label_cu_in(12) = Label_cu_in12
        Label_cu_in(13) = Label_cu_in13
        Label_cu_in(14) = Label_cu_in14
        Label_cu_in(15) = Label_cu_in15

        'ランプ入力のテーブル作成(ON/OFF反転表示) Tag="0":on "1":off
        ReDim Label_cu_inn(15)
        Label_cu_inn(0) = Label_cu_inn0
        Label_cu_inn(1) = Label_cu_inn1
        Label_cu_inn(2) = Label_cu_inn2
        Label_cu_inn(3) = Label_cu_inn3
        Label_cu_inn(4) = Label_cu_inn4
        Label_cu_inn(5) = Label_cu_inn5
        Label_cu_inn(6) = Label_cu_inn6
        Label_cu_inn(7) = Label_cu_inn7
        Label_cu_inn(8) = Label_cu_inn8
        Label_cu_inn(9) = Label_cu_inn9
        Label_cu_inn(10) = Label_cu_inn10
        Label_cu_inn(11) = Label_cu_inn11
        Label_cu_inn(12) = Label_cu_inn12
        Label_cu_inn(13) = Label_cu_inn13
        Label_cu_inn(14) = Label_cu_inn14
        Label_cu_inn(15) = Label_cu_inn15


        Dim i As Integer
        ' Items are 0 to 63 for UsbSa and UsbEnd, and 1 to 64 for UsbOwn.
        For i = 0 To 63
            ComboBox_UsbSa.Items.Add(i)
            ComboBox_UsbOwn.Items.Add(i + 1)
            ComboBox_UsbEnd.Items.Add(i)
        Next
        ' Setting Text directly restores a saved value even if it is not an item;
        ' Button_Start_Click parses it with CInt, so it must be numeric.
        ComboBox_UsbSa.Text = My.Settings.UsbSa
        ComboBox_UsbOwn.Text = My.Settings.UsbOwn
        ComboBox_UsbEnd.Text = My.Settings.UsbEnd

        For i = 0 To 15
            ' One hex digit per item, 0 to F, which the number_disp routines parse by prefixing
            ' &H.
            ComboBox_cuio_dsw1.Items.Add(i.ToString("X1"))
            ComboBox_cuio_dsw2.Items.Add(i.ToString("X1"))
            ComboBox_cuio_dsw3.Items.Add(i.ToString("X1"))
            ComboBox_cuio_dsw4.Items.Add(i.ToString("X1"))
        Next
        ComboBox_cuio_dsw1.Text = My.Settings.dsw1
        ComboBox_cuio_dsw2.Text = My.Settings.dsw2
        ComboBox_cuio_dsw3.Text = My.Settings.dsw3
        ComboBox_cuio_dsw4.Text = My.Settings.dsw4

        ComboBox_CheckInterval.Text = My.Settings.CheckInterval
        ComboBox_CheckSleep.Text = My.Settings.CheckSleep
        ComboBox_ScanInterval.Text = My.Settings.ScanInterval

        ' Until Start succeeds only the setup groups are usable, so nothing reads bank labels
        ' before they are filled.
        GroupBox_Init.Enabled = True
        GroupBox_CuDsw.Enabled = True
        GroupBox_CuOut.Enabled = False
        GroupBox_CuIn.Enabled = False
        GroupBox_Check.Enabled = False

    End Sub

    Private Sub Button_cu_out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Tag holds the state from the last poll: 0 sends cunet_on, anything else sends
            ' cunet_off, so a click toggles the point whose number is the button Text.
            If (DirectCast(sender, Button).Tag = 0) Then
                usbcunet.cunet_on(CInt(DirectCast(sender, Button).Text))
            Else
                usbcunet.cunet_off(CInt(DirectCast(sender, Button).Text))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cunet_out_number_disp()
        Dim i As Integer '=== cunet number disp ===
        Dim cunet_bank As Integer

        ' dsw1 is the high nibble and dsw2 the low one. For example, 1 and A give bank 26, labels
        ' 2214 and 2215, and buttons 3712 to 3727; all zeros give 2006, 2007 and 2048 to 2063.
        ' Non-hex text makes CInt throw.
        cunet_bank = (CInt("&H" & ComboBox_cuio_dsw1.Text) << 4) + CInt("&H" & ComboBox_cuio_dsw2.Text)
        Label_cu_out_bank1.Text = CStr(cunet_bank * 8 + 2006)
        Label_cu_out_bank2.Text = CStr(cunet_bank * 8 + 2007)
        For i = 0 To 15
            Button_cu_out(i).Text = CStr(cunet_bank * 64 + 2048 + i)
        Next
    End Sub

    Private Sub cunet_in_number_disp()
        Dim i As Integer '=== cunet number disp ===
        Dim cunet_bank As Integer

        ' Same scheme with dsw3 and dsw4 and bases 2000, 2001 and 2000; bank 0 gives labels 2000
        ' and 2001 and inn labels 2000 to 2015.
        cunet_bank = (CInt("&H" & ComboBox_cuio_dsw3.Text) << 4) + CInt("&H" & ComboBox_cuio_dsw4.Text)
        Label_cu_in_bank1.Text = CStr(cunet_bank * 8 + 2000)
        Label_cu_in_bank2.Text = CStr(cunet_bank * 8 + 2001)
        For i = 0 To 15
            Label_cu_inn(i).Text = CStr(cunet_bank * 64 + 2000 + i)
        Next
    End Sub

    '出力ステイタスのラベル表示
    Private Function get_cu_out_status() As Integer
        Dim status_int_word As Integer
        Dim status As Integer

        Try
            ' The bank number is parsed back from label text, so cunet_out_number_disp must have
            ' run first.
            status_int_word = usbcunet.cunet_in(CInt(Label_cu_out_bank1.Text), 4)
            ' Any failure in the read lands in the catch, which returns 0 and leaves the lamps and
            ' Tags as they were.

            '=== cunet out status 1 ===
            Label_cu_out_status1.Text = "&&H" + (status_int_word And (&HFF)).ToString("X02") 'For下位8bit
            'cunet out status 2
            Label_cu_out_status2.Text = "&&H" + ((status_int_word And (&HFF00)) >> 8).ToString("X02") 'For上位8bit
            ' Bit i drives lamp i and button i's Tag. For example, word &H1234 shows &H34 and &H12
            ' and sets bits 2, 4, 5, 9 and 12. The doubled && displays as one & on a label with
            ' default mnemonic handling.
            For i As Integer = 0 To 15
                If ((status_int_word >> i) And 1) <> 0 Then
                    Label_cu_out(i).ForeColor = Color.Red 'ON
                    Button_cu_out(i).Tag = 1
                Else
                    Label_cu_out(i).ForeColor = Color.Black 'OFF
                    Button_cu_out(i).Tag = 0
                End If
            Next

            status = status_int_word
        Catch ex As Exception
            status = 0
        End Try
        Return status
    End Function

    '入力ステイタスのランプ表示
    Private Function get_cu_in_status() As Integer
        Dim status_int_word As Integer
        Dim status As Integer

        Try
            ' Mirrors get_cu_out_status for the input bank, but it only colours Label_cu_in and
            ' sets no Tags.
            status_int_word = usbcunet.cunet_in(CInt(Label_cu_in_bank1.Text), 4)

            Label_cu_in_status1.Text = "&&H" + (status_int_word And (&HFF)).ToString("X02")
            Label_cu_in_status2.Text = "&&H" + ((status_int_word And (&HFF00)) >> 8).ToString("X02")
            For i As Integer = 0 To 15
                If ((status_int_word >> i) And 1) <> 0 Then
                    Label_cu_in(i).ForeColor = Color.Lime ' ON
                Else
                    Label_cu_in(i).ForeColor = Color.Black 'OFF
                End If
            Next

            status = status_int_word
        Catch ex As Exception
            status = 0
        End Try
        Return status
    End Function

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click
        Dim ret As Integer

        ' The same button serves as Stop. It halts both timers and resets the Check button,
        ' returning the form to the state Form1_Load set.
        If Button_Start.Text = "Stop" Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Button_Check.Text = "Start"
            GroupBox_Init.Enabled = True
            GroupBox_CuDsw.Enabled = True
            GroupBox_CuOut.Enabled = False
            GroupBox_CuIn.Enabled = False
            GroupBox_Check.Enabled = False
            Button_Start.Text = "Start"
            Exit Sub
        End If

        ret = usbcunet.cunet_usb_open

        ' Only a return of 1 counts as success. A first cunet_init with 255, 0, 0 and a 500 ms
        ' pause come before the version query; the second init applies the chosen values.
        If ret = 1 Then
            usbcunet.cunet_init(255, 0, 0)
            Threading.Thread.Sleep(500)
            ToolStripStatusLabel1.Text = "FW:" & usbcunet.cunet_fw_ver & " DLL:" & usbcunet.cunet_dll_ver

            usbcunet.cunet_init(CInt(ComboBox_UsbSa.Text), CInt(ComboBox_UsbOwn.Text), CInt(ComboBox_UsbEnd.Text))
            ' Addresses are derived only here, so the switch and init groups are locked while
            ' running to keep the shown numbers in step with what the timers use.
            cunet_out_number_disp()
            cunet_in_number_disp()

            GroupBox_Init.Enabled = False
            GroupBox_CuDsw.Enabled = False
            GroupBox_CuOut.Enabled = True
            GroupBox_CuIn.Enabled = True
            GroupBox_Check.Enabled = True

            Timer1.Interval = CInt(ComboBox_ScanInterval.Text)
            Timer1.Enabled = True
            Button_Start.Text = "Stop"
        Else
            MessageBox.Show("failed to open USB-CUnet", "CUIO")
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer keeps a slow read from overlapping the next tick; re-arming at the
        ' end rereads ScanInterval, so a change applies on the next cycle.
        Timer1.Enabled = False

        Static TickCount As Integer = 0

        get_cu_out_status()
        get_cu_in_status()

        TickCount = TickCount + 1
        ' Bit 4 of the count flips every 16 ticks: counts 1 to 15 show the filled star, 16 to 31
        ' the hollow one, and so on.
        If (TickCount And 1 << 4) = 0 Then
            ToolStripStatusLabel2.Text = "★"
        Else
            ToolStripStatusLabel2.Text = "☆"
        End If

        Timer1.Interval = CInt(ComboBox_ScanInterval.Text)
        Timer1.Enabled = True

    End Sub

    Private Sub Button_Check_Click(sender As Object, e As EventArgs) Handles Button_Check.Click

        ' Each press restarts the count and flips Timer2, so a stop then start begins the pattern
        ' at 1 again.
        CheckCount = 0
        Timer2.Interval = CInt(ComboBox_CheckInterval.Text)
        Timer2.Enabled = Not Timer2.Enabled
        If Timer2.Enabled = True Then
            Button_Check.Text = "Stop"
        Else
            Button_Check.Text = "Start"
        End If

    End Sub

    'ch4-7を１バイトで書き込み　-> ch8-11を１バイトでベリファイ
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Dim outdata As Integer
        Dim indata As Integer
        Timer2.Enabled = False

        CheckCount = CheckCount + 1
        Label_CheckCount.Text = CheckCount.ToString

        ' Sends the count to the first output bank and its inverse to the second. The expected
        ' word is the low byte plus the inverted low byte shifted up. For example, count 5 gives
        ' &HFA05, and count 300 gives &HD32C after the mask.
        usbcunet.cunet_out(CheckCount, CInt(Label_cu_out_bank1.Text), 1)
        usbcunet.cunet_out((CheckCount Xor &HFF), CInt(Label_cu_out_bank2.Text), 1)
        outdata = ((CheckCount And &HFF) + (((CheckCount Xor &HFF) << 8))) And &HFFFF
        ' The sleep blocks the UI thread for CheckSleep ms before the input bank is read back.
        Threading.Thread.Sleep(CInt(ComboBox_CheckSleep.Text))
        indata = usbcunet.cunet_in(CInt(Label_cu_in_bank1.Text), 4)
        ' On mismatch the timer stays disabled, which ends the loop; the text change keeps the
        ' button in step with Timer2.
        If indata <> outdata Then
            MessageBox.Show("Mismatch" + vbCrLf + "Out:" + outdata.ToString("X04") + " / In:" + indata.ToString("X04"), "CUIO")
            Button_Check.Text = "Start" 'タイマー処理停止
        Else
            Timer2.Interval = CInt(ComboBox_CheckInterval.Text) ' Interval設定
            Timer2.Enabled = True
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stores the raw combo text that Form1_Load puts back on the next start.
        My.Settings.UsbSa = ComboBox_UsbSa.Text
        My.Settings.UsbOwn = ComboBox_UsbOwn.Text
        My.Settings.UsbEnd = ComboBox_UsbEnd.Text

        My.Settings.dsw1 = ComboBox_cuio_dsw1.Text
        My.Settings.dsw2 = ComboBox_cuio_dsw2.Text
        My.Settings.dsw3 = ComboBox_cuio_dsw3.Text
        My.Settings.dsw4 = ComboBox_cuio_dsw4.Text

        My.Settings.CheckInterval = ComboBox_CheckInterval.Text
        My.Settings.CheckSleep = ComboBox_CheckSleep.Text
        My.Settings.ScanInterval = ComboBox_ScanInterval.Text
    End Sub
End Class
