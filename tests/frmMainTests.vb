<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test shows a new frmMain, so that Form1_Load runs Init and SuAll as at the program's start,
''' then works its controls as a user does. Message boxes from RepErr are closed as they open; a
''' test reads what they said from Errmsg.
''' </summary>
Public Class frmMainTests
    Implements IClassFixture(Of Device)

    ''' <summary>
    ''' One Device, and so one socat pair, serves every test in this class: xUnit builds the fixture
    ''' once, before the first test, and disposes it after the last.
    ''' </summary>
    Private ReadOnly device As Device

    Public Sub New(ByVal device As Device)
        Me.device = device
    End Sub

    Private Function Shown() As frmMain
        ' Errmsg and the device's record are cleared first, so each assertion sees only what this
        ' test caused.
        Errmsg = ""
        device.Clear()
        Dim form As New frmMain
        ' Every 100 ms this timer closes each open form other than frmMain, so a message box from
        ' RepErr never blocks the test thread. The form's Disposed handler ends the timer along
        ' with the form.
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f IsNot frmMain).ToArray()
                                        box.Close()
                                    Next
                                End Sub
        AddHandler form.Disposed, Sub() closer.Dispose()
        form.Show()
        Return form
    End Function

    Private Shared Sub OpenPort(ByVal form As frmMain)
        ' This is the program's end of the socat pair. Combo1 lists it because GetPortNames
        ' matches /dev/ttyUSB*.
        form.Combo1.SelectedItem = Device.PortName
        Click(form.btnToggle)
    End Sub

    ''' <summary>Shows the tab that holds the button, as a user must, and clicks it.</summary>
    Private Shared Sub Click(ByVal button As Button)
        ' Climbs the parents until a TabPage is found. A button outside any TabPage would walk
        ' past the top control and fail on Nothing.
        Dim page As Control = button.Parent
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        ' PerformClick raises Click only when the button can be selected. A button on a hidden tab
        ' page can't be, so its tab is shown first.
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>Pumps the form's messages until the condition holds, five seconds at the most.</summary>
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Now.AddSeconds(5)
        Do Until condition() OrElse Now > limit
            ' DoEvents lets the form run work handed to it from the port's reader thread while the
            ' test waits.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        ' Checked once more after the limit, so a condition that became true on the last pass
        ' still counts. False means five seconds passed without it.
        Return condition()
    End Function

    Private Shared Function LogPath(ByVal name As String) As String
        ' This is the same folder that Init stores in appPath, so these paths name the files the
        ' form writes.
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    <Fact>
    Public Sub StartSetsTheDefaultsAndMakesTheLog()
        ' Deleting the log first makes the assertion at 327 prove that starting the form creates
        ' it.
        File.Delete(LogPath("Log.html"))
        Using form As frmMain = Shown()
            Assert.Contains(Device.PortName, form.Combo1.Items.Cast(Of String)())
            Assert.Equal({"9600", "None", "8", "1", "None"}, {form.Combo2.Text, form.Combo3.Text, form.Combo4.Text, form.Combo5.Text, form.Combo6.Text})
            Assert.Equal({10D, -1D, -1D}, {form.NumericUpDown1.Value, form.NumericUpDown2.Value, form.NumericUpDown3.Value})
            With form.SerialPort
                Assert.Equal({9600, 8, 10}, {.BaudRate, .DataBits, .ReceivedBytesThreshold})
                Assert.Equal(Parity.None, .Parity)
                Assert.Equal(StopBits.One, .StopBits)
                Assert.Equal(Handshake.None, .Handshake)
            End With
            Assert.True(File.Exists(LogPath("Log.html")))
            Assert.Equal({"Log.html", "Log.html", "Log.html"}, {form.Label13.Text, form.Label14.Text, form.Combo7.Text})
            Assert.Equal("Closed", form.Label10.Text)
            Assert.Equal("", Errmsg)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsReachThePortAndCloseIt()
        Using form As frmMain = Shown()
            OpenPort(form)
            ' Changing a setting on an open port is expected to close it, as the next two lines
            ' check.
            form.Combo2.SelectedItem = "19200"
            Assert.False(form.SerialPort.IsOpen)
            Assert.Equal("Closed", form.Label10.Text)
            form.Combo3.SelectedItem = "Even"
            form.Combo4.SelectedItem = "7"
            form.Combo5.SelectedItem = "1.5"
            form.Combo6.SelectedItem = "XOnXOff"
            form.CheckBox1.Checked = True
            form.CheckBox2.Checked = True
            form.NumericUpDown1.Value = 20
            form.NumericUpDown2.Value = 100
            form.NumericUpDown3.Value = 200
            With form.SerialPort
                Assert.Equal(Device.PortName, .PortName)
                Assert.Equal({19200, 7, 20, 100, 200}, {.BaudRate, .DataBits, .ReceivedBytesThreshold, .ReadTimeout, .WriteTimeout})
                Assert.Equal(Parity.Even, .Parity)
                Assert.Equal(StopBits.OnePointFive, .StopBits)
                Assert.Equal(Handshake.XOnXOff, .Handshake)
                Assert.True(.RtsEnable AndAlso .DtrEnable)
            End With
            Assert.Equal("", Errmsg)
        End Using
    End Sub

    <Fact>
    Public Sub ToggleOpensAndClosesThePort()
        Using form As frmMain = Shown()
            OpenPort(form)
            Assert.True(form.SerialPort.IsOpen)
            Assert.Equal({"Open", Device.PortName & " is Open", "Close Port"}, {form.Label10.Text, form.Label3.Text, form.btnToggle.Text})
            Assert.Equal({Color.Green, Color.Green}, {form.Label10.ForeColor, form.Label3.ForeColor})
            Click(form.btnToggle)
            Assert.False(form.SerialPort.IsOpen)
            Assert.Equal({"Closed", Device.PortName & " is Closed", "Open Port"}, {form.Label10.Text, form.Label3.Text, form.btnToggle.Text})
            Assert.Equal({Color.Red, Color.Red}, {form.Label10.ForeColor, form.Label3.ForeColor})
        End Using
    End Sub

    <Fact>
    Public Sub ResetClosesThePortAndListsEverythingOnce()
        Using form As frmMain = Shown()
            ' Item counts are taken before the reset, so that adding defaults twice would show up
            ' as a changed count.
            Dim lists As ComboBox() = {form.Combo1, form.Combo2, form.Combo3, form.Combo4, form.Combo5, form.Combo6, form.Combo7}
            Dim counts As Integer() = lists.Select(Function(c) c.Items.Count).ToArray()
            OpenPort(form)
            form.Combo2.SelectedItem = "115200"
            ' The baud change closed the port, so it is opened again before Reset is clicked.
            OpenPort(form)
            Click(form.Button1)
            Assert.False(form.SerialPort.IsOpen)
            Assert.Equal("Closed", form.Label10.Text)
            Assert.Equal(counts, lists.Select(Function(c) c.Items.Count).ToArray())
            Assert.Equal("9600", form.Combo2.Text)
            Assert.Equal(9600, form.SerialPort.BaudRate)
        End Using
    End Sub

    <Fact>
    Public Sub TransmitSendsTheTextAndLogsIt()
        Using form As frmMain = Shown()
            OpenPort(form)
            form.Text1.Text = "AT<&"
            form.CBCR.Checked = True
            form.CBLF.Checked = True
            Click(form.btnTransmit)
            Assert.True(WaitFor(Function() device.Received = "AT<&" & vbCr & vbLf), device.Received)
            ' The log must escape the text: "AT<&" appears as "AT&lt;&amp;" followed by the raw CR
            ' LF. [^<]+ accepts whatever text comes between "Sent: " and "<B>".
            Assert.Matches("<li>Sent: [^<]+<B>AT&lt;&amp;" & vbCr & vbLf & "</B></li>", File.ReadAllText(LogPath("Log.html")))
            Assert.Equal("", Errmsg)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheTransmitBox()
        Using form As frmMain = Shown()
            form.Text1.Text = "AT"
            Click(form.Button2)
            Assert.Equal("", form.Text1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReceivedDataIsLoggedAndShown()
        Using form As frmMain = Shown()
            OpenPort(form)
            form.TabControl1.SelectedTab = form.TabPage2
            device.Send("<ping> & pong")
            Assert.True(WaitFor(Function() form.Label5.Text.EndsWith("<ping> & pong")), form.Label5.Text)
            Assert.Matches("<li>Received: [^<]+<B>&lt;ping&gt; &amp; pong</B></li>", File.ReadAllText(LogPath("Log.html")))

            ' Data arrives while the form is busy, then Close Port is clicked: Close waits for the
            ' receive handler, which must not wait for the form. A hang is broken after five seconds.
            device.Send("while closing")
            ' The pause lets the reader thread take the bytes and raise DataReceived while this
            ' thread, the form's, pumps no messages. A handler is then waiting on the form when
            ' Close is clicked.
            Thread.Sleep(500)
            Dim formThread As Thread = Thread.CurrentThread
            ' If Close's Join blocks on a handler that waits for this thread, Interrupt breaks the
            ' Join with ThreadInterruptedException after five seconds. The test then fails instead
            ' of hanging. Disposing the timer after the click stops a later interrupt.
            Using watchdog As New Threading.Timer(Sub() formThread.Interrupt(), Nothing, 5000, Timeout.Infinite)
                Click(form.btnToggle)
            End Using
            Assert.Equal("", Errmsg)
            Assert.Equal("Closed", form.Label10.Text)
            ' Data that arrived while closing must still reach Label5 and the log after the port
            ' is closed.
            Assert.True(WaitFor(Function() form.Label5.Text.EndsWith("while closing")), form.Label5.Text)
            Assert.Contains("<B>while closing</B>", File.ReadAllText(LogPath("Log.html")))
        End Using
    End Sub

    <Fact>
    Public Sub ChosenLogTakesTheNextEntries()
        ' The file is written before Shown, so it already exists when the form starts.
        File.WriteAllText(LogPath("Other.html"), "")
        Try
            Using form As frmMain = Shown()
                Dim defaultLog As String = File.ReadAllText(LogPath("Log.html"))
                form.Combo7.SelectedItem = "Other.html"
                Assert.Equal({"Other.html", "Other.html"}, {form.Label14.Text, form.Label4.Text})
                OpenPort(form)
                form.Text1.Text = "to the other log"
                Click(form.btnTransmit)
                Assert.Contains("<B>to the other log</B>", File.ReadAllText(LogPath("Other.html")))
                ' Entries written after the switch must not also land in the default log.
                Assert.Equal(defaultLog, File.ReadAllText(LogPath("Log.html")))
            End Using
        Finally
            ' Finally removes Other.html even when an assertion fails, so later tests start
            ' without it.
            File.Delete(LogPath("Other.html"))
        End Try
    End Sub

    <Fact>
    Public Sub ViewingTheLogKeepsWhatWasAddedToIt()
        Using form As frmMain = Shown()
            ' The text is appended outside the form after the form has read the log. Transmitting
            ' after btnLog must not overwrite it.
            File.AppendAllText(LogPath("Log.html"), "<p>added outside</p>")
            Click(form.btnLog)
            OpenPort(form)
            form.Text1.Text = "after viewing"
            Click(form.btnTransmit)
            Dim log As String = File.ReadAllText(LogPath("Log.html"))
            Assert.Contains("<p>added outside</p>", log)
            Assert.Contains("<B>after viewing</B>", log)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorsAreReported()
        Using form As frmMain = Shown()
            form.Combo1.SelectedItem = Device.PortName
            Dim log As String = File.ReadAllText(LogPath("Log.html"))
            Click(form.btnTransmit)
            Assert.Equal("Unable to Transmit to " & Device.PortName & "- 'The port is closed'", Errmsg)
            ' A False from WaitFor here means five full seconds passed with nothing reaching the
            ' device.
            Assert.False(WaitFor(Function() device.Received <> ""))
            Assert.Equal(log, File.ReadAllText(LogPath("Log.html")))

            ' Item "0" becomes StopBits.None, whose value is 0. The port's StopBits setter refuses
            ' it with ArgumentOutOfRangeException, and the form is expected to report it.
            form.Combo5.SelectedItem = "0"
            Assert.Equal("Unable to Set Port StopBits", Errmsg)

            File.Delete(LogPath("Log.html"))
            Click(form.btnLog)
            Assert.Equal("Unable to Open the Log file - Does it exist ?", Errmsg)
        End Using

        ' A device that is there at the start and gone before the port is opened.
        File.WriteAllText("/dev/ttyUSB233", "")
        ' The plain file under /dev matched ttyUSB* when the form listed ports. Deleting it makes
        ' the FileStream in Open fail with FileMode.Open, and the test expects the access message
        ' and a closed state.
        Using form As frmMain = Shown()
            File.Delete("/dev/ttyUSB233")
            form.Combo1.SelectedItem = "/dev/ttyUSB233"
            Click(form.btnToggle)
            Assert.Equal("Access to Port /dev/ttyUSB233 Denied", Errmsg)
            Assert.Equal("Closed", form.Label10.Text)
        End Using
    End Sub
End Class
