Imports System.Threading
Public Class frmNew

    'Create an instance of the communication manager class
    Private comm As New CommManager
    Private transType As String = String.Empty

    Private Sub cboPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPort.SelectedIndexChanged
        comm.PortName = cboPort.Text

    End Sub
    Private Sub SetDefaults()

        Try
            btnClear.Enabled = False
            ' Setting the index raises cboPort_SelectedIndexChanged, which copies the port name
            ' into comm. When no ports are listed this throws and is ignored, leaving no port
            ' selected.
            cboPort.SelectedIndex = 0
        Catch ex As Exception

        End Try


    End Sub
    Private Sub LoadValues()

        comm.SetPortNameValues(cboPort)


    End Sub
    Private Sub SetControlState()
        cmdClose.Enabled = False
    End Sub

    Private Sub frmNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The port list must be filled before SetDefaults selects its first entry.
        LoadValues()
        SetDefaults()
        SetControlState()

        'wire up event handler for any unhandled exceptions    
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf MYExnHandler

        'wire up event handler for any unhandled thread exceptions    
        AddHandler Application.ThreadException, AddressOf MYThreadHandler

        'change version label
        lblVersion.Text = "v" & My.Application.Info.Version.ToString()
        lblVersion.ForeColor = Color.FromArgb(93, 93, 93)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        comm.ClosePort()
        SetDefaults()
        SetControlState()

        ' Any non-empty path compares greater than an empty string, so clearing is
        ' enabled only when a debug path is set.
        If txtDebugFile.Text > "" Then
            btnClear.Enabled = True
        Else
            btnClear.Enabled = False
        End If

        cmdOpen.Enabled = True
        cmdClose.Enabled = False
    End Sub

    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click


        comm.Parity = "None"
        comm.StopBits = "One"
        comm.DataBits = "8"

        'select baud rate
        If radio1.Checked = True Then
            comm.BaudRate = "57600"
        ElseIf radio2.Checked = True Then
            comm.BaudRate = "9600"
        ElseIf radio3.Checked = True Then
            comm.BaudRate = "2400"
        Else
            comm.BaudRate = "57600"
        End If

        comm.DebugURL = txtDebugFile.Text
        comm.DisplayWindow = rtbDisplay
        comm.OpenPort()
        SetControlState()
        cmdOpen.Enabled = False
        cmdClose.Enabled = True

        ' The debug path was already passed to comm above, so clearing it stays disabled while the
        ' port is open.
        btnClear.Enabled = False

    End Sub

    Private Sub btnDebugFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebugFile.Click

        Dim FolderBrowserDialog1 As New FolderBrowserDialog
        With FolderBrowserDialog1
            ' Desktop is the root folder in the dialog.
            .RootFolder = Environment.SpecialFolder.Desktop
            ' Select the Documents folder on entry.
            .SelectedPath = "C:\Users\jdoe\Documents"
            ' Prompt the user with a custom message.
            .Description = "Select the source directory"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The file name is always cc_debug.txt; picking C:\Logs gives
                ' C:\Logs\cc_debug.txt.
                txtDebugFile.Text = .SelectedPath & "\cc_debug.txt"
            End If
        End With

        btnClear.Enabled = True

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim appAboutForm As New About
        appAboutForm.ShowDialog()
    End Sub

    Private Sub SubmitsupportRequestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitsupportRequestToolStripMenuItem.Click
        Process.Start("http://spreadsheets.google.com/viewform?hl=en&formkey=YOUR_FORM_KEY")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        Select Case txtDebugFile.Text
            ' An empty path needs no clearing, so nothing happens.
            Case ""
            Case Else
                txtDebugFile.Text = ""
                btnClear.Enabled = False
        End Select

    End Sub


    '' Error bits ''

    ''' <summary>
    ''' Top level exception handler to prevent popups
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MYExnHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim ex As Exception
        ex = e.ExceptionObject
        CloseBecauseOfError(ex)
    End Sub
    Private Sub MYThreadHandler(ByVal sender As System.Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        CloseBecauseOfError(e.Exception)
    End Sub
    ''' <summary>
    ''' The singular access point to log an error and terminate the program
    ''' </summary>
    ''' <param name="exception">The exception to log </param>
    ''' <remarks></remarks>
    Sub CloseBecauseOfError(ByVal exception As System.Exception)
        ' Errors must be set before ShowDialog so the error form has the exception to show; the
        ' main form closes only after that dialog returns.
        frmError.Errors = exception
        frmError.ShowDialog()
        Me.Close()
    End Sub

End Class
