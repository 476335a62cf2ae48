''' <summary>
''' Drives the main window against the stand-in monitor, stubs/monitor.sh: it needs socat, root
''' for /dev, and stubs/ptyioctl.so loaded with LD_PRELOAD, as tests/run does.
''' </summary>
Public Class SerialPortTests

    ''' <summary>
    ''' The monitor script is started with this device name, and the same name is later chosen in
    ''' the form's port list.
    ''' </summary>
    Private Const PortName As String = "/dev/ttyUSB9"

    ' What is written to the returned process's input reaches the program through PortName.
    Private Shared Function StartMonitor() As Process
        ' The repository root is taken as four folders up from the test binaries' folder, where
        ' the stubs folder is expected.
        Dim root = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        ' Input is redirected so that Send can feed readings and StopMonitor can end them, and
        ' redirection needs shell execute off.
        Dim monitor = Process.Start(New ProcessStartInfo("sh", Path.Combine(root, "stubs/monitor.sh") & " " & PortName) With {
            .UseShellExecute = False, .RedirectStandardInput = True})
        ' The device file appearing is the sign that the monitor is ready, so the main window is
        ' opened only after it exists.
        Assert.True(WaitFor(Function() File.Exists(PortName)), "the stand-in monitor did not start")
        Return monitor
    End Function

    Private Shared Sub Send(ByVal monitor As Process, ByVal reading As String)
        ' Each reading ends in a line feed, and Flush pushes it out now instead of leaving it
        ' buffered.
        monitor.StandardInput.Write(reading & vbLf)
        monitor.StandardInput.Flush()
    End Sub

    ' Ends the monitor's input, so that it stops and takes its port away.
    Private Shared Sub StopMonitor(ByVal monitor As Process)
        monitor.StandardInput.Close()
        ' The wait is capped at five seconds, so a monitor that fails to stop cannot hang the
        ' test.
        monitor.WaitForExit(5000)
    End Sub

    ' Shows the main window with the stand-in monitor's port chosen.
    Private Shared Function OpenWindowOnMonitorPort() As frmNew
        Dim form = OpenMainWindow()
        Find(Of ComboBox)(form, "cboPort").SelectedItem = PortName
        Return form
    End Function

    Private Shared Sub OpenAndClose(ByVal form As frmNew)
        Find(Of Button)(form, "cmdOpen").PerformClick()
        Find(Of Button)(form, "cmdClose").PerformClick()
    End Sub

    <Fact>
    Public Sub OpenShowsReadingsAndCopiesThemUntilClose()
        ' A fresh folder on each run means the debug file read later holds only this run's
        ' readings.
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Dim monitor = StartMonitor()
        Using form = OpenWindowOnMonitorPort()
            Dim display = Find(Of RichTextBox)(form, "rtbDisplay")
            form.radio2.Checked = True
            ' The path as the form builds it from a chosen folder.
            form.txtDebugFile.Text = folder & "\cc_debug.txt"
            Find(Of Button)(form, "cmdOpen").PerformClick()
            Send(monitor, "<msg><watts>00345</watts></msg>")
            Send(monitor, "<msg><watts>00678</watts></msg>")
            ' The test waits for the later reading and then checks the earlier one, so it passes
            ' even if both arrive in one timer tick.
            Assert.True(WaitFor(Function() display.Text.Contains("00678")), "readings did not arrive")
            Assert.Contains("00345", display.Text)
            ' CommManager writes the copy in the same tick that updates the display, so the file
            ' is complete once the reading shows.
            Dim debugFile = File.ReadAllText(Path.Combine(folder, "cc_debug.txt"))
            Assert.Contains("<msg><watts>00345</watts></msg>", debugFile)
            Assert.Contains("<msg><watts>00678</watts></msg>", debugFile)

            Find(Of Button)(form, "cmdClose").PerformClick()
            Send(monitor, "<msg><watts>00999</watts></msg>")
            ' After Close the timer is stopped, so this reading must not appear, and the
            ' one-second wait returns False.
            Assert.False(WaitFor(Function() display.Text.Contains("00999"), 1))
        End Using
        StopMonitor(monitor)
    End Sub

    <Fact>
    Public Sub CloseLeavesBrowseOnAndClearFollowingThePath()
        Dim monitor = StartMonitor()
        Using form = OpenWindowOnMonitorPort()
            OpenAndClose(form)
            Assert.True(form.btnDebugFile.Enabled)
            ' With no debug path set, a finished session leaves Browse enabled and Clear disabled.
            Assert.False(form.btnClear.Enabled)

            form.txtDebugFile.Text = Path.GetTempPath() & "\cc_debug.txt"
            OpenAndClose(form)
            Assert.True(form.btnClear.Enabled)
        End Using
        StopMonitor(monitor)
    End Sub

    <Fact>
    Public Sub OpenOnMissingPortLeavesItClosed()
        Dim monitor = StartMonitor()
        Using form = OpenWindowOnMonitorPort()
            ' Stopping the monitor first removes the device, so the port the list still offers
            ' cannot be opened.
            StopMonitor(monitor)
            Dim open = Find(Of Button)(form, "cmdOpen")
            ' The failure from opening escapes the click, and the buttons must keep their closed
            ' state.
            Assert.ThrowsAny(Of Exception)(Sub() open.PerformClick())
            Assert.True(open.Enabled)
            Assert.False(Find(Of Button)(form, "cmdClose").Enabled)
        End Using
    End Sub

End Class
