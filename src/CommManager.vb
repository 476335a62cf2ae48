Imports System.IO.Ports

''' <summary>
''' Opens the monitor's serial port and copies what it sends to the display window and,
''' when a debug file is set, to that file.
''' </summary>
Public Class CommManager

    Private comPort As New SerialPort()
    ' Mono's SerialPort never raises DataReceived, so what has arrived is read on a timer,
    ' which runs on the form's thread and may write to the display window directly.
    Private WithEvents readTimer As New System.Windows.Forms.Timer()

    Public Property PortName() As String
    Public Property BaudRate() As String
    Public Property Parity() As String
    Public Property StopBits() As String
    Public Property DataBits() As String
    Public Property DebugURL() As String
    Public Property DisplayWindow() As RichTextBox

    ''' <summary>
    ''' Fills the list with the machine's serial port names.
    ''' </summary>
    Public Sub SetPortNameValues(ByVal obj As ComboBox)
        For Each str As String In SerialPort.GetPortNames()
            obj.Items.Add(str)
        Next
    End Sub

    Public Sub OpenPort()
        comPort.PortName = PortName
        comPort.BaudRate = Integer.Parse(BaudRate)
        comPort.Parity = CType([Enum].Parse(GetType(IO.Ports.Parity), Parity), IO.Ports.Parity)
        comPort.StopBits = CType([Enum].Parse(GetType(IO.Ports.StopBits), StopBits), IO.Ports.StopBits)
        comPort.DataBits = Integer.Parse(DataBits)
        comPort.Open()
        readTimer.Start()
    End Sub

    Public Sub ClosePort()
        readTimer.Stop()
        comPort.Close()
    End Sub

    Private Sub readTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles readTimer.Tick
        If comPort.BytesToRead = 0 Then Return
        Dim data As String = comPort.ReadExisting()
        DisplayWindow.AppendText(data)
        If DebugURL <> "" Then File.AppendAllText(DebugURL, data)
    End Sub

End Class
