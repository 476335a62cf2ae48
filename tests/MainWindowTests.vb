''' <summary>
''' Checks the main window and its dialogs through the real forms, using the Ui module to open,
''' find, click and read them. Load must list exactly the machine's serial port names, in order, and
''' show the version as "v" with four dotted numbers. The About and error dialogs are read while
''' shown modally, then closed with OK. The error test keeps no Using, since the main window must
''' already be disposed after its dialog. Clear must empty a set debug path and disable itself, but
''' with an empty path it changes nothing and stays enabled.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub LoadListsPortsAndShowsVersion()
        Using form = OpenMainWindow()
            Assert.Equal(IO.Ports.SerialPort.GetPortNames(), Find(Of ComboBox)(form, "cboPort").Items.Cast(Of String)())
            Assert.Matches("^v\d+(\.\d+){3}$", form.lblVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionAndCloses()
        Using form = OpenMainWindow()
            Dim seen = ReadDialog(Of About)(Sub() form.AboutToolStripMenuItem.PerformClick(),
                                            Function(about) about.lblTitle.Text & " " & about.lblVersion.Text)
            Assert.Equal("PCComm Version " & GetType(frmNew).Assembly.GetName().Version.ToString(), seen)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorShowsTheExceptionThenMainWindowCloses()
        Dim form = OpenMainWindow()
        Dim problem As New InvalidOperationException("port went away")
        Dim seen = ReadDialog(Of frmError)(Sub() form.CloseBecauseOfError(problem),
                                           Function(shown) shown.lblMessage.Text & "|" & shown.txtDetails.Text)
        Assert.Equal("port went away|" & problem.ToString(), seen)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClearEmptiesDebugPathAndDoesNothingOnEmptyOne()
        Using form = OpenMainWindow()
            Dim clear = Find(Of Button)(form, "btnClear")
            form.txtDebugFile.Text = "/tmp\cc_debug.txt"
            clear.Enabled = True
            clear.PerformClick()
            Assert.Equal("", form.txtDebugFile.Text)
            Assert.False(clear.Enabled)

            clear.Enabled = True
            clear.PerformClick()
            Assert.Equal("", form.txtDebugFile.Text)
            Assert.True(clear.Enabled)
        End Using
    End Sub

End Class
