' A serial-port terminal form that sets up a SerialPort from combo boxes, check boxes and numeric
' fields, sends typed text and shows received data. Both directions are logged as HTML list items
' to a file in appPath and shown in the wb browser control. Label14 names the log file, and
' ViewLog turns it into the OReport path. ViewLog also loads the whole file into iLine, which
' updateLog and btnTransmit_Click then extend and write back in full. Errors go through one
' pattern: set Errmsg, then call RepErr.
Imports System.IO
Imports System.IO.Ports

Public Class frmMain
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Init runs before SuAll, which resets every setting and loads the log.
        Init()
        SuAll()
    End Sub

    ''' <summary>
    ''' SerialPort raises DataReceived on a worker thread, so all control and log work is marshalled
    ''' to the UI thread through Label5.BeginInvoke.
    ''' </summary>
    Sub SerialPort_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort.DataReceived
        ' Covers only ReadExisting and the BeginInvoke call on the worker thread; errors inside
        ' the lambda run later on the UI thread and are not caught here.
        On Error GoTo L0
        ' ReadExisting returns everything buffered, which can be more than the
        ' ReceivedBytesThreshold that raised the event.
        ' BeginInvoke does not wait for the UI thread, which may itself wait in SerialPort.Close for
        ' this handler. The UI thread sets recStr to the data read here for both calls and clears it
        ' after them; updateLog goes first so the file is written before the label changes.
        Label5.BeginInvoke(New Action(Of String)(Sub(data)
                                                     recStr = data
                                                     updateLog()
                                                     updateLabel()
                                                     recStr = ""
                                                 End Sub), SerialPort.ReadExisting())
        Exit Sub
L0:
        Errmsg = "Error receiving Data from Port"
        RepErr()
    End Sub

    Sub updateLabel()
        ' Shows only the latest received chunk, with the current date and time, replacing the
        ' previous text.
        Label5.Text = (Today & "  " & TimeOfDay & "   " & recStr)
    End Sub

    Sub Transmit(ByVal data As String)
        On Error GoTo L0
        ' Sends the string in the port's Encoding; a closed port or an expired WriteTimeout raises
        ' an error that lands in the handler.
        SerialPort.Write(data)
        Exit Sub
L0:
        Errmsg = "Unable to send Data to the port"
        RepErr()
    End Sub

    Private Sub btnTransmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransmit.Click
        ' Checked first so a closed port gives a specific message instead of the generic one from
        ' Transmit.
        If Not SerialPort.IsOpen Then
            Errmsg = "Unable to Transmit to " & SerialPort.PortName & "- 'The port is closed'"
            RepErr()
            Exit Sub
        End If
        Dim LocalStr As String = Text1.Text
        ' The options add terminators in CR-then-LF order, so with both checked "hi" is sent as
        ' "hi" & vbCr & vbLf.
        If CBCR.Checked = True Then LocalStr &= vbCr
        If CBLF.Checked = True Then LocalStr &= vbLf
        Transmit(LocalStr)
        ' Handling starts only here, so errors in Transmit are reported by Transmit itself.
        On Error GoTo L0
        ' FileMode.Create truncates the file, so the log survives only because iLine already holds
        ' its full contents from the last ViewLog.
        Dim FS As New FileStream(OReport, FileMode.Create, FileAccess.ReadWrite)
        Dim SW As New StreamWriter(FS)
        ' HtmlEncode keeps text such as "<b>" shown literally instead of being parsed as markup in
        ' the browser view.
        iLine &= "<li>Sent: " & Today & "  " & TimeOfDay & "     <B>" & System.Net.WebUtility.HtmlEncode(LocalStr) & "</B></li>"
        SW.WriteLine(iLine)
        SW.Close()
        ' iLine is cleared and then refilled by ViewLog from the file just written, keeping it
        ' equal to the file contents.
        iLine = ""
        btnTransmit.Enabled = True
        ViewLog()
        Exit Sub
L0:
        Errmsg = "Unable to Append the Log file - Does it exist ?"
        RepErr()
    End Sub

    Sub updateLog()
        On Error GoTo L0
        ' Same rewrite-whole-file scheme as btnTransmit_Click: it depends on iLine holding the
        ' current file contents, and the file is created if it is missing.
        Dim FS As New FileStream(OReport, FileMode.Create, FileAccess.ReadWrite)
        Dim SW As New StreamWriter(FS)
        iLine &= "<li>Received: " & Today & "  " & TimeOfDay & "     <B>" & System.Net.WebUtility.HtmlEncode(recStr) & "</B></li>"
        SW.WriteLine(iLine)
        SW.Close()
        ' ViewLog replaces iLine with what was just written, so the next entry appends to it.
        ViewLog()
        Exit Sub
L0:
        Errmsg = "Unable to Append the Log file - Does it exist ?"
        RepErr()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Text1.Text = ""
    End Sub

    Sub ViewLog()
        On Error GoTo L0
        ' OReport is rebuilt from Label14 on every call, so changing Label14 redirects both
        ' reading and later writes.
        OReport = appPath & "\" & Label14.Text
        ' FileMode.Open fails if the file does not exist, which leads to the error message below.
        Dim FS1 As New FileStream(OReport, FileMode.Open, FileAccess.Read)
        Dim SR1 As New StreamReader(FS1)
        ' Loads the whole log as the base for the next appended entry.
        iLine = SR1.ReadToEnd
        OFD.FileName = OReport
        wb.Navigate(OReport)
        SR1.Close()
        Exit Sub
L0:
        Errmsg = "Unable to Open the Log file - Does it exist ?"
        RepErr()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wb.Navigate("www.parallax.com")
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' End terminates the application right after the port is released.
        SerialPort.Close()
        End
    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        On Error GoTo L0
        Dim p As New System.Diagnostics.ProcessStartInfo
        ' ShellExecute with the "print" verb passes the file to whatever application is registered
        ' to print .html files.
        p.UseShellExecute = True
        p.Verb = "print"
        p.WindowStyle = ProcessWindowStyle.Hidden
        p.FileName = appPath & "\" & Label14.Text
        System.Diagnostics.Process.Start(p)
        Exit Sub
L0:
        Errmsg = "Unable to Print the Log file - Does it exist ?"
        RepErr()
    End Sub


    Private Sub btnLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLog.Click
        ViewLog()
    End Sub


    Private Sub btnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeb.Click
        wb.Navigate(txtWeb.Text)
    End Sub

    Private Sub Su()
        On Error GoTo L0
        Combo2.Items.Add("2400")
        Combo2.Items.Add("4800")
        Combo2.Items.Add("9600")
        Combo2.Items.Add("19200")
        Combo2.Items.Add("38400")
        Combo2.Items.Add("57600")
        Combo2.Items.Add("115200")
        ' The defaults shown are 9600 baud, no parity, 8 data bits, 1 stop bit and no handshake.
        Combo2.Text = "9600"
        Combo3.Items.Add("None")
        Combo3.Items.Add("Odd")
        Combo3.Items.Add("Even")
        Combo3.Items.Add("Mark")
        Combo3.Items.Add("Space")
        Combo3.Text = "None"
        Combo4.Items.Add("8")
        Combo4.Items.Add("7")
        Combo4.Text = "8"
        Combo5.Items.Add("0")
        Combo5.Items.Add("1")
        Combo5.Items.Add("1.5")
        Combo5.Items.Add("2")
        Combo5.Text = "1"
        Combo6.Items.Add("None")
        Combo6.Items.Add("XOnXOff")
        Combo6.Items.Add("RequestToSend")
        Combo6.Items.Add("RequestToSendXOnXOff")
        Combo6.Text = "None"
        Dim s As String
        ' Lists the port names currently known to the system; the selection starts as the port's
        ' existing PortName even if that name is not in the list.
        For Each s In System.IO.Ports.SerialPort.GetPortNames()
            Combo1.Items.Add(s)
        Next
        Combo1.Text = SerialPort.PortName
        checkPortStatus()
        Exit Sub
L0:
        Errmsg = "Unable to Enumerate Serial Ports."
        RepErr()
    End Sub

    Sub checkPortStatus()
        ' Keeps both status labels and the toggle button caption in step with the port's real
        ' state; every settings handler calls it after closing the port.
        If SerialPort.IsOpen = True Then
            Label10.ForeColor = Color.Green
            Label3.ForeColor = Color.Green
            Label10.Text = "Open"
            Label3.Text = SerialPort.PortName & " is Open"
            btnToggle.Text = "Close Port"
        Else
            Label10.ForeColor = Color.Red
            Label3.ForeColor = Color.Red
            Label10.Text = "Closed"
            Label3.Text = SerialPort.PortName & " is Closed"
            btnToggle.Text = "Open Port"
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Each settings handler closes the port first, so after any change the user must reopen it
        ' with btnToggle.
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        If CheckBox1.Checked = True Then SerialPort.RtsEnable = True Else SerialPort.RtsEnable = False
        Exit Sub
L0:
        Errmsg = "Unable to Set Port RTS Status"
        RepErr()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        If CheckBox2.Checked = True Then SerialPort.DtrEnable = True Else SerialPort.DtrEnable = False
        Exit Sub
L0:
        Errmsg = "Unable to Set Port DTR Status"
        RepErr()
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        On Error GoTo L0
        SerialPort.Close()
        checkPortStatus()
        ' PortName cannot be changed while the port is open, which is why Close comes first.
        SerialPort.PortName = Combo1.Text
        Exit Sub
L0:
        Errmsg = "Unable to Set Port Name"
        RepErr()
    End Sub

    Private Sub Combo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo3.SelectedIndexChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        ' Text is matched exactly; text matching no branch leaves the current parity as it was.
        If Combo3.Text = "None" Then SerialPort.Parity = Parity.None
        If Combo3.Text = "Mark" Then SerialPort.Parity = Parity.Mark
        If Combo3.Text = "Odd" Then SerialPort.Parity = Parity.Odd
        If Combo3.Text = "Space" Then SerialPort.Parity = Parity.Space
        If Combo3.Text = "Even" Then SerialPort.Parity = Parity.Even
        Exit Sub
L0:
        Errmsg = "Unable to Set Port Parity"
        RepErr()
    End Sub

    Private Sub Combo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo4.SelectedIndexChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        ' Item text such as "8" converts directly to the DataBits count.
        SerialPort.DataBits = CType(Combo4.Text, Int32)
        Exit Sub
L0:
        Errmsg = "Unable to Set Port DataBits"
        RepErr()
    End Sub

    Private Sub Combo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        ' "1.5" is handled separately because it is not a whole-number enum value. The others
        ' convert by number: "1" gives StopBits.One and "2" gives StopBits.Two. "0" gives
        ' StopBits.None, which SerialPort rejects, so that choice ends in the error message.
        If Combo5.Text = "1.5" Then
            SerialPort.StopBits = System.IO.Ports.StopBits.OnePointFive
        Else
            SerialPort.StopBits = CType(Combo5.Text, System.IO.Ports.StopBits)
        End If
        Exit Sub
L0:
        Errmsg = "Unable to Set Port StopBits"
        RepErr()
    End Sub


    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        ' The number of buffered bytes needed before DataReceived is raised; SuAll sets it to 10.
        SerialPort.ReceivedBytesThreshold = Convert.ToInt32(NumericUpDown1.Value)
        Exit Sub
L0:
        Errmsg = "Unable to Set Port 'Receive Threshold'"
        RepErr()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        ' A value of -1 is SerialPort.InfiniteTimeout, so reads wait without limit.
        SerialPort.ReadTimeout = Convert.ToInt32(NumericUpDown2.Value)
        Exit Sub
L0:
        Errmsg = "Unable to Set Port 'ReadTimeout'"
        RepErr()
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        ' A value of -1 is SerialPort.InfiniteTimeout, so writes wait without limit.
        SerialPort.WriteTimeout = Convert.ToInt32(NumericUpDown3.Value)
        Exit Sub
L0:
        Errmsg = "Unable to Set Port 'WriteTimeout'"
        RepErr()
    End Sub

    Private Sub btnToggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToggle.Click
        On Error GoTo L0
        If SerialPort.IsOpen = False Then
            ' Opening fails if another program holds the port or the name is invalid. Every such
            ' failure is reported as access denied.
            SerialPort.Open()
            checkPortStatus()
        Else : SerialPort.Close()
            checkPortStatus()
        End If
        Exit Sub
L0:
        Errmsg = "Access to Port " & SerialPort.PortName & " Denied"
        RepErr()
    End Sub

    Private Sub Combo6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo6.SelectedIndexChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        If Combo6.Text = "None" Then SerialPort.Handshake = Handshake.None
        If Combo6.Text = "XOnXOff" Then SerialPort.Handshake = Handshake.XOnXOff
        If Combo6.Text = "RequestToSend" Then SerialPort.Handshake = Handshake.RequestToSend
        If Combo6.Text = "RequestToSendXOnXOff" Then SerialPort.Handshake = Handshake.RequestToSendXOnXOff
        Exit Sub
L0:
        Errmsg = "Unable to Set Port HandShake"
        RepErr()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the port before resetting everything through SuAll.
        SerialPort.Close()
        SuAll()
    End Sub

    Sub SuAll()
        ' Lists are cleared first so Su and gfiles do not add duplicate items on a repeat call.
        Combo1.Items.Clear()
        Combo2.Items.Clear()
        Combo3.Items.Clear()
        Combo4.Items.Clear()
        Combo5.Items.Clear()
        Combo6.Items.Clear()
        Combo7.Items.Clear()
        ' Assigning these values raises the ValueChanged and CheckedChanged handlers whenever they
        ' differ from the current ones, which closes the port and applies the value.
        NumericUpDown1.Value = 10
        NumericUpDown2.Value = -1
        NumericUpDown3.Value = -1
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        ' Set from Label14 as it stands now; gfiles then resets Label14 and ViewLog rebuilds
        ' OReport.
        OReport = appPath & "\" & Label14.Text
        gfiles()
        Su()
        ViewLog()
        Label8.Text = "©2007 Jane Doe"
        Label23.Text = "©2007 Jane Doe"
    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo2.SelectedIndexChanged
        SerialPort.Close()
        checkPortStatus()
        On Error GoTo L0
        SerialPort.BaudRate = CType(Combo2.Text, Int32)
        Exit Sub
L0:
        Errmsg = "Unable to Set Port BaudRate"
        RepErr()
    End Sub

    Sub gfiles()
        Combo7.Items.Clear()
        Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(appPath)
        ' Only .html files directly in appPath are offered as logs.
        Dim files As System.IO.FileInfo() = di.GetFiles("*.html")
        For Each fi As System.IO.FileInfo In files
            Combo7.Items.Add(fi.Name)
        Next
        ' The selection is forced to Log.html whether or not that file was found.
        Combo7.Text = "Log.html"
        Label13.Text = "Log.html"
        If Not (Combo7.Text = "") Then
            Label14.Text = Combo7.Text
        Else
            Label14.Text = "Log.html"
        End If
        ViewLog()
    End Sub

    Private Sub Combo7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo7.SelectedIndexChanged
        If Not (Combo7.Text = "") Then
            Label14.Text = Combo7.Text
            ' Shows the chosen file at once; the ViewLog call below then makes it the target of
            ' later log writes.
            wb.Navigate(appPath & "\" & Label14.Text)
            Label4.Text = Label14.Text
        End If
        ViewLog()
    End Sub

End Class
